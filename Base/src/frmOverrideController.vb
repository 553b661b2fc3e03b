' Drives one eight-relay bank on a controller from a Windows form. Each button sends a three-byte
' command through WriteBytesAPI, and status actions follow with ReadByteAPI and turn the reply
' into label and button text. Relay-state commands start with 254 and control-ownership commands
' with 64, and both end in the bank number from scrollSetBank, so every handler depends on that
' scrollbar's current value. Load fills seven parallel arrays of controls indexed by relay, 0 to
' 7, so one handler can serve all eight buttons of a row through each button's Tag. CMD_Data
' copies the last transmitted and received strings onto the form, so it must run after the
' exchange it reports.
Imports NCD
Imports ConfigurationUtility.NCDLib

Public Class frmOverrideController

    ''' <summary>
    ''' Nothing in this class assigns it, yet every device call passes it to WriteBytesAPI or
    ''' ReadByteAPI together with UsingAPI.
    ''' </summary>
    Public NCDComponent1 As NCDComponent
    Public CancelTestClick As Boolean = False
    ''' <summary>
    ''' Seven parallel arrays hold one control per relay, with index 0 for relay 1 up to index 7 for
    ''' relay 8. The status methods write into them by index, so they stay Nothing until Load fills
    ''' them.
    ''' </summary>
    Private ProXRLiteTurnRelayButtons() As Button
    Private ProXRLiteRelayStatusLabels() As Label
    Private ProXRLiteControlStatusLabels() As Label
    Private ProXRLiteReadRelayButtons() As Button
    Private ProXRLiteComputerControlsRelays() As Button
    Private ProXRLiteDeviceControlsRelays() As Button
    Private ProXRLiteQueryControlRelays() As Button
    ''' <summary>
    ''' Read once, when the form is constructed, from frmBASE.APISupport. It is passed to every
    ''' write and read and also changes the description that CMD_Data shows.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    '***********************************************************
    '                   ProXRLite LOAD SETTINGS
    '***********************************************************
    Private Sub frmOverrideController_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title marks API mode so the user knows the transmit and receive panels show
        ' API-format data.
        If UsingAPI Then
            Me.Text = Me.Text + " (API Mode)"
        End If
        ' ReDim with an upper bound of 7 gives eight slots, 0 to 7, which matches the zero-based
        ' relay IDs held in the button Tags.
        ReDim ProXRLiteTurnRelayButtons(7)
        ReDim ProXRLiteRelayStatusLabels(7)
        ReDim ProXRLiteControlStatusLabels(7)
        ReDim ProXRLiteReadRelayButtons(7)
        ReDim ProXRLiteComputerControlsRelays(7)
        ReDim ProXRLiteDeviceControlsRelays(7)
        ReDim ProXRLiteQueryControlRelays(7)

        ' Slot i must be the control for relay i+1. The handlers use CInt(Tag) both as the command
        ' offset and as the index for relabelling, so a slot out of step with its button's Tag
        ' would relabel a different row from the one that was switched.
        ProXRLiteTurnRelayButtons(0) = btnProXRLiteTurnRelay1
        ProXRLiteTurnRelayButtons(1) = btnProXRLiteTurnRelay2
        ProXRLiteTurnRelayButtons(2) = btnProXRLiteTurnRelay3
        ProXRLiteTurnRelayButtons(3) = btnProXRLiteTurnRelay4
        ProXRLiteTurnRelayButtons(4) = btnProXRLiteTurnRelay5
        ProXRLiteTurnRelayButtons(5) = btnProXRLiteTurnRelay6
        ProXRLiteTurnRelayButtons(6) = btnProXRLiteTurnRelay7
        ProXRLiteTurnRelayButtons(7) = btnProXRLiteTurnRelay8

        ProXRLiteRelayStatusLabels(0) = lbProXRLiteStatusR1
        ProXRLiteRelayStatusLabels(1) = lbProXRLiteStatusR2
        ProXRLiteRelayStatusLabels(2) = lbProXRLiteStatusR3
        ProXRLiteRelayStatusLabels(3) = lbProXRLiteStatusR4
        ProXRLiteRelayStatusLabels(4) = lbProXRLiteStatusR5
        ProXRLiteRelayStatusLabels(5) = lbProXRLiteStatusR6
        ProXRLiteRelayStatusLabels(6) = lbProXRLiteStatusR7
        ProXRLiteRelayStatusLabels(7) = lbProXRLiteStatusR8

        ProXRLiteControlStatusLabels(0) = lbProXRLiteControlR1
        ProXRLiteControlStatusLabels(1) = lbProXRLiteControlR2
        ProXRLiteControlStatusLabels(2) = lbProXRLiteControlR3
        ProXRLiteControlStatusLabels(3) = lbProXRLiteControlR4
        ProXRLiteControlStatusLabels(4) = lbProXRLiteControlR5
        ProXRLiteControlStatusLabels(5) = lbProXRLiteControlR6
        ProXRLiteControlStatusLabels(6) = lbProXRLiteControlR7
        ProXRLiteControlStatusLabels(7) = lbProXRLiteControlR8

        ProXRLiteReadRelayButtons(0) = btnProXRLiteReadRelay1
        ProXRLiteReadRelayButtons(1) = btnProXRLiteReadRelay2
        ProXRLiteReadRelayButtons(2) = btnProXRLiteReadRelay3
        ProXRLiteReadRelayButtons(3) = btnProXRLiteReadRelay4
        ProXRLiteReadRelayButtons(4) = btnProXRLiteReadRelay5
        ProXRLiteReadRelayButtons(5) = btnProXRLiteReadRelay6
        ProXRLiteReadRelayButtons(6) = btnProXRLiteReadRelay7
        ProXRLiteReadRelayButtons(7) = btnProXRLiteReadRelay8

        ProXRLiteComputerControlsRelays(0) = btnProXRLiteComputerControlR1
        ProXRLiteComputerControlsRelays(1) = btnProXRLiteComputerControlR2
        ProXRLiteComputerControlsRelays(2) = btnProXRLiteComputerControlR3
        ProXRLiteComputerControlsRelays(3) = btnProXRLiteComputerControlR4
        ProXRLiteComputerControlsRelays(4) = btnProXRLiteComputerControlR5
        ProXRLiteComputerControlsRelays(5) = btnProXRLiteComputerControlR6
        ProXRLiteComputerControlsRelays(6) = btnProXRLiteComputerControlR7
        ProXRLiteComputerControlsRelays(7) = btnProXRLiteComputerControlR8

        ProXRLiteDeviceControlsRelays(0) = btnProXRLiteDeviceControlR1
        ProXRLiteDeviceControlsRelays(1) = btnProXRLiteDeviceControlR2
        ProXRLiteDeviceControlsRelays(2) = btnProXRLiteDeviceControlR3
        ProXRLiteDeviceControlsRelays(3) = btnProXRLiteDeviceControlR4
        ProXRLiteDeviceControlsRelays(4) = btnProXRLiteDeviceControlR5
        ProXRLiteDeviceControlsRelays(5) = btnProXRLiteDeviceControlR6
        ProXRLiteDeviceControlsRelays(6) = btnProXRLiteDeviceControlR7
        ProXRLiteDeviceControlsRelays(7) = btnProXRLiteDeviceControlR8

        ProXRLiteQueryControlRelays(0) = btnProXRLiteQueryR1
        ProXRLiteQueryControlRelays(1) = btnProXRLiteQueryR2
        ProXRLiteQueryControlRelays(2) = btnProXRLiteQueryR3
        ProXRLiteQueryControlRelays(3) = btnProXRLiteQueryR4
        ProXRLiteQueryControlRelays(4) = btnProXRLiteQueryR5
        ProXRLiteQueryControlRelays(5) = btnProXRLiteQueryR6
        ProXRLiteQueryControlRelays(6) = btnProXRLiteQueryR7
        ProXRLiteQueryControlRelays(7) = btnProXRLiteQueryR8
        ' These reads come after the arrays are filled because both methods write into the arrays
        ' by index. They use whatever bank the scrollbar holds at load.
        ProXRLiteUpdateAllRelaysStatus()
        ProXRLiteUpdateAllRelaysControlStatus()
    End Sub
    '***************************************************************************
    'REMOTELY SWITCH ON A ProXRLite OUTPUT
    '***************************************************************************
    Private Sub btnProXRLiteTurnRelay1_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) Handles _
                                           btnProXRLiteTurnRelay1.Click, _
                                           btnProXRLiteTurnRelay2.Click, _
                                           btnProXRLiteTurnRelay3.Click, _
                                           btnProXRLiteTurnRelay4.Click, _
                                           btnProXRLiteTurnRelay5.Click, _
                                           btnProXRLiteTurnRelay6.Click, _
                                           btnProXRLiteTurnRelay7.Click, _
                                           btnProXRLiteTurnRelay8.Click

        ' Tag holds the zero-based relay index, so ID 2 is relay 3.
        Dim Button As Button = DirectCast(sender, Button)
        Dim ID As Integer = CInt(Button.Tag)

        ' The button text carries the action to take. The status methods set it to "Turn Relay n
        ' On" or "Turn Relay n Off", so finding "On" past position 0 means the relay should be
        ' switched on. Relay 3 in bank 1 sends {254, 110, 1} to switch on and {254, 102, 1} to
        ' switch off.
        If (Button.Text.IndexOf("On") > 0) Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, CByte(108 + ID), CByte(scrollSetBank.Value)})
            ' The second argument is shown only in the CMD_Method box as a readable form of the
            ' command.
            CMD_Data("Turn On Relay", "NCDComponent.IxbeLio.TurnOnRelayInBank(" & ID & "," & scrollSetBank.Value & ")")
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, CByte(100 + ID), CByte(scrollSetBank.Value)})
            CMD_Data("Turn Off Relay", "NCDComponent.IxbeLio.TurnOffRelayInBank(" & ID & "," & scrollSetBank.Value & ")")
        End If
        ' The relay is read back at once. That read ends with its own CMD_Data call, so the panel
        ' finally shows the status-read exchange rather than the switch command.
        ProXRLiteUpdateRelayStatus(ID)

    End Sub

    '********************************************************************
    'UPDATE PROXRLITE RELAY STATUS
    '********************************************************************

    Private Sub ProXRLiteUpdateRelayStatus(ByVal id As Integer)
        ' Sends {254, 116+id, bank} and reads one byte. A negative result is treated as no reply
        ' and leaves the row untouched, and any non-zero byte counts as On. Exceptions are
        ' swallowed, so a failed read also leaves the old text in place. A reply of 1 for id 0
        ' gives the label "On" and the button "Turn Relay 1 Off".
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, CByte(116 + id), CByte(scrollSetBank.Value)})
            Dim Status As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
            CMD_Data("Read Status of Selected Relay", "")
            Dim OppositeText As String
            Dim RelayText As String
            If (Status > -1) Then
                RelayText = "Off"
                OppositeText = "On"
                If (Status > 0) Then
                    RelayText = "On"
                    OppositeText = "Off"
                End If
                ' The button always names the opposite state, which is what the "On" test in the
                ' click handler relies on for the next click.
                ProXRLiteTurnRelayButtons(id).Text = String.Format("Turn Relay " + (id + 1).ToString + " {0}", OppositeText)
                ProXRLiteRelayStatusLabels(id).Text = RelayText
            End If
        Catch ex As Exception
        End Try
    End Sub

    '*************************************************************************************
    'TURN ON ALL RELAYS
    '*************************************************************************************
    Private Sub btnProXRLiteTurnOnAllRelays_Click(ByVal sender As System.Object, _
                                                ByVal e As System.EventArgs) Handles btnProXRLiteTurnOnAllRelays.Click
        ' 130 switches every relay in the selected bank on.
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 130, CByte(scrollSetBank.Value)})
        CMD_Data("Turn On All Relays in Bank", "")

        ' Bank 0 addresses all banks, so no single bank can be read back and the refresh is
        ' skipped. Otherwise the read comes 100 ms after the switch command.
        If (scrollSetBank.Value > 0) Then
            Threading.Thread.Sleep(100)
            ProXRLiteUpdateAllRelaysStatus()
        End If
    End Sub

    '*****************************************************************
    'UPDATE STATUS OF ALL RELAY
    '*****************************************************************
    Private Sub ProXRLiteUpdateAllRelaysStatus()
        ' One byte from {254, 124, bank} holds the state of all eight relays. GetBit with index i
        ' decides row i, which is relay i+1. If only bits 1 and 4 are set, relays 2 and 5 show On
        ' and their buttons offer "Off". A negative reply or an exception leaves every row
        ' unchanged.
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, CByte(scrollSetBank.Value)})
            Dim Status As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
            CMD_Data("Update All Relay Status", "")
            If (Status > -1) Then
                For i As Integer = 0 To 7
                    Dim RelayValue As Byte = ConfigurationUtility.NCDLib.Math.GetBit(CByte(Status), CByte(i))
                    Dim OppositeText As String
                    Dim RelayText As String
                    RelayText = "Off"
                    OppositeText = "On"
                    If (RelayValue > 0) Then
                        RelayText = "On"
                        OppositeText = "Off"
                    End If
                    ProXRLiteTurnRelayButtons(i).Text = String.Format("Turn Relay " + (i + 1).ToString + " {0}", OppositeText)
                    ProXRLiteRelayStatusLabels(i).Text = RelayText
                Next i
            End If
        Catch ex As Exception
        End Try
    End Sub
    '*************************************************************************************
    'TURN OFF ALL RELAYS
    '*************************************************************************************
    Private Sub btnProXRLiteTurnOffAllRelays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteTurnOffAllRelays.Click
        ' 129 switches every relay in the selected bank off. As with all-on, the read-back is
        ' skipped for bank 0, but the pause here is 50 ms.
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 129, CByte(scrollSetBank.Value)})
        CMD_Data("Turn Off All Relays in Bank", "")
        If (scrollSetBank.Value > 0) Then
            Threading.Thread.Sleep(50)
            ProXRLiteUpdateAllRelaysStatus()
        End If
    End Sub
    '***************************************************************
    ' READ STATUS
    '**************************************************************
    Private Sub btnProXRLiteReadRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                          btnProXRLiteReadRelay1.Click, _
                                          btnProXRLiteReadRelay2.Click, _
                                          btnProXRLiteReadRelay3.Click, _
                                          btnProXRLiteReadRelay4.Click, _
                                          btnProXRLiteReadRelay5.Click, _
                                          btnProXRLiteReadRelay6.Click, _
                                          btnProXRLiteReadRelay7.Click, _
                                          btnProXRLiteReadRelay8.Click
        ' This uses the same zero-based Tag as the switch buttons and relies on
        ' ProXRLiteUpdateRelayStatus, which reads the relay and also reports the exchange through
        ' CMD_Data.
        Dim Button As Button = DirectCast(sender, Button)
        Dim ID As Integer = CInt(Button.Tag)
        Try
            ProXRLiteUpdateRelayStatus(ID)
            ' ******************************************************************
            ' On PROXRLITE API does not show who is controlling what
            '*******************************************************************
        Catch ex As Exception
        End Try
    End Sub
    '****************************************************************
    ' READ ALL
    '****************************************************************
    Private Sub btnProXRLiteReadAllRelays_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) Handles btnProXRLiteReadAllRelays.Click
        ' There is no bank-0 check here. At bank 0 this button is disabled by
        ' RefreshProXRLiteCommandSetPage.
        ProXRLiteUpdateAllRelaysStatus()
    End Sub


    '**************************************************************
    'COMPUTER CONTROLS
    '***************************************************************
    Private Sub btnProXRLiteComputerControlR1_Click(ByVal sender As System.Object, _
                                                 ByVal e As System.EventArgs) Handles _
                                                 btnProXRLiteComputerControlR1.Click, _
                                                 btnProXRLiteComputerControlR2.Click, _
                                                 btnProXRLiteComputerControlR3.Click, _
                                                 btnProXRLiteComputerControlR4.Click, _
                                                 btnProXRLiteComputerControlR5.Click, _
                                                 btnProXRLiteComputerControlR6.Click, _
                                                 btnProXRLiteComputerControlR7.Click, _
                                                 btnProXRLiteComputerControlR8.Click
        ' The Tag is zero-based, the same as on the switch buttons.
        Dim Button As Button = DirectCast(sender, Button)
        Dim ID As Integer = CInt(Button.Tag)
        ' Control commands use the same offsets as relay commands behind a 64 prefix. 108+ID hands
        ' a relay to the computer, 100+ID hands it to Ixbelio, and 116+ID asks who holds it.
        ' Relay 1 to computer in bank 2 sends {64, 108, 2}.
        WriteBytesAPI(NCDComponent1, UsingAPI, {64, CByte(108 + ID), CByte(scrollSetBank.Value)})
        ' CMD_Data runs before the ownership query, and ProXRLiteUpdateControlStatus does not call
        ' it, so the panel shows the hand-over command rather than the query.
        CMD_Data("Set Control of Relay to Computer", "")
        ProXRLiteUpdateControlStatus(ID)
    End Sub

    ''' <summary>
    ''' Waits 50 ms, sends {64, 116+id, bank} and reads one byte. Non-zero means COMPUTER and zero
    ''' means IXBELIO. A negative reply or an exception leaves the label as it was.
    ''' </summary>
    Private Sub ProXRLiteUpdateControlStatus(ByVal id As Integer)
        Try
            Threading.Thread.Sleep(50)
            WriteBytesAPI(NCDComponent1, UsingAPI, {64, CByte(116 + id), CByte(scrollSetBank.Value)})
            Dim Status As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
            If (Status > -1) Then
                Dim RelayText As String
                RelayText = "IXBELIO"
                If (Status > 0) Then
                    RelayText = "COMPUTER"
                End If
                ProXRLiteControlStatusLabels(id).Text = RelayText
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnProXRLiteComputerControlAll_Click(ByVal sender As System.Object, _
                                                 ByVal e As System.EventArgs) Handles btnProXRLiteComputerControlAll.Click
        ' {64, 130, bank} gives the computer control of the whole bank. At bank 0 the ownership
        ' read-back is skipped, and unlike the relay all-on and all-off commands there is no pause
        ' first.
        WriteBytesAPI(NCDComponent1, UsingAPI, {64, 130, CByte(scrollSetBank.Value)})
        CMD_Data("Computer Controls All Relays in Bank", "")
        If (scrollSetBank.Value > 0) Then
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub

    ''' <summary>
    ''' Reads ownership for the whole bank with {64, 124, bank}. It does not call CMD_Data itself,
    ''' so its callers decide what the panel reports.
    ''' </summary>
    Private Sub ProXRLiteUpdateAllRelaysControlStatus()
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {64, 124, CByte(scrollSetBank.Value)})
            Dim Status As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
            If (Status > -1) Then
                For i As Integer = 0 To 7
                    ' Same bit layout as the relay status read, but a set bit means COMPUTER and a
                    ' clear bit means IXBELIO. A reply of 5 shows relays 1 and 3 under computer
                    ' control.
                    Dim RelayValue As Byte = ConfigurationUtility.NCDLib.Math.GetBit(CByte(Status), CByte(i))
                    Dim RelayText As String
                    RelayText = "IXBELIO"

                    If (RelayValue > 0) Then
                        RelayText = "COMPUTER"
                    End If
                    ProXRLiteControlStatusLabels(i).Text = RelayText
                Next i
            End If
        Catch ex As Exception
        End Try
    End Sub
    '*************************************************************
    'DEVICE CONTROLS FOR RELAY
    '*************************************************************

    Private Sub btnProXRLiteDeviceControlR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteDeviceControlR8.Click,
        btnProXRLiteDeviceControlR7.Click,
        btnProXRLiteDeviceControlR6.Click,
        btnProXRLiteDeviceControlR5.Click,
        btnProXRLiteDeviceControlR4.Click,
        btnProXRLiteDeviceControlR3.Click,
        btnProXRLiteDeviceControlR2.Click,
        btnProXRLiteDeviceControlR1.Click
        ' Same zero-based Tag scheme as the computer-control row.
        Dim Button As Button = DirectCast(sender, Button)
        Dim ID As Integer = CInt(Button.Tag)
        ' Hands the relay back to Ixbelio, then reads the owner back. 100+ID with the 64 prefix;
        ' relay 8 in bank 1 sends {64, 107, 1}.
        WriteBytesAPI(NCDComponent1, UsingAPI, {64, CByte(100 + ID), CByte(scrollSetBank.Value)})
        ' As with the computer hand-over, the panel shows the set command, because the later
        ' ownership query does not report.
        CMD_Data("Set Control of Relay to Ixbelio", "")
        ProXRLiteUpdateControlStatus(ID)
    End Sub


    Private Sub btnProXRLiteDeviceControlAll_Click(ByVal sender As System.Object, _
                                             ByVal e As System.EventArgs) Handles btnProXRLiteDeviceControlAll.Click
        ' {64, 129, bank} gives Ixbelio control of the whole bank. The bank-0 rule for read-back
        ' is the same as for the computer-all command.
        WriteBytesAPI(NCDComponent1, UsingAPI, {64, 129, CByte(scrollSetBank.Value)})
        CMD_Data("Ixbelio Controls All Relays in Bank", "")
        If (scrollSetBank.Value > 0) Then
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub

    '********************************************************************
    '         WHO CONTROLS A RELAY NOT WHAT STATE
    '********************************************************************
    Private Sub btnProXRLiteQueryR1_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles _
                           btnProXRLiteQueryR1.Click, _
                           btnProXRLiteQueryR2.Click, _
                           btnProXRLiteQueryR3.Click, _
                           btnProXRLiteQueryR4.Click, _
                           btnProXRLiteQueryR5.Click, _
                           btnProXRLiteQueryR6.Click, _
                           btnProXRLiteQueryR7.Click, _
                           btnProXRLiteQueryR8.Click
        ' The query runs before CMD_Data, so the panel shows the ownership query's sent and
        ' received bytes.
        Dim Button As Button = DirectCast(sender, Button)
        Dim ID As Integer = CInt(Button.Tag)
        ProXRLiteUpdateControlStatus(ID)
        CMD_Data("Who is Controlling a Relay?", "")
    End Sub

    Private Sub btnProXRLiteQueryAll_Click(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles btnProXRLiteQueryAll.Click
        ' The bank-wide ownership read runs first, so CMD_Data reports its exchange.
        ProXRLiteUpdateAllRelaysControlStatus()
        CMD_Data("Who is Controlling All Relays in Bank?", "")
    End Sub

    '********************************************************
    '  NEED SCROLLBAR CLICK OTHERWISE VALUE NOT READ IF SAME
    '*********************************************************
    Private Sub scrollSetBank_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollSetBank.Scroll
        ' The group title shows the selected bank, and bank 0 is labelled as addressing all banks.
        GroupBox12.Text = "Send Commands to Relay Bank " + scrollSetBank.Value.ToString()
        If (scrollSetBank.Value = 0) Then
            GroupBox12.Text = "Send Commands to Relay Bank 0 (All Relay Banks)"
        End If
        RefreshProXRLiteCommandSetPage()
    End Sub
    ''' <summary>
    ''' Per-relay controls are enabled only when the bank is non-zero. The all-on, all-off,
    ''' computer-all and Ixbelio-all buttons are not touched, so they stay usable at bank 0, and
    ''' their handlers skip the read-back there. On a non-zero bank, both relay state and ownership
    ''' are re-read so the labels reflect the newly chosen bank.
    ''' </summary>
    Private Sub RefreshProXRLiteCommandSetPage()
        Dim Enabled As Boolean = (Not (scrollSetBank.Value = 0))
        For i As Integer = 0 To 7
            ProXRLiteTurnRelayButtons(i).Enabled = Enabled
            ProXRLiteRelayStatusLabels(i).Enabled = Enabled
            ProXRLiteControlStatusLabels(i).Enabled = Enabled
            ProXRLiteReadRelayButtons(i).Enabled = Enabled
            ProXRLiteComputerControlsRelays(i).Enabled = Enabled
            ProXRLiteDeviceControlsRelays(i).Enabled = Enabled
            ProXRLiteQueryControlRelays(i).Enabled = Enabled
        Next i
        btnProXRLiteReadAllRelays.Enabled = Enabled
        btnProXRLiteQueryAll.Enabled = Enabled
        If Enabled Then
            ProXRLiteUpdateAllRelaysStatus()
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub
    '***********************************************************
    '       REPORTS COMMUNICATION DATA
    '***********************************************************
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String)
        ' UsingAPI changes only the description text, not how the transmit and receive strings are
        ' fetched.
        If Not UsingAPI Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        ' These return the most recent exchange, so a call made before the command it describes
        ' would show the previous exchange instead.
        CMD_Transmit.Text = GetLastTransmitString()
        CMD_Receive.Text = GetLastReceivingString()
        ' Most callers pass an empty string, which clears the method box.
        CMD_Method.Text = Component
    End Sub

    '*******************************************************
    '           PROXRLITE LINK TO NCD WEBSITE
    '*******************************************************
    Public Sub LinkTo(ByVal Address As String)
        ' Process.Start hands the address to the shell's default handler. Any failure, such as
        ' having no handler, is swallowed without a message.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passes a fixed document address to LinkTo.
        Me.LinkTo("http://assets.ixnevan.com/QSG/Ixbelio_Quick_Start_Guide.pdf")
    End Sub
    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click
        ' The button's own text serves as the expanded or collapsed flag. Expanded, the form
        ' reaches the bottom of GroupBox23 plus OSOffset plus 20; collapsed, it stops at the
        ' bottom of GroupBox13 plus OSOffset. For example, Top 400, Height 150 and OSOffset 30
        ' give an expanded height of 600.
        If Me.MORE.Text = "MORE" Then
            Me.MORE.Text = "LESS"
            Me.Height = Me.GroupBox23.Top + Me.GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            Me.MORE.Text = "MORE"
            Me.Height = Me.GroupBox13.Top + Me.GroupBox13.Height + frmBASE.OSOffset
        End If
    End Sub
End Class
