''' <summary>
''' The main window: connects to the controller, reads its identity block (EEPROM 224 to 247) into
''' the members the device screens read, and opens the device screens that no other screen opens.
''' </summary>
Public Class frmBASE

    Public NcdComponent1 As NCD.NCDComponent
    ' Set by frmTunnel before it opens a second main window over the tunnel.
    Public Shared Tunneling As Boolean

    Public Shared APICapable As Boolean
    Public Shared APISupport As Boolean
    Public Shared FusionClassController As Boolean
    Public Shared TLEEExpansionModuleInstalled As Boolean
    Public Shared Sonar4 As Boolean
    Public Shared Sonar8 As Boolean
    Public Shared HelpDecimal As Boolean
    Public Shared CMR_Channels As Integer
    Public Shared OSOffset As Integer
    Public Shared A, B, C, D, E As Integer
    Public Shared EE_config_x1, EE_config_y1, EE_config_x2, EE_config_y2 As Integer
    Public Shared NodeCapabilities1, NodeCapabilities3, NodeCapabilities4, NodeCapabilities5, NodeCapabilities6 As Integer
    Public Shared UXPPort1Config, UXPPort1UtilityConfig, UXPPort2Config As Integer
    ' The code names no source for these; they keep their defaults.
    Public Shared ZigBeeAPI_Port2 As Boolean
    Public Shared UXPPort1BusConfig, UXPPort2BusConfig, EE_comm_hdwr As Integer

    ' The device screens that no other screen opens.
    Private ReadOnly DeviceScreens() As String = {
        "frm01Channel",
        "frm02Channel",
        "frm03Channel",
        "frm04Channel",
        "frm06Channel",
        "frm08Channel",
        "frm12Channel",
        "frm16Channel",
        "frm24Channel",
        "frm32Channel",
        "frmAD1216",
        "frmAD1216_Port2",
        "frmAD1216_Quality",
        "frmAD8",
        "frmAD8_Port2",
        "frmAD8Limiters",
        "frmAPICodec",
        "frmCMR8",
        "frmDeviceIdentification",
        "frmDeviceIdentificationOlderDevices",
        "frmDeviceMemory",
        "frmDeviceSecurity",
        "frmE3C",
        "frmE3CStandard",
        "frmFusionMasterControl",
        "frmI2C",
        "frmInputRuleMaker",
        "frmIxbelioII",
        "frmIxbelioIIB",
        "frmIxbelioIIB_Fusion",
        "frmLimitsPRO",
        "frmLINEAR",
        "frmLINEAR_SPEED",
        "frmPOT",
        "frmPOT_Port2",
        "frmProXRFusion",
        "frmProXRIndividualRelays",
        "frmProXRIndividualRelaysStandard",
        "frmProXRMacro",
        "frmProXRRelayStatusMapStandard",
        "frmProXRStandardConfig",
        "frmPWM8X",
        "frmPWM8x_Quality",
        "frmR1xR2x_Quality",
        "frmR2X",
        "frmR8X",
        "frmR8xR4x_Quality",
        "frmReactor_V2",
        "frmReactorAD8_Quality",
        "frmRotators",
        "frmRS232Special",
        "frmSCAN_Quality",
        "frmSCANEnhanced",
        "frmSCANEnhanced_Port2",
        "frmSCANSpon",
        "frmSCANStandard",
        "frmSensorNode",
        "frmSONAR",
        "frmStoreAndRestore",
        "frmTimerCalibration",
        "frmTimerSamples",
        "frmTunnel",
        "frmZR1xZR2x_Quality",
        "frmZR2X"
    }

    Private Sub frmBASE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        OSOffset = Me.Height - Me.ClientSize.Height
        Screens.Items.AddRange(DeviceScreens)
        ' A caller that hands in an open component (frmTunnel) is served through it.
        If NcdComponent1 IsNot Nothing Then
            GroupBox1.Enabled = False
            If Tunneling Then Me.Text = Me.Text & " (Tunnel)"
            ReadIdentity()
        End If
    End Sub

    Private Sub btnConnect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        If NcdComponent1 IsNot Nothing Then NcdComponent1.Close()
        NcdComponent1 = New NCD.NCDComponent
        Try
            If optSerial.Checked Then
                NcdComponent1.OpenSerial(txtComPort.Text, CInt(txtBaud.Text))
            Else
                NcdComponent1.OpenTcp(txtHost.Text, CInt(txtPort.Text))
            End If
        Catch ex As Exception
            lblStatus.Text = "Unable to connect: " & ex.Message
            Exit Sub
        End Try
        ReadIdentity()
    End Sub

    Private Sub btnDisconnect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDisconnect.Click
        If NcdComponent1 IsNot Nothing Then NcdComponent1.Close()
        lblStatus.Text = "Not connected."
    End Sub

    ''' <summary>
    ''' Reads EEPROM 224 to 247 in one API frame (254, 53, 224, 23 answers 24 bytes); a controller
    ''' that does not answer in API framing is read one address at a time in raw mode.
    ''' </summary>
    Public Sub ReadIdentity()
        APISupport = True
        WriteBytesAPI(NcdComponent1, True, 254, 53, 224, 23)
        Dim EE() As Byte = ReadBytesAPI(NcdComponent1, True, 24)
        If EE Is Nothing Then
            APISupport = False
            EE = New Byte(23) {}
            For i As Integer = 0 To 23
                WriteBytesAPI(NcdComponent1, False, 254, 53, 224 + i)
                Dim Value As Integer = ReadByteAPI(NcdComponent1, False)
                If Value < 0 Then
                    lblStatus.Text = "The controller does not answer."
                    Exit Sub
                End If
                EE(i) = Value
            Next
        End If
        CMR_Channels = EE(236 - 224)
        A = EE(243 - 224) : B = EE(244 - 224) : C = EE(245 - 224) : D = EE(246 - 224) : E = EE(247 - 224)
        EE_config_x1 = A : EE_config_y1 = B : EE_config_x2 = C : EE_config_y2 = D
        NodeCapabilities1 = A : NodeCapabilities3 = B : NodeCapabilities4 = C : NodeCapabilities5 = D : NodeCapabilities6 = E
        UXPPort1Config = A : UXPPort1UtilityConfig = B : UXPPort2Config = C
        FusionClassController = (C And 128) = 128
        Sonar4 = (C And 32) = 32
        Sonar8 = (C And 64) = 64
        APICapable = (D And 128) = 128
        ' The TLEE module is installed when a read of TLEE block 0 answers.
        TLEEExpansionModuleInstalled = False
        If FusionClassController And APISupport Then
            WriteBytesAPI(NcdComponent1, True, 0, 3, 0, 0)
            TLEEExpansionModuleInstalled = ReadBytesAPI(NcdComponent1, True, 17) IsNot Nothing
        End If
        lblStatus.Text = "Connected" & IIf(APISupport, ", API mode", ", raw mode") & IIf(FusionClassController, ", Fusion class", "") & IIf(TLEEExpansionModuleInstalled, ", TLEE module installed", "") & "."
    End Sub

    Private Sub chkDecimal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDecimal.CheckedChanged
        HelpDecimal = chkDecimal.Checked
    End Sub

    Private Sub btnOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpen.Click, Screens.DoubleClick
        If Screens.SelectedItem Is Nothing Then Exit Sub
        OpenScreen(Screens.SelectedItem.ToString).Show()
    End Sub

    ''' <summary>
    ''' Creates the screen and hands it what its opener must set: the component and the framing in use.
    ''' </summary>
    Public Function OpenScreen(ByVal Name As String) As Form
        Dim F As Form
        If Name = "frmE3C" Then
            ' frmE3CDiscovery writes back to the default instance.
            F = frmE3C
        Else
            F = CType(Activator.CreateInstance(Type.GetType("Base." & Name)), Form)
        End If
        If F.GetType().GetMember("NCDComponent1").Length > 0 Then CallByName(F, "NCDComponent1", CallType.Set, NcdComponent1)
        If F.GetType().GetMember("UsingAPI").Length > 0 Then CallByName(F, "UsingAPI", CallType.Let, APISupport)
        Return F
    End Function

End Class
