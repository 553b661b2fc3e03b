' Drives a form that switches eight relays in a selected bank and chooses which source controls
' each relay, sending short byte commands through NCDLib.WriteBytesAPI and reading one-byte
' replies with NCDLib.ReadByteAPI. The Load handler fills parallel eight-element control arrays so
' that each per-relay handler can take a relay index from the clicked button's Tag and update the
' matching button and labels. Every command reads the bank from scrollSetBank at the moment it is
' sent, so moving the scroll bar retargets all later commands and, through
' RefreshProXRLiteCommandSetPage, re-reads the page. After a command, handlers call CMD_Data to
' copy the last transmitted and received strings into the form, and most then re-read relay or
' control status so the labels follow the device.
Imports System.Threading
Imports ConfigurationUtility

Partial Public Class frmOverrideController_fusion
    Inherits System.Windows.Forms.Form

    Private Sub frmOverrideController_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same UsingAPI flag is passed to every NCDLib write and read below and also changes
        ' the text that CMD_Data shows.
        If UsingAPI = True Then
            Me.Text = Me.Text + " (API Mode)"
        End If

        '// ProXR Lite Control Tab Page

        ReDim ProXRLiteTurnRelayButtons(7)
        ReDim ProXRLiteRelayStatusLabels(7)
        ReDim ProXRLiteControlStatusLabels(7)
        ReDim ProXRLiteReadRelayButtons(7)
        ReDim ProXRLiteComputerControlsRelays(7)
        ReDim ProXRLiteDeviceControlsRelays(7)
        ReDim ProXRLiteQueryControlRelays(7)
        ReDim ReactorControlsRelays(7)
        ReDim IxbelioAndReactorControlsRelays(7)
        ReDim IxbelioOrReactorControlsRelays(7)


        ' In this code the Reactor, TAR and TOR arrays are used only to enable or disable their
        ' buttons in RefreshProXRLiteCommandSetPage; their click handlers take the relay index
        ' from Tag instead.
        ReactorControlsRelays(0) = Reactor1
        ReactorControlsRelays(1) = Reactor2
        ReactorControlsRelays(2) = Reactor3
        ReactorControlsRelays(3) = Reactor4
        ReactorControlsRelays(4) = Reactor5
        ReactorControlsRelays(5) = Reactor6
        ReactorControlsRelays(6) = Reactor7
        ReactorControlsRelays(7) = Reactor8

        IxbelioAndReactorControlsRelays(0) = TAR1
        IxbelioAndReactorControlsRelays(1) = TAR2
        IxbelioAndReactorControlsRelays(2) = TAR3
        IxbelioAndReactorControlsRelays(3) = TAR4
        IxbelioAndReactorControlsRelays(4) = TAR5
        IxbelioAndReactorControlsRelays(5) = TAR6
        IxbelioAndReactorControlsRelays(6) = TAR7
        IxbelioAndReactorControlsRelays(7) = TAR8

        IxbelioOrReactorControlsRelays(0) = TOR1
        IxbelioOrReactorControlsRelays(1) = TOR2
        IxbelioOrReactorControlsRelays(2) = TOR3
        IxbelioOrReactorControlsRelays(3) = TOR4
        IxbelioOrReactorControlsRelays(4) = TOR5
        IxbelioOrReactorControlsRelays(5) = TOR6
        IxbelioOrReactorControlsRelays(6) = TOR7
        IxbelioOrReactorControlsRelays(7) = TOR8

        ' The order here must match the Tag values on the buttons: a click on a button whose Tag
        ' is k updates element k of each array, so a mismatched Tag would rewrite another relay's
        ' button and labels.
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

        ' Both reads use whatever bank scrollSetBank holds at load, before any scrolling, and the
        ' arrays must already be filled because both methods write into them.
        ProXRLiteUpdateAllRelaysStatus()
        ProXRLiteUpdateAllRelaysControlStatus()
    End Sub


