' Reads a block of 23 configuration bytes from a connected relay controller and shows them, both
' raw and decoded, on a device identification dialog. On load the form opens a progress window
' and, for Fusion-class controllers, reads a four-byte counter from extended memory. Once the form
' is shown, a worker thread fills EEValue either in one bulk read (API mode) or one address at a
' time. After each byte it marshals to the UI thread, which rewrites every raw box and then
' re-decodes them all into dates, versions, feature flags and a clickable list of command-set
' guides.
Imports ConfigurationUtility.NCDLib
Public Class frmDeviceIdentification

    Public NCDComponent1 As NCD.NCDComponent
    Dim progressForm As frmProgress
    ''' <summary>
    ''' Indexed by device memory address, so slots 0xE0 to 0xF6 hold the 23 bytes read; slots not
    ''' yet read stay 0 and show as "0" until filled.
    ''' </summary>
    Dim EEValue(256) As Integer
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is constructed, so later changes there do not
    ''' reach an open dialog.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    
    Public Sub frmDeviceIdentification_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        progressForm = New frmProgress
        progressForm.Text = "Loading Information..."
        progressForm.Label1.Text = ""
        ' Shown here, before the worker starts: shown from its first update, the later updates run
        ' inside the Show on Mono and the last one cannot hide the window.
        progressForm.Show()
        If UsingAPI = True Then
            Me.Text = Me.Text + " (API Mode)"
        End If

        ' Runs on the UI thread during Load, before the worker thread exists, so this read does
        ' not share the connection with LoadEEPROM.
        If frmBASE.FusionClassController Then
            ' Four bytes starting at extended address &H110 are passed to DisplayLC1 in the order
            ' read, least significant first.
            Dim DeviceTotalHours() As Byte = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, &H110, 4)
            If Not DeviceTotalHours Is Nothing Then
                DisplayLC1(DeviceTotalHours(0), DeviceTotalHours(1), DeviceTotalHours(2), DeviceTotalHours(3))
            End If
        End If



    End Sub

    Private Sub frmDeviceIdentification_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Reading runs on a worker thread so the dialog stays responsive; all control updates go
        ' through UpdateGUIFromThread. Started once the window is shown, so no update runs inside its Show on Mono.
        Dim ReadEEPROM As New System.Threading.Thread(AddressOf LoadEEPROM)
        ReadEEPROM.Start()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Any exception ends the loop and shows one message, and bytes
    ''' already stored keep their values on screen.
    ''' </summary>
    Public Sub LoadEEPROM()
        Try
            If UsingAPI = True Then

                Dim EE() As Byte
                ' API mode asks for all 23 bytes with one request and reads them back in a single
                ' block, instead of one round trip per address.
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, &HE0, &H16})
                EE = ReadBytesAPI(NCDComponent1, UsingAPI, 23)

                If Not EE Is Nothing Then
                    For addr = 0 To 22
                        ' Shifts the block so byte 0 lands at address 0xE0, matching the indexes
                        ' used by the non-API branch and by UpdateGUIFromThread.
                        EEValue(addr + &HE0) = EE(addr)
                        UpdateGUIFromThread(addr)
                    Next
                End If
            Else
                For addr = &HE0 To &HF6
                    EEValue(addr) = GetEE(addr)
                    ' The offset from 0xE0 (0 to 22) doubles as the progress bar value.
                    UpdateGUIFromThread(addr - &HE0)
                Next
            End If
        Catch


            Dim Comm_Error As String
            Comm_Error = "Communications Error, Please Try Again."
            MsgBox(Comm_Error)
        End Try

    End Sub

   
    Delegate Sub _UpdateGUI(ByVal value As Integer)

    ''' <summary>
    ''' Called from the worker, it re-enters itself through Invoke so the control updates below run
    ''' on the UI thread. Each call rewrites all 23 boxes from the whole array, not only the newly
    ''' read byte, and then re-decodes everything.
    ''' </summary>
    Public Sub UpdateGUIFromThread(ByVal value As Integer)
        If Me.InvokeRequired Then
            Me.Invoke(New _UpdateGUI(AddressOf UpdateGUIFromThread), value)
        Else
            Me.Dat1.Text = EEValue(&HE0).ToString
            Me.Dat2.Text = EEValue(&HE1).ToString
            Me.Dat3.Text = EEValue(&HE2).ToString
            Me.Dat4.Text = EEValue(&HE3).ToString
            Me.Dat5.Text = EEValue(&HE4).ToString
            Me.Dat6.Text = EEValue(&HE5).ToString
            Me.Dat7.Text = EEValue(&HE6).ToString
            Me.Dat8.Text = EEValue(&HE7).ToString
            Me.Dat9.Text = EEValue(&HE8).ToString
            Me.Dat10.Text = EEValue(&HE9).ToString
            Me.Dat11.Text = EEValue(&HEA).ToString
            ' Dat19 to Dat23 take addresses 0xEB to 0xEF, and Dat12 to Dat18 follow from 0xF0, so
            ' box numbers are not in address order.
            Me.Dat19.Text = EEValue(&HEB).ToString
            Me.Dat20.Text = EEValue(&HEC).ToString
            Me.Dat21.Text = EEValue(&HED).ToString
            Me.Dat22.Text = EEValue(&HEE).ToString
            Me.Dat23.Text = EEValue(&HEF).ToString
            Me.Dat12.Text = EEValue(&HF0).ToString
            Me.Dat13.Text = EEValue(&HF1).ToString
            Me.Dat14.Text = EEValue(&HF2).ToString
            Me.Dat15.Text = EEValue(&HF3).ToString
            Me.Dat16.Text = EEValue(&HF4).ToString
            Me.Dat17.Text = EEValue(&HF5).ToString
            Me.Dat18.Text = EEValue(&HF6).ToString
            InterpretGUI()
            ' Offsets up to the bar's Maximum move the bar; a larger value hides the progress
            ' window instead.
            If value <= Me.progressForm.ProgressBar1.Maximum Then
                Me.progressForm.Visible = True
                Me.progressForm.ProgressBar1.Value = value

            Else
                progressForm.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Decodes the raw boxes by parsing their text, so it depends on UpdateGUIFromThread having
    ''' filled them first. It rebuilds every derived field on each call, so repeated calls during
    ''' loading are harmless.
    ''' </summary>
    Public Sub InterpretGUI()
        ' The 0 becomes the string "0", which stays in the date when Dat4 is outside 1 to 12.
        Dim month As String = 0
        ' Two bytes form a 16-bit number, high byte first: Dat1=3 and Dat2=20 give 3*256+20 = 788.
        Invoice.Text = ((Int(Dat1.Text) * 256) + Int(Dat2.Text)).ToString

        If Int(Dat4.Text) = 1 Then
            month = "January"
        End If
        If Int(Dat4.Text) = 2 Then
            month = "February"
        End If
        If Int(Dat4.Text) = 3 Then
            month = "March"
        End If
        If Int(Dat4.Text) = 4 Then
            month = "April"
        End If
        If Int(Dat4.Text) = 5 Then
            month = "May"
        End If
        If Int(Dat4.Text) = 6 Then
            month = "June"
        End If
        If Int(Dat4.Text) = 7 Then
            month = "July"
        End If
        If Int(Dat4.Text) = 8 Then
            month = "August"
        End If
        If Int(Dat4.Text) = 9 Then
            month = "September"
        End If
        If Int(Dat4.Text) = 10 Then
            month = "October"
        End If
        If Int(Dat4.Text) = 11 Then
            month = "November"
        End If
        If Int(Dat4.Text) = 12 Then
            month = "December"
        End If

        ' The year is the byte appended to "20": Dat3=15 gives "2015".
        ActivationDate.Text = (month + ", " + Dat5.Text + ", " + "20" + Dat3.Text)
        ActivationTime.Text = (Dat6.Text + ":" + Dat7.Text + ":" + Dat8.Text)

        ' The 16-bit value from Dat9/Dat10 is followed by the time bytes as text: 1, 2, then 12,
        ' 5, 30 give "258" + "12530" = "25812530".
        SerialNumber.Text = ((Int(Dat9.Text) * 256) + Int(Dat10.Text)).ToString + Dat6.Text + Dat7.Text + Dat8.Text

        ' Values other than 0 and 1 leave SecurityStatus showing its previous text.
        If Int(Dat11.Text) = 0 Then
            SecurityStatus.Text = "Unsecured"
        End If
        If Int(Dat11.Text) = 1 Then
            SecurityStatus.Text = "Secured with Authentication Key"
        End If

        If frmBASE.FusionClassController = False Then
            FirmwareVersion.Text = (Dat12.Text + "." + Dat13.Text)
        Else
            ' Fusion-class controllers report only the minor parts, so "4." is prefixed: Dat12=2
            ' and Dat13=7 give "4.2.7".
            FirmwareVersion.Text = ("4." + Dat12.Text + "." + Dat13.Text)
        End If

        FirmwareYear.Text = ("20" + Dat14.Text)

        ' Each bank counts as eight relays: Dat19=4 gives "4 Relay Banks (32 Total Relays)".
        MaxBanks.Text = (Dat19.Text + " Relay Banks (" + (Int(Dat19.Text) * 8).ToString + " Total Relays)")

        TextBox1.Text = Dat20.Text
        TextBox2.Text = Dat21.Text

        ' Compared as text, so any other value leaves TextBox3 unchanged.
        If Dat22.Text = "0" Then
            TextBox3.Text = "None"
        End If
        If Dat22.Text = "1" Then
            TextBox3.Text = "ACS712ELCTR-05B   185mv per Amp"
        End If
        If Dat22.Text = "2" Then
            TextBox3.Text = "ACS712ELCTR-20A   100mv per Amp"
        End If
        If Dat22.Text = "3" Then
            TextBox3.Text = "ACS712ELCTR-30A   66mv per Amp"
        End If

        ' The list is cleared on each decode so repeated calls do not append duplicates.
        Commands.Items.Clear()

        ' Each set bit of Dat15 adds guides; 33 (bits 1 and 32) adds both relay entries and the
        ' scratchpad entry.
        Dim Commands_Int As Integer = (Int(Dat15.Text))
        Commands.Items.Add("Getting Started Guide (Required Reading)")
        Commands.Items.Add("Device Communications (Required Reading)")
        If (Commands_Int And 1) = 1 Then
            Commands.Items.Add("ProXR Enhanced Relay Control Command Set")
            Commands.Items.Add("ProXR Enhanced Relay Timer Command Set")
        End If
        If (Commands_Int And 2) = 2 Then
            Commands.Items.Add("AD8 8-Channel Analog to Digital Conversion Command Set")
        End If
        If (Commands_Int And 4) = 4 Then
            Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set")
        End If
        If (Commands_Int And 8) = 8 Then
            Commands.Items.Add("UXP Potentiometer Control Command Set")
        End If
        If (Commands_Int And 16) = 16 Then
            Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set")
        End If
        If (Commands_Int And 32) = 32 Then
            Commands.Items.Add("Scratchpad Memory Command Set")
        End If
        If (Commands_Int And 64) = 64 Then
            Commands.Items.Add("AVA Security Command Set")
        End If
        If (Commands_Int And 128) = 128 Then
            Commands.Items.Add("Current Monitoring Command Set")
        End If

        Commands_Int = (Int(Dat16.Text))
        If (Commands_Int And 1) = 1 Then
            Commands.Items.Add("E3C Device Networking Command Set")
        End If
        If (Commands_Int And 2) = 2 Then
            Commands.Items.Add("PWM Control Command Set")
        End If
        ' Always added last, whatever the feature bits are.
        Commands.Items.Add("Device Configuration Settings EEPROM Memory Map")

        Commands_Int = (Int(Dat18.Text))
        Electrical.Text = ""
        ' Bits 4 and 8 together pick the voltage: both give 240V, 4 alone 120V, 8 alone 24V,
        ' neither 12V.
        If (Commands_Int And 4) = 4 Then
            If (Commands_Int And 8) = 8 Then
                Electrical.Text += "240V "
            Else
                Electrical.Text += "120V "
            End If

        Else
            If (Commands_Int And 8) = 8 Then
                Electrical.Text += "24V "
            Else
                Electrical.Text += "12V "
            End If
        End If

        ' Bit 1 marks AC, and for AC bit 2 picks 50Hz over 60Hz; Dat18=7 (bits 1, 2, 4) gives
        ' "120V AC 50Hz ".
        If (Commands_Int And 1) = 1 Then
            Electrical.Text += "AC "
            If (Commands_Int And 2) = 2 Then
                Electrical.Text += "50Hz "
            Else
                Electrical.Text += "60Hz "
            End If
        Else
            Electrical.Text += "DC "
        End If

        If (Commands_Int And 128) = 128 Then
            TextBox4.Text = "Supported"
        Else
            TextBox4.Text = "Not Supported"
        End If

        ' Only when bit 128 (Fusion Class) is set are the TLEE, AD8 Port 2 and UXP Port 2 boxes
        ' filled; otherwise only bit 0 (Ixbelio) is shown.
        Commands_Int = (Int(Dat17.Text))
        If (Commands_Int And 128) = 128 Then
            TextBox5.Text = "Yes"
            If frmBASE.TLEEExpansionModuleInstalled = True Then
                TextBox6.Text = "Yes"
            Else
                TextBox6.Text = "No"
            End If

            If (Commands_Int And 1) = 1 Then
                If frmBASE.TLEEExpansionModuleInstalled = True Then
                    TextBox11.Text = "Yes"
                Else
                    TextBox11.Text = "Yes when Part Number TLEE Installed"
                End If

            Else
                TextBox11.Text = "No"
            End If

            If (Commands_Int And 2) = 2 Then
                TextBox8.Text = "Yes"
            Else
                TextBox8.Text = "No"
            End If

            If (Commands_Int And 16) = 16 Then
                TextBox9.Text = "Yes"
            Else
                TextBox9.Text = "No"
            End If

        Else
            If (Commands_Int And 1) = 1 Then
                TextBox11.Text = "Yes"
            Else
                TextBox11.Text = "No"
            End If

        End If

        ' These two boxes reuse Dat15 bits 2 and 16, the same bits that add the AD8 and AD1216
        ' guides above.
        Commands_Int = (Int(Dat15.Text))
        If (Commands_Int And 2) = 2 Then
            TextBox7.Text = "Yes"
        Else
            TextBox7.Text = "No"
        End If

        If (Commands_Int And 16) = 16 Then
            TextBox10.Text = "Yes"
        Else
            TextBox10.Text = "No"
        End If
        I2CPorts.Text = Dat23.Text
        If frmBASE.Sonar4 = True Then
            SonarSensors.Text = "4 on UXP Port 1"
        End If
        ' Checked after Sonar4, so when both flags are set the eight-sensor text is what remains.
        If frmBASE.Sonar8 = True Then
            SonarSensors.Text = "8 on UXP Ports 1 and 2"
        End If
    End Sub

    ''' <summary>
    ''' Sends a three-byte request carrying the address and reads one byte back through Confirm. A
    ''' failed read (-1) is reported there and then returned as 0, so a stored 0 can mean either a
    ''' real zero or a failure.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)

        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, Addr})
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function
    ''' <summary>
    ''' Returns the single byte read, or -1 when the device gave no valid reply, after showing an
    ''' error message for that case.
    ''' </summary>
    Public Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        Application.DoEvents()
    End Function

    ''' <summary>
    ''' Opens the guide matching the exact item text. Entries with no branch here, such as Current
    ''' Monitoring or PWM, open nothing.
    ''' </summary>
    Private Sub Commands_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commands.SelectedIndexChanged
        ' Clearing the list during a decode can fire this with no selection, so that case exits at
        ' once.
        If Commands.SelectedItem Is Nothing Then Exit Sub
        If Commands.SelectedItem.ToString = "Getting Started Guide (Required Reading)" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/PROXR_QUICKSTART_GUIDES")
        End If
        If Commands.SelectedItem.ToString = "Device Communications (Required Reading)" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/DeviceCommunications")
        End If
        If Commands.SelectedItem.ToString = "ProXR Enhanced Relay Control Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/ProXREnhanced")
        End If
        If Commands.SelectedItem.ToString = "ProXR Enhanced Relay Timer Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/ProXRTimers")
        End If
        If Commands.SelectedItem.ToString = "AD8 8-Channel Analog to Digital Conversion Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/AD8Commands")
        End If
        If Commands.SelectedItem.ToString = "UXP SCAN Series Contact Closure Input Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/SCANCommands")
        End If
        If Commands.SelectedItem.ToString = "UXP Potentiometer Control Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/POTCommands")
        End If
        If Commands.SelectedItem.ToString = "UXP AD1216 Analog to Digital Conversion Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/AD1216Commands")
        End If
        If Commands.SelectedItem.ToString = "Scratchpad Memory Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/ScratchpadMemory")
        End If
        If Commands.SelectedItem.ToString = "AVA Security Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/AVACommands")
        End If
        If Commands.SelectedItem.ToString = "E3C Device Networking Command Set" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/E3CCommands")
        End If
        If Commands.SelectedItem.ToString = "Device Configuration Settings EEPROM Memory Map" Then
            LinkTo("http://www.relaydocs.example/Relay/Device/EEPROMMemoryMap")
        End If
    End Sub
    ''' <summary>
    ''' Hands the address to the operating system shell. Any exception is caught and dropped, so a
    ''' failure to open a page leaves the dialog running.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkTo("http://assets.relaydocs.example/QSG/EEPROM_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' Combines four bytes with LCA as least significant: LCA=16, LCB=1, LCC=0 and LCD=0 give
    ''' 16+256 = 272.
    ''' </summary>
    Public Sub DisplayLC1(ByVal LCA As Byte, ByVal LCB As Byte, ByVal LCC As Byte, ByVal LCD As Byte)
        Dim Value As ULong = 0
      
        ' The Long literal makes the top-byte product 64-bit, so a top byte of 255 cannot overflow
        ' before conversion to ULong.
        Value = CULng(LCD * 16777216L)
        Value = Value + (LCC * 65536)
        Value = Value + (LCB * 256)
        Value = Value + LCA

        Me.LC1.Text = Value.ToString


    End Sub
End Class
