''' <summary>
''' Lets the user pick a remote device reachable through a locally connected controller and talk to
''' it through a tunnel, using NCDComponent1 and the ConfigurationUtility.NCDLib write/read helpers
''' for every exchange. Load finds the remote devices and reads the remote data collection state.
''' Picking a device sets Tunnel and refreshes the eight relay buttons. The relay buttons,
''' EnterTunnel and the data collection radio buttons then send commands addressed to that device.
''' Each command is a write followed by a read of the reply. CMD_Data copies the library's last
''' transmit and receive strings to the screen, so it must run right after the exchange it
''' describes. The tunnel is closed before a new device is picked, after a nested frmBASE returns,
''' and when the form closes.
''' </summary>
Public Class frmTunnel
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is created. Every command except the device
    ''' scan in Load passes it through to the library.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Stays True while Load sets the RDC radio buttons, so their CheckedChanged handlers do not
    ''' send set commands back to the controller. Load sets it to False as its last step.
    ''' </summary>
    Public LoadingForm As Boolean = True
    ''' <summary>
    ''' Address of the selected remote device, sent as the second byte of tunnel and relay commands.
    ''' It is reset to 0 whenever the list selection changes.
    ''' </summary>
    Public Tunnel As Byte = 0
    '**** Buttons for LDC Commands ****
    Private ProXRLiteTurnRelayButtons() As Button

    Private Sub frmTunnel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim RS As Integer

        ' Sends the same disconnect sequence as CloseTunnel and reads the reply byte, which is
        ' then discarded. The form can therefore close without leaving the controller tunnelled to
        ' a remote device.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H10, &HFF, &HFF, &HFF})
        RS = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)      'Disconnects from the PC to controller tunnel
    End Sub

    Private Sub frmTunnel_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Data() As Byte, D As Integer, I As Integer
        Dim DA As Integer, F As Integer
        '**** Get LDC Read Data Status ****
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, &H2})
        ' A negative result is treated as no reply, and both radio buttons are then left as they
        ' are. Setting Checked here fires the CheckedChanged handlers, but LoadingForm is still
        ' True, so nothing is sent.
        D = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If D >= 0 Then
            If D = 0 Then RDC_Off.Checked = True Else RDC_On.Checked = True
        End If

        '**** Fill Quick Access Control Array with Buttons ****
        ReDim ProXRLiteTurnRelayButtons(7)
        ' ReDim (7) gives eight slots, 0 to 7. ProXRLiteUpdateAllRelaysStatus relies on slot n
        ' holding the button for relay n+1.
        ProXRLiteTurnRelayButtons(0) = btnProXRLiteTurnRelay1
        ProXRLiteTurnRelayButtons(1) = btnProXRLiteTurnRelay2
        ProXRLiteTurnRelayButtons(2) = btnProXRLiteTurnRelay3
        ProXRLiteTurnRelayButtons(3) = btnProXRLiteTurnRelay4
        ProXRLiteTurnRelayButtons(4) = btnProXRLiteTurnRelay5
        ProXRLiteTurnRelayButtons(5) = btnProXRLiteTurnRelay6
        ProXRLiteTurnRelayButtons(6) = btnProXRLiteTurnRelay7
        ProXRLiteTurnRelayButtons(7) = btnProXRLiteTurnRelay8

        ReDim Data(16)
        For I = 0 To 15
            ' Scans sixteen consecutive addresses, 2032 to 2047. Each address is sent low byte
            ' first. This exchange always passes True for the API flag instead of UsingAPI.
            DA = 2032 + I
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 3, ConfigurationUtility.NCDLib.Math.GetLSB(DA), ConfigurationUtility.NCDLib.Math.GetMSB(DA)})
            ' A 17-byte reply is requested, but only its first 16 bytes are checked. A byte equal
            ' to 1 marks a present device numbered I*16+F. For example, I=2 and F=5 adds "Remote
            ' Device 37". Numbers range from 0 to 255.
            Data = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, True, 17)
            If (Data IsNot Nothing) Then
                For F = 0 To 15
                    If Data(F) = 1 Then LocalRemote1.Items.Add("Remote Device " & (I * 16 + F).ToString)
                Next
            End If
        Next
        LoadingForm = False
    End Sub

    Private Sub EnterTunnel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterTunnel.Click
        Dim RS As Integer, CheckData As Integer

        ' While remote data collection is marked on, the tunnel is never opened. The user only
        ' sees the warning.
        If RDC_On.Checked Then                         'If LDC Data Collection is ON will not Open Talk to Tunnel (Program Crashes!)
            MsgBox("WARNING:  Remote Sensor Data Collection is ON!  This will cause some communication data to be lost.  Turn OFF Remote Sensor Data Collection before continuing.", MsgBoxStyle.Exclamation)
        Else
            If Tunnel >= 0 Then
                ' Opens the tunnel to the device whose address is in Tunnel. The reply byte is
                ' read but not checked.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H10, Tunnel, 0, 0})         'Connects to a remote device.
                RS = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                CMD_Data("Enter Tunnel:", "")                                                            'Display in API Format.

                Dim frmBASE1 As New frmBASE
                ' The flag is set through frmBASE itself, not on frmBASE1. The new instance is
                ' handed the same component, so its traffic goes through the open tunnel.
                frmBASE.Tunneling = True
                frmBASE1.NcdComponent1 = NCDComponent1
                ' ShowDialog blocks until the nested form closes. Only after that are the refresh
                ' and disconnect below reached.
                frmBASE1.ShowDialog()

                Refresh()   'Refresh Remote Tunnel Form so Tunnel Syncronization is not Lost upon Returning to Tunnel Parent Form.

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H10, &HFF, &HFF, &HFF})      'Disconnects from the Tunnel.
                CheckData = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            End If
        End If
    End Sub
    '*******************************************************************************************************
    '* Private Sub LocalRemote1_SelectedIndexChanged
    '*   Userr Selects which Remote they want to Talk to 
    '*******************************************************************************************************
    Private Sub LocalRemote1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LocalRemote1.SelectedIndexChanged
        Dim CheckData As Integer

        '**** Make Sure Computer is Disconnected from Tunnel (First) ****
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H10, &HFF, &HFF, &HFF})    'Disconnects from the Tunnel.
        ' Disconnects before Tunnel changes, so the controller never stays tunnelled to the
        ' previously selected device.
        CheckData = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        Tunnel = 0
        ' Only a real device entry is longer than 10 characters, and only then are the relay
        ' groups enabled. Mid from position 14 starts at the space before the number, and Val
        ' skips that space. For example, "Remote Device 37" gives " 37", and Tunnel becomes 37.
        If Len(LocalRemote1.Text) > 10 Then
            GroupBox1.Enabled = True
            GroupBox2.Enabled = True
            Tunnel = Val(Mid(LocalRemote1.Text, 14, Len(LocalRemote1.Text)))
            ProXRLiteUpdateAllRelaysStatus()
        End If
    End Sub
    '*******************************************************************************************************
    '* Private Sub btnProXRLiteTurnRelay1_Click
    '*   Turn ON\OFF Relay based on Button Text
    '*******************************************************************************************************
    Private Sub btnProXRLiteTurnRelay1_Click(sender As System.Object, e As System.EventArgs) Handles btnProXRLiteTurnRelay1.Click, btnProXRLiteTurnRelay2.Click, btnProXRLiteTurnRelay3.Click, btnProXRLiteTurnRelay4.Click, btnProXRLiteTurnRelay5.Click, btnProXRLiteTurnRelay6.Click, btnProXRLiteTurnRelay7.Click, btnProXRLiteTurnRelay8.Click
        Dim RelayData As Array
        Dim SendData() As Byte
        Try               'Crashed when not WebIQ and one of the LDC Buttons was Pressed
            Dim Button As Button = DirectCast(sender, Button)
            ' The button's Tag holds the relay number used in the command byte. This is separate
            ' from the array slot used for status updates.
            Dim Relay As Integer = CInt(Button.Tag)

            'Toggle between on/off 
            If Button.Text.IndexOf("On") > 0 Then
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {15, Tunnel, &HFE, CByte(&H6C + Relay), 1})
                ' A 2-byte reply is expected. Nothing means no reply arrived, and the result box
                ' turns red so the user can retry.
                RelayData = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)

                If RelayData IsNot Nothing Then
                    Results.BackColor = Color.Blue
                    Results.Text = "Wireless Transmission was Successful."
                    CMD_Data("Turn On Relay", "")
                Else
                    Results.BackColor = Color.Red
                    Results.Text = "     Wireless Signals don't always make it...     Try Again."
                End If
            Else
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {15, Tunnel, &HFE, CByte(&H64 + Relay), 1})
                RelayData = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)

                If RelayData IsNot Nothing Then
                    Results.BackColor = Color.Blue
                    Results.Text = "Wireless Transmission was Successful."
                    CMD_Data("Turn Off Relay", "")
                Else
                    Results.BackColor = Color.Red
                    Results.Text = "     Wireless Signals don't always make it...     Try Again."
                End If
            End If

            ' Re-reads all relay states after either command, so the button labels follow the
            ' device's actual state whether or not the send got a reply.
            ProXRLiteUpdateAllRelaysStatus()
        Catch ex As Exception
        End Try
    End Sub
    '*******************************************************************************************************
    '* ProXRLiteUpdateAllRelaysStatus was added to support the  quick access and status of a remote device.
    '* The project was using a single for loop to through all the relays.  
    '*******************************************************************************************************
    Private Sub ProXRLiteUpdateAllRelaysStatus()
        Dim Relay As Integer, State As Byte, StateInverted As String, StateNoramal As String

        Try
            ' A single reply byte carries all eight relay states. A negative result skips the
            ' update, and any exception is swallowed, which leaves the labels unchanged.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {15, Tunnel, &HFE, 124, 1, 1})        'Get All Relay Status
            Dim ReadRelayValues As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)      'Read Back All Relay Status

            If ReadRelayValues > -1 Then
                For Relay = 0 To 7
                    State = ConfigurationUtility.NCDLib.Math.GetBit(ReadRelayValues, Relay)
                    StateInverted = "Off"
                    StateNoramal = "On"

                    ' A set bit means the relay is on, so its button offers "Off". For example,
                    ' Relay=2 with State=1 gives "Turn Relay 3 Off", and State=0 gives "Turn Relay
                    ' 3 On".
                    If State > 0 Then
                        StateInverted = "On"
                        StateNoramal = "Off"
                    End If
                    '******************************************************************************************
                    ProXRLiteTurnRelayButtons(Relay).Text = String.Format("Turn Relay " & (Relay + 1).ToString & " {0}", StateNoramal)
                    '******************************************************************************************
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub
    '*******************************************************************************************************
    '* ProXRLiteUpdateRelayStatus was added to support the  quick access and status of a remote device.
    '* The project was using a single for loop to through all the relays.  
    '*******************************************************************************************************
    Private Sub ProXRLiteUpdateRelayStatus(ByVal id As Integer)
        Dim ReadRelayValue As Integer, StateNoramal As String, StateInverted As String
        Try
            ' Queries one relay with command &H74+id. Any reply above zero counts as on. The
            ' result goes to button slot id, so id must be 0 to 7.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {15, Tunnel, &HFE, CByte(&H74 + id), 1, 1})        'Get Relay Status
            ReadRelayValue = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)      'Read Back Relay Status

            If ReadRelayValue > -1 Then
                StateInverted = "Off"
                StateNoramal = "On"

                If ReadRelayValue > 0 Then
                    StateInverted = "On"
                    StateNoramal = "Off"
                End If
                '******************************************************************************************
                ProXRLiteTurnRelayButtons(id).Text = String.Format("Turn Relay " & (id + 1).ToString & " {0}", StateNoramal)
                '******************************************************************************************
            End If
        Catch ex As Exception
        End Try
    End Sub
    '*******************************************************************************************************
    '* Public Sub CMD_Data Display the Commnads in ASCII and API Format
    '*******************************************************************************************************
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String)
        '********************************************************************
        '* Note: ZigBee Mode Must be in API Format, not Transparent Mode.
        '********************************************************************
        '**** User Check Box to Display the Message Description in API/Sripted Modes ****
        If UsingAPI Then
            CMD_Description.Text = Description + "    NOTE: Data Shown in API Format"
        Else
            CMD_Description.Text = Description
        End If
        ' These strings come from the library's most recent exchange. Calling this method after
        ' any later write would show that later exchange instead.
        CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString
        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    Private Sub CloseTunnel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseTunnel.Click
        Dim CheckData As Integer
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H10, &HFF, &HFF, &HFF})    'Disconnects from the Tunnel.
        CheckData = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Close Tunnel:", "")
    End Sub

    Private Sub MORE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE2.Click
        If MORE2.Text = "MORE" Then
            MORE2.Text = "LESS"
            ' Expands the form to show GroupBox23, or shrinks it to end at GroupBox1. Both heights
            ' add frmBASE.OSOffset.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE2.Text = "MORE"
            Me.Height = GroupBox1.Top + GroupBox1.Height + frmBASE.OSOffset
        End If
    End Sub

    Private Sub ReadDataCollectionStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadDataCollectionStatus.Click
        Dim RS As Integer
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, &H2})
        ' Uses the same query as Load. Because LoadingForm is False by now, changing the radio
        ' selection here also runs the matching CheckedChanged handler, which sends the set
        ' command for that state.
        RS = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Is Remote Data Collection Currently ON or Off?", "")
        If RS >= 0 Then
            If RS = 0 Then RDC_Off.Checked = True Else RDC_On.Checked = True
        End If
    End Sub

    Private Sub RDC_On_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDC_On.CheckedChanged
        Dim RS As Integer
        ' CheckedChanged fires for both the button losing its check and the one gaining it. The
        ' Checked test lets only the newly selected button send its command.
        If Not LoadingForm AndAlso RDC_On.Checked Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, &H1})
            RS = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            CMD_Data("Turn On Remote Data Collection:", "")
        End If
    End Sub

    Private Sub RDC_Off_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDC_Off.CheckedChanged
        Dim RS As Integer
        If Not LoadingForm AndAlso RDC_Off.Checked Then
            ' The same pattern as RDC_On_CheckedChanged, with a final byte of 0 instead of 1.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, &H0})
            RS = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            CMD_Data("Turn Off Remote Data Collection:", "")
        End If
    End Sub

    Private Sub SetupRemoteDevices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupRemoteDevices.Click
        Dim frmD As New frmRemoteDevicesB
        ' The dialog shares this form's component and blocks until it closes. Refresh runs
        ' afterwards.
        frmD.NCDComponent1 = NCDComponent1
        frmD.ShowDialog()
        Refresh()   'Refresh Remote Tunnel Form so Tunnel Syncronization is not Lost upon Returning to Tunnel Parent Form.
    End Sub

    Sub LinkTo(ByVal Address As String)
        Try
            ' Passes the address to the system's default handler. Any failure to start it is
            ' silently ignored.
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Remote_Access_Quick_Start_Guide.pdf")
    End Sub
End Class