#Region "Proxr Lite"

    '//
    '// Turn On/Off Relay
    '// IF Button text contains "On" THEN TURN ON ELSE TURN OFF
    '//
    Private Sub btnProXRLiteTurnRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteTurnRelay1.Click, btnProXRLiteTurnRelay2.Click, btnProXRLiteTurnRelay3.Click, btnProXRLiteTurnRelay4.Click, btnProXRLiteTurnRelay5.Click, btnProXRLiteTurnRelay6.Click, btnProXRLiteTurnRelay7.Click, btnProXRLiteTurnRelay8.Click
        ' Tag must hold the zero-based relay index 0 to 7; it is converted implicitly to Integer
        ' and used both to build the command byte and to index the control arrays.
        Dim btn As Button = DirectCast(sender, Button)
        Dim relayNum As Integer = btn.Tag

        ' The button text names the next action, set by ProXRLiteUpdateRelayStatus as "Turn Relay
        ' N On" or "Turn Relay N Off"; the case-sensitive search finds "On" past position 0 only
        ' in the first form, so "Off" text takes the Else branch.
        If btn.Text.IndexOf("On") > 0 Then
            ' Example: relay index 2 in bank 3 sends 254, 110, 3 here, while the Else branch would
            ' send 254, 102, 3; CByte raises an overflow error for a bank value above 255.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 108 + relayNum, CByte(scrollSetBank.Value)})
            ' CMD_Data runs before the status read, so the panel shows the switch command's
            ' traffic rather than the read that follows.
            CMD_Data("Turn On Relay", "NCDComponent.IxbeLio.TurnOnRelayInBank(" & relayNum & "," & scrollSetBank.Value & ")")
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 100 + relayNum, CByte(scrollSetBank.Value)})
            CMD_Data("Turn Off Relay", "NCDComponent.IxbeLio.TurnOffRelayInBank(" & relayNum & "," & scrollSetBank.Value & ")")

        End If
        ProXRLiteUpdateRelayStatus(relayNum)
    End Sub

    ''' <summary>
    ''' Asks the device for one relay's state in the current bank and rewrites that relay's button
    ''' and label; id is zero-based and sent as 116 + id, so relay 1 is queried with 116 and relay 8
    ''' with 123. Any exception, including one from an out-of-range id, is swallowed and leaves the
    ''' controls as they were.
    ''' </summary>
    Private Sub ProXRLiteUpdateRelayStatus(ByVal id As Integer)
        Dim returnByte As Integer = Nothing
        Dim stringON As String
        Dim stringOFF As String

        Try
            ' Banks 1 to 4 get a trailing 1, making a four-byte query; bank 0 and banks above 4
            ' get the three-byte form.
            If scrollSetBank.Value < 5 And scrollSetBank.Value > 0 Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 116 + id, scrollSetBank.Value, 1})
            Else

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 116 + id, scrollSetBank.Value})
            End If
            returnByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

            ' Negative replies are ignored; zero means off and any positive value means on.
            If (returnByte > -1) Then
                stringOFF = "Off"
                stringON = "On"

                ' The label shows the current state and the button offers the opposite: a reply of
                ' 1 for id 0 gives the label "On" and the button "Turn Relay 1 Off".
                If (returnByte > 0) Then
                    stringOFF = "On"
                    stringON = "Off"
                End If
                ProXRLiteTurnRelayButtons(id).Text = String.Format("Turn Relay " & (id + 1).ToString & " {0}", stringON)
                ProXRLiteRelayStatusLabels(id).Text = stringOFF
            End If
        Catch ex As Exception

        End Try
    End Sub

    '//
    '// Turn On All Relays
    '//
    Private Sub btnProXRLiteTurnOnAllRelays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteTurnOnAllRelays.Click
        ' Turn-on-all sends byte 130 and turn-off-all sends 129, each addressed to the whole
        ' selected bank.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 130, CByte(scrollSetBank.Value)})
        CMD_Data("Turn On All Relays in Bank", "")
        ' Bank 0 sends the command but skips the read-back, matching
        ' RefreshProXRLiteCommandSetPage, which disables per-relay status for bank 0; the pause
        ' before the query is 100 ms here and 50 ms in the turn-off handler.
        If scrollSetBank.Value > 0 Then
            Thread.Sleep(100)
            ProXRLiteUpdateAllRelaysStatus()
        End If
    End Sub

    ''' <summary>
    ''' Reads all eight relay states of the current bank in one query and decodes them bit by bit,
    ''' with bit i driving relay i+1. Example: a reply of 5, binary 00000101, shows relays 1 and 3
    ''' On and the other six Off. Exceptions are swallowed, so a failed read leaves every label
    ''' unchanged.
    ''' </summary>
    Private Sub ProXRLiteUpdateAllRelaysStatus()
        Dim returnByte As Integer = Nothing
        Dim stringON As String
        Dim stringOFF As String
        Dim status As Byte

        Try
            ' Unlike the single-relay query, this always sends the trailing 1 whatever the bank,
            ' and a bank value above 255 makes CByte throw, which the Try absorbs.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, CByte(scrollSetBank.Value), 1})

            returnByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            ' CMD_Data comes after the read, so the panel shows both the query and its reply.
            CMD_Data("Read ACTUAL Status of Relays", "")
            If (returnByte > -1) Then
                For i = 0 To 7
                    status = NCDLib.Math.GetBit(CByte(returnByte), CByte(i))
                    stringOFF = "Off"
                    stringON = "On"
                    If (status > 0) Then
                        stringOFF = "On"
                        stringON = "Off"
                    End If

                    ProXRLiteTurnRelayButtons(i).Text = String.Format("Turn Relay " & (i + 1).ToString & " {0}", stringON)
                    ProXRLiteRelayStatusLabels(i).Text = stringOFF

                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    '//
    '// Turn Off All Relays
    '//
    Private Sub btnProXRLiteTurnOffAllRelays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteTurnOffAllRelays.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 129, CByte(scrollSetBank.Value)})
        CMD_Data("Turn Off All Relays in Bank", "")
        If scrollSetBank.Value > 0 Then
            Thread.Sleep(50)
            ProXRLiteUpdateAllRelaysStatus()
        End If
    End Sub

    '//
    '// Read Relay Status
    '//
    Private Sub btnProXRLiteReadRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteReadRelay1.Click, btnProXRLiteReadRelay2.Click, btnProXRLiteReadRelay3.Click, btnProXRLiteReadRelay4.Click, btnProXRLiteReadRelay5.Click, btnProXRLiteReadRelay6.Click, btnProXRLiteReadRelay7.Click, btnProXRLiteReadRelay8.Click
        ' Reading does not call CMD_Data, so the command panel keeps the text of the previous
        ' command.
        Dim btn As Button = DirectCast(sender, Button)
        Dim relayNum As Integer = btn.Tag

        Try
            ProXRLiteUpdateRelayStatus(relayNum)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only relay states are re-read here; the control-source labels stay as they were.
    ''' </summary>
    Private Sub btnProXRLiteReadAllRelays_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteReadAllRelays.Click
        ProXRLiteUpdateAllRelaysStatus()
    End Sub

    '//
    '// Set Computer Control to Associated Relay
    '//
    Private Sub btnProXRLiteComputerControlR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteComputerControlR1.Click, btnProXRLiteComputerControlR2.Click, btnProXRLiteComputerControlR3.Click, btnProXRLiteComputerControlR4.Click, btnProXRLiteComputerControlR5.Click, btnProXRLiteComputerControlR6.Click, btnProXRLiteComputerControlR7.Click, btnProXRLiteComputerControlR8.Click
        Dim btn As Button = DirectCast(sender, Button)
        Dim relayNum As Integer = btn.Tag

        ' Control commands start with 64 instead of 254 but reuse the same offsets: 108 + index
        ' here, 100 + index in the Ixbelio handler and 116 + index for the control query. Example:
        ' relay index 0 in bank 2 sends 64, 108, 2.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 108 + relayNum, CByte(scrollSetBank.Value)})

        CMD_Data("Set Control of Relay to Computer", "")
        ProXRLiteUpdateControlStatus(relayNum)
    End Sub

    ''' <summary>
    ''' Queries which source controls one relay and writes a matching text into that relay's control
    ''' label. The 50 ms sleep runs on the UI thread before every query, so a full eight-relay
    ''' refresh blocks the form for at least 400 ms. Replies 0 to 4 each map to a text, any other
    ''' non-negative reply blanks the label, and a negative reply leaves it unchanged.
    ''' </summary>
    Private Sub ProXRLiteUpdateControlStatus(ByVal id As Integer)
        Dim returnByte As Integer = Nothing
        Dim str As String

        Try
            Thread.Sleep(50)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 116 + id, scrollSetBank.Value})

            returnByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If (returnByte > -1) Then
                str = ""
                If (returnByte = 0) Then
                    str = "Ixbelio Time Schedule"
                End If

                If (returnByte = 1) Then
                    str = "ProXR Computer Controlled"
                End If

                If (returnByte = 2) Then
                    str = "Reactor Sensor Controlled"
                End If

                If (returnByte = 3) Then
                    str = "Ixbelio AND Reactor Controlled"
                End If

                If (returnByte = 4) Then
                    str = "Ixbelio OR Reactor Controlled"
                End If
                ProXRLiteControlStatusLabels(id).Text = str
            End If
        Catch ex As Exception

        End Try
    End Sub

    '//
    '// Set Computer Control to All Relays
    '//
    Private Sub btnProXRLiteComputerControlAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteComputerControlAll.Click
        ' Bank-wide control commands all use the 64 prefix: 130 here, 129 for Ixbelio, 131 for
        ' Reactor, 133 for AND and 132 for OR; as with turn-on-all, bank 0 skips the refresh.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 130, CByte(scrollSetBank.Value)})

        CMD_Data("Computer Controls All Relays in Bank", "")
        If scrollSetBank.Value > 0 Then
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub

    ''' <summary>
    ''' Runs ProXRLiteUpdateControlStatus for indexes 0 to 7 in order, one query and one 50 ms wait
    ''' per relay.
    ''' </summary>
    Private Sub ProXRLiteUpdateAllRelaysControlStatus()
        For i As Integer = 0 To 7
            ProXRLiteUpdateControlStatus(i)
        Next
    End Sub

    '//
    '// Set Ixbelio Control to Associated Relay
    '//
    Private Sub btnProXRLiteDeviceControlR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteDeviceControlR1.Click, btnProXRLiteDeviceControlR2.Click, btnProXRLiteDeviceControlR3.Click, btnProXRLiteDeviceControlR4.Click, btnProXRLiteDeviceControlR5.Click, btnProXRLiteDeviceControlR6.Click, btnProXRLiteDeviceControlR7.Click, btnProXRLiteDeviceControlR8.Click
        Dim btn As Button = DirectCast(sender, Button)
        Dim relayNum As Integer = btn.Tag
        ' Example: relay index 3 in bank 1 sends 64, 103, 1.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 100 + relayNum, CByte(scrollSetBank.Value)})
        CMD_Data("Set Control of Relay to Ixbelio", "")
        ProXRLiteUpdateControlStatus(relayNum)
    End Sub

    '//
    '// Set Ixbelio Control to All Relays
    '//
    Private Sub btnProXRLiteDeviceControlAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteDeviceControlAll.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 129, CByte(scrollSetBank.Value)})
        CMD_Data("Ixbelio Controls All Relays in Bank", "")
        If scrollSetBank.Value > 0 Then
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub

    ''' <summary>
    ''' Here CMD_Data runs after the query, so the panel shows the control query and its reply.
    ''' </summary>
    Private Sub btnProXRLiteQueryR1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProXRLiteQueryR1.Click, btnProXRLiteQueryR2.Click, btnProXRLiteQueryR3.Click, btnProXRLiteQueryR4.Click, btnProXRLiteQueryR5.Click, btnProXRLiteQueryR6.Click, btnProXRLiteQueryR7.Click, btnProXRLiteQueryR8.Click
        Dim btn As Button = DirectCast(sender, Button)
        Dim relayNum As Integer = btn.Tag
        ProXRLiteUpdateControlStatus(relayNum)
        CMD_Data("Who is Controlling a Relay?", "")
    End Sub

    ''' <summary>
    ''' The bank-wide query is eight single queries in a row, so the following CMD_Data shows only
    ''' the last relay's traffic.
    ''' </summary>
    Private Sub btnProXRLiteQueryAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ProXRLiteUpdateAllRelaysControlStatus()
        CMD_Data("Who is Controlling All Relays in Bank?", "")
    End Sub


    ''' <summary>
    ''' The title is set first and then overwritten for bank 0, which is labelled as all relay
    ''' banks.
    ''' </summary>
    Private Sub scrollSetBank_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollSetBank.Scroll
        GroupBox12.Text = "Send Commands to Relay Bank " & scrollSetBank.Value.ToString()
        If scrollSetBank.Value = 0 Then GroupBox12.Text = "Send Commands to Relay Bank 0 (All Relay Banks)"

        RefreshProXRLiteCommandSetPage()
    End Sub

    ''' <summary>
    ''' Per-relay controls act on one specific bank, so they are disabled for bank 0; the Reactor,
    ''' TAR and TOR buttons and ReactorAll are enabled only for banks 1 to 4, the same range for
    ''' which ProXRLiteUpdateRelayStatus adds its trailing 1. Any nonzero bank triggers a full
    ''' re-read, nine device queries in all.
    ''' </summary>
    Private Sub RefreshProXRLiteCommandSetPage()
        Dim i As Integer
        Dim enabled As Boolean
        enabled = Not (scrollSetBank.Value = 0)
        For i = 0 To 7
            ProXRLiteTurnRelayButtons(i).Enabled = enabled
            ProXRLiteRelayStatusLabels(i).Enabled = enabled
            ProXRLiteControlStatusLabels(i).Enabled = enabled
            ProXRLiteReadRelayButtons(i).Enabled = enabled
            ProXRLiteComputerControlsRelays(i).Enabled = enabled
            ProXRLiteDeviceControlsRelays(i).Enabled = enabled
            ProXRLiteQueryControlRelays(i).Enabled = enabled
            If scrollSetBank.Value > 0 And scrollSetBank.Value < 5 Then
                ReactorControlsRelays(i).Enabled = True
                IxbelioAndReactorControlsRelays(i).Enabled = True
                IxbelioOrReactorControlsRelays(i).Enabled = True
                ' ReactorAll follows the banks 1 to 4 rule, but the IxbelioANDReactor and
                ' IxbelioORReactor buttons are not touched here.
                ReactorAll.Enabled = True


            Else
                ReactorControlsRelays(i).Enabled = False
                IxbelioAndReactorControlsRelays(i).Enabled = False
                IxbelioOrReactorControlsRelays(i).Enabled = False
                ReactorAll.Enabled = False

            End If

        Next

        ' The bank-wide turn and control buttons are not toggled here, so they stay usable for
        ' bank 0, where their handlers send the command and skip the read-back.
        btnProXRLiteReadAllRelays.Enabled = enabled

        If (enabled) Then
            ProXRLiteUpdateAllRelaysStatus()
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub


    ''' <summary>
    ''' Shows the last command: Description goes to the description box with a note appended in API
    ''' mode, the transmit and receive boxes take NCDLib's last sent and received strings, and
    ''' Component fills the method box. Callers must run it after the I/O they want shown.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        " & "NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Opens the address with the system's default handler; any failure, such as no registered
    ''' handler, is silently ignored.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the guide through LinkTo, so a failure to open it is ignored.
        LinkTo("http://docs.example/QSG/Fusion_Override_Controller_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between a tall layout ending 20 pixels below GroupBox23 and a short one ending at
    ''' GroupBox19, with frmBASE.OSOffset added in both; the button text records which layout is
    ''' active.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox19.Top + GroupBox19.Height + frmBASE.OSOffset
        End If
    End Sub

    ''' <summary>
    ''' Reactor, TAR and TOR share the 64, 108 + index, bank prefix of the computer-control command
    ''' and add a fourth byte of 1, 2 or 3. Example: TAR on relay index 4 in bank 2 sends 64, 112,
    ''' 2, 2.
    ''' </summary>
    Private Sub Reactor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reactor1.Click, Reactor2.Click, Reactor3.Click, Reactor4.Click, Reactor5.Click, Reactor6.Click, Reactor7.Click, Reactor8.Click
        Dim btn As Button = DirectCast(sender, Button)
        Dim relayNum As Integer = btn.Tag
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 108 + relayNum, CByte(scrollSetBank.Value), 1})
        CMD_Data("Set Control of Relay to Reactor", "")
        ProXRLiteUpdateControlStatus(relayNum)
    End Sub

    Private Sub TAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAR1.Click, TAR2.Click, TAR3.Click, TAR4.Click, TAR5.Click, TAR6.Click, TAR7.Click, TAR8.Click
        Dim btn As Button = DirectCast(sender, Button)
        Dim relayNum As Integer = btn.Tag
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 108 + relayNum, CByte(scrollSetBank.Value), 2})
        CMD_Data("Set Control of Relay to Reactor AND Ixbelio", "")
        ProXRLiteUpdateControlStatus(relayNum)
    End Sub

    Private Sub TOR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TOR1.Click, TOR2.Click, TOR3.Click, TOR4.Click, TOR5.Click, TOR6.Click, TOR7.Click, TOR8.Click
        Dim btn As Button = DirectCast(sender, Button)
        Dim relayNum As Integer = btn.Tag
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 108 + relayNum, CByte(scrollSetBank.Value), 3})
        CMD_Data("Set Control of Relay to Reactor OR Ixbelio", "")
        ProXRLiteUpdateControlStatus(relayNum)
    End Sub

    Private Sub ReactorAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReactorAll.Click
        ' RefreshProXRLiteCommandSetPage enables this button only for banks 1 to 4, so the bank-0
        ' check below matters only before the bank is first changed.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 131, CByte(scrollSetBank.Value)})
        CMD_Data("Reactor Controls All Relays in Bank", "")
        If scrollSetBank.Value > 0 Then
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub

    ''' <summary>
    ''' This button and IxbelioORReactor are not disabled by RefreshProXRLiteCommandSetPage, so they
    ''' can send to bank 0 or to banks above 4.
    ''' </summary>
    Private Sub IxbelioANDReactor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IxbelioANDReactor.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 133, CByte(scrollSetBank.Value)})
        CMD_Data("Ixbelio AND Reactor Controls All Relays in Bank", "")
        If scrollSetBank.Value > 0 Then
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub

    Private Sub IxbelioORReactor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IxbelioORReactor.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {64, 132, CByte(scrollSetBank.Value)})
        CMD_Data("Ixbelio OR Reactor Controls All Relays in Bank", "")
        If scrollSetBank.Value > 0 Then
            ProXRLiteUpdateAllRelaysControlStatus()
        End If
    End Sub

#End Region

End Class
