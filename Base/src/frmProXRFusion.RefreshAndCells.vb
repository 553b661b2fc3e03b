Imports System.Threading
Imports System.Xml 'Download
Imports System.IO
Partial Public Class frmProXRFusion
    Inherits System.Windows.Forms.Form


    Private Sub btnReverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReverse.Click
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
         New Byte() {254, 132, SetBank.Value})
        Dim rb As Array = Confirm2Bytes() 'Every command requires this statement to be added.

        CMD_Data("Reverse All Relays  in Selected Bank", "", False)

        ' Reads the bank again so the button captions show the reversed state.
        RefreshButtons()

    End Sub
    Sub RefreshButtons()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 124, SetBank.Value})
        Dim RelayStat As Integer = Confirm()
        ' Bit 0 goes to Button1 and so on up to bit 7 for Button8. A -1 from Confirm(), which
        ' GetEE treats as a failed read, leaves the buttons as they were.
        If RelayStat = -1 Then Return
        If (RelayStat And 1) = 1 Then
            Button1.Text = "ON"
        Else
            Button1.Text = "OFF"
        End If
        If (RelayStat And 2) = 2 Then
            Button2.Text = "ON"
        Else
            Button2.Text = "OFF"
        End If
        If (RelayStat And 4) = 4 Then
            Button3.Text = "ON"
        Else
            Button3.Text = "OFF"
        End If
        If (RelayStat And 8) = 8 Then
            Button4.Text = "ON"
        Else
            Button4.Text = "OFF"
        End If
        If (RelayStat And 16) = 16 Then
            Button5.Text = "ON"
        Else
            Button5.Text = "OFF"
        End If
        If (RelayStat And 32) = 32 Then
            Button6.Text = "ON"
        Else
            Button6.Text = "OFF"
        End If
        If (RelayStat And 64) = 64 Then
            Button7.Text = "ON"
        Else
            Button7.Text = "OFF"
        End If
        If (RelayStat And 128) = 128 Then
            Button8.Text = "ON"
        Else
            Button8.Text = "OFF"
        End If

    End Sub
    Private Sub frmProXRFusion_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops ticks from writing to the controller and repainting labels while the form closes.
        Timer1.Enabled = False
    End Sub
    Private Sub frmProXRCommandSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        config = NcdBaseConfig.Load()
        If UsingAPI = True Then
            Me.Text = Me.Text + " (API Mode)"
        End If
        SetBank.Maximum = GetAttachedBanks()
        If SetBank.Maximum >= 1 Then SetBank.Value = 1
        RelayArray.Add(Relay1)
        RelayArray.Add(Relay2)
        RelayArray.Add(Relay3)
        RelayArray.Add(Relay4)
        RelayArray.Add(Relay5)
        RelayArray.Add(Relay6)
        RelayArray.Add(Relay7)
        RelayArray.Add(Relay8)
        RelayArray.Add(Relay9)
        RelayArray.Add(Relay10)
        RelayArray.Add(Relay11)
        RelayArray.Add(Relay12)
        RelayArray.Add(Relay13)
        RelayArray.Add(Relay14)
        RelayArray.Add(Relay15)
        RelayArray.Add(Relay16)
        RelayArray.Add(Relay17)
        RelayArray.Add(Relay18)
        RelayArray.Add(Relay19)
        RelayArray.Add(Relay20)
        RelayArray.Add(Relay21)
        RelayArray.Add(Relay22)
        RelayArray.Add(Relay23)
        RelayArray.Add(Relay24)
        RelayArray.Add(Relay25)
        RelayArray.Add(Relay26)
        RelayArray.Add(Relay27)
        RelayArray.Add(Relay28)
        RelayArray.Add(Relay29)
        RelayArray.Add(Relay30)
        RelayArray.Add(Relay31)
        RelayArray.Add(Relay32)
        ' The timer is enabled only after all 32 labels are in RelayArray, because each tick
        ' indexes RelayArray by relay number.
        Timer1.Enabled = True


    End Sub
    Function GetAttachedBanks()
        ' The value at address 10 is taken as the number of attached banks and becomes the upper
        ' limit of SetBank.
        Dim RetVal As Integer = CInt(GetEE(10))
        If RetVal > 0 Then
            Return RetVal
        Else
            MsgBox("Unable to Communicate with Controller.")
            Return 0
        End If
    End Function

    Public Function GetEE(ByVal Addr As Integer)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, Addr})
        Dim Confirm As Object = (Me.Confirm())
        ' -1 is turned into 0, so GetAttachedBanks treats a failed read the same as a controller
        ' that reports no banks.
        If Confirm = -1 Then
            Confirm = 0
        End If
        Return Confirm
    End Function
    Function GetMode()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33})
        Dim Confirm As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            GetMode = 0
        Else
            GetMode = Confirm
        End If
        ' 87 is checked even after a failed read. End stops the whole application at once.
        If Confirm = 87 Then
            MsgBox("This Device is in Security Lockdown Mode.  Power-Cycle the Controller and Re-Run this Application to Continue.")
            End
        End If
        CMD_Data("Test 2-Way Communications", "", False)

    End Function


    Private Sub btnAutomaticRefeshing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutomaticRefeshing.Click

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
            New Byte() {254, 125})
        ' The one-byte reply is read before CMD_Data so that the receive box shows it.
        Dim rb As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)


        CMD_Data("Turn On Automatic Relay Refreshing", "", False)


    End Sub

    Private Sub btnManualRefreshing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManualRefreshing.Click

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
            New Byte() {254, 126})
        Dim rb As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)


        CMD_Data("Turn Off Automatic Relay Refreshing", "", False)


    End Sub
    Private Sub btnManualRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManualRefresh.Click

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
            New Byte() {254, 137})
        Dim rb As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)


        CMD_Data("Manually Refresh All Relays", "", False)

    End Sub

    Private Sub btnReadRefreshing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadRefreshing.Click

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
            New Byte() {254, 136})
        Dim rb As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' Any other reply, including a failed read, leaves Label1 unchanged.
        If rb = 0 Then
            Label1.Text = "Refreshing is OFF"
        End If
        If rb = 1 Then
            Label1.Text = "Refreshing is ON"
        End If
        CMD_Data("Read the Current Automatic Refresh Setting", "", False)

    End Sub

    Private Sub btnRelayFlashers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRelayFlashers.Click
        Dim FRM As New frmProXRRelayFlashers
        ' The dialog is given this form's NCDComponent1, so both forms use the same connection.
        FRM.NCDComponent1 = NCDComponent1
        Timer1.Enabled = False
        FRM.ShowDialog()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Must be called after a command's write and read, because these boxes show whatever the
    ''' library last sent and received.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If


        If OneWay = False Then
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString()

        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()

        CMD_Method.Text = Component
    End Sub


    Public Sub LinkTo(ByVal Address As String)
        Try

            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.relaysupplier.example/QSG/Fusion_ProXR_Advanced_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' The expanded height reaches the bottom of MaskAND_On and the collapsed height the
            ' bottom of GroupBox22, each plus frmBASE.OSOffset.
            Me.Height = MaskAND_On.Top + MaskAND_On.Height + frmBASE.OSOffset
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox22.Top + GroupBox22.Height + frmBASE.OSOffset
        End If

    End Sub

    Private Sub DetailMap_Click(sender As Object, e As EventArgs) Handles DetailMap.Click
        ' The timer keeps ticking during the modal loop of ShowDialog. It is stopped here so that
        ' its traffic does not mix with the dialog's traffic on the same NCDComponent1, and it is
        ' restarted afterwards.
        Timer1.Enabled = False
        Dim FRM As New frmRelayStatusMap
        FRM.NCDComponent1 = NCDComponent1
        FRM.ShowDialog()
        FRM.Dispose()
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'NOTE:  Make sure to change the Timer Control either ENABLED or DISABLED
        'as part of the Input Command (byte 2).  Option 0=Disabled (Default)
        'Option 1=Enabled
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {254, 124, 0, 1})

        ' The request is always sent in API mode, whatever UsingAPI says. The map is repainted
        ' only when exactly 32 bytes come back; a missing or short reply leaves every label as it
        ' was on the previous tick.
        RelayStat = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, True, 32)
        If RelayStat IsNot Nothing Then
            If RelayStat.Length = 32 Then
                ' Relay n uses bank (n - 1) \ 8 + 1 and bit (n - 1) Mod 8, so relay 20 is bank 3,
                ' bit 3.
                EvalFinalState(1, 1, 0)
                EvalFinalState(2, 1, 1)
                EvalFinalState(3, 1, 2)
                EvalFinalState(4, 1, 3)
                EvalFinalState(5, 1, 4)
                EvalFinalState(6, 1, 5)
                EvalFinalState(7, 1, 6)
                EvalFinalState(8, 1, 7)
                EvalFinalState(9, 2, 0)
                EvalFinalState(10, 2, 1)
                EvalFinalState(11, 2, 2)
                EvalFinalState(12, 2, 3)
                EvalFinalState(13, 2, 4)
                EvalFinalState(14, 2, 5)
                EvalFinalState(15, 2, 6)
                EvalFinalState(16, 2, 7)
                EvalFinalState(17, 3, 0)
                EvalFinalState(18, 3, 1)
                EvalFinalState(19, 3, 2)
                EvalFinalState(20, 3, 3)
                EvalFinalState(21, 3, 4)
                EvalFinalState(22, 3, 5)
                EvalFinalState(23, 3, 6)
                EvalFinalState(24, 3, 7)
                EvalFinalState(25, 4, 0)
                EvalFinalState(26, 4, 1)
                EvalFinalState(27, 4, 2)
                EvalFinalState(28, 4, 3)
                EvalFinalState(29, 4, 4)
                EvalFinalState(30, 4, 5)
                EvalFinalState(31, 4, 6)
                EvalFinalState(32, 4, 7)
            End If
        End If



    End Sub

    ''' <summary>
    ''' Colours one label of the relay map from the last 32-byte status read. Bit must be 0 to 7 so
    ''' that Mask gets a single set bit. Relay picks RelayArray(Relay - 1), so it follows the order
    ''' the labels were added at load.
    ''' </summary>
    Public Sub EvalFinalState(ByVal Relay As Byte, ByVal Bank As Byte, ByVal Bit As Byte)
        Dim Mask As Byte
        If Bit = 0 Then Mask = 1
        If Bit = 1 Then Mask = 2
        If Bit = 2 Then Mask = 4
        If Bit = 3 Then Mask = 8
        If Bit = 4 Then Mask = 16
        If Bit = 5 Then Mask = 32
        If Bit = 6 Then Mask = 64
        If Bit = 7 Then Mask = 128

        ' RelayStat holds 32 bytes as seven 4-byte groups, one byte per bank in each group: Bank -
        ' 1, Bank + 3, Bank + 7, Bank + 11, Bank + 15, Bank + 19 and Bank + 23, so Bank must be 1
        ' to 4. Relay 11 is bank 2, bit 2, mask 4, and this test reads byte 13. The Bank + 11
        ' group is checked first and overrides every other group.
        If (RelayStat(Bank + 11) And Mask) = Mask Then
            'Relay is Active
            If (RelayStat(Bank - 1) And Mask) = Mask Then
                'Relay is Actually On
                RelayArray(Relay - 1).forecolor = ProXROn.ForeColor
                RelayArray(Relay - 1).backcolor = ProXROn.BackColor
                RelayArray(Relay - 1).Text = "1"
            Else
                'Relay is being Controlled by ProXR
                RelayArray(Relay - 1).forecolor = ProXRControlled.ForeColor
                RelayArray(Relay - 1).backcolor = ProXRControlled.BackColor
                RelayArray(Relay - 1).Text = "0"
            End If
        Else
            'Relay is Inactive
            If ((RelayStat(Bank + 19) And Mask) = 0) And ((RelayStat(Bank + 23) And Mask) = 0) Then
                'Relay is not in a Mask
                If (RelayStat(Bank + 15) And Mask) = Mask Then
                    'Relay is in Reactor Mode
                    If (RelayStat(Bank + 3) And Mask) = Mask Then
                        'Relay is Enabled as Reactor
                        RelayArray(Relay - 1).forecolor = ReactorOn.ForeColor
                        RelayArray(Relay - 1).backcolor = ReactorOn.BackColor
                        RelayArray(Relay - 1).Text = "1"
                    Else
                        'Relay is Disabled as a Reactor
                        RelayArray(Relay - 1).forecolor = ReactorControlled.ForeColor
                        RelayArray(Relay - 1).backcolor = ReactorControlled.BackColor
                        RelayArray(Relay - 1).Text = "0"
                    End If
                Else
                    'Relay is Not in Reactor Mode
                    If (RelayStat(Bank + 7) And Mask) = Mask Then
                        'Relay is Enabled as Tara Gate / StopClock Controlled Relay
                        RelayArray(Relay - 1).forecolor = IxbelioOn.ForeColor
                        RelayArray(Relay - 1).backcolor = IxbelioOn.BackColor
                        RelayArray(Relay - 1).Text = "1"
                    Else
                        'Relay is NOT Enabled as Tara Gate or StopClock Master Controlled
                        RelayArray(Relay - 1).forecolor = IxbelioControlled.ForeColor
                        RelayArray(Relay - 1).backcolor = IxbelioControlled.BackColor
                        RelayArray(Relay - 1).Text = "0"
                    End If
                End If
            ElseIf ((RelayStat(Bank + 19) And Mask) = Mask) And ((RelayStat(Bank + 23) And Mask) = Mask) Then
                'Relay is Contained in Both Masks
                If ((RelayStat(Bank + 3) And Mask) = Mask) And ((RelayStat(Bank + 7) And Mask) = Mask) Then
                    'Relay is Enabled in Both Masks
                    RelayArray(Relay - 1).forecolor = MaskAND_On.ForeColor
                    RelayArray(Relay - 1).backcolor = MaskAND_On.BackColor
                    RelayArray(Relay - 1).Text = "1"
                Else
                    'Relay is Almost Enabled in Both Masks
                    RelayArray(Relay - 1).forecolor = MaskAND_Off.ForeColor
                    RelayArray(Relay - 1).backcolor = MaskAND_Off.BackColor
                    RelayArray(Relay - 1).Text = "0"
                End If
            Else
                'Relay is Contained in ONE Mask
                If ((RelayStat(Bank + 3) And Mask) = Mask) Or ((RelayStat(Bank + 7) And Mask) = Mask) Then
                    'Relay is Enabled in the Active Mask
                    RelayArray(Relay - 1).forecolor = MaskOR_On.ForeColor
                    RelayArray(Relay - 1).backcolor = MaskOR_On.BackColor
                    RelayArray(Relay - 1).Text = "1"
                Else
                    'Relay is NOT Enabled in the Active Mask
                    RelayArray(Relay - 1).forecolor = MaskOR_Off.ForeColor
                    RelayArray(Relay - 1).backcolor = MaskOR_Off.BackColor
                    RelayArray(Relay - 1).Text = "0"
                End If
            End If
        End If


    End Sub

    Private Sub SetRelays_Scroll(sender As Object, e As ScrollEventArgs) Handles SetRelays.Scroll

    End Sub

    Private Sub MacroMemory_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SelectCell_ValueChanged(sender As Object, e As EventArgs) Handles SelectCell.ValueChanged
        ' Keeps all three button captions in step with the selected cell number.
        ViewCell.Text = "View Relay Pattern Stored in Cell " + SelectCell.Value.ToString
        RecallCell.Text = "Recall Relay Pattern from Cell " + SelectCell.Value.ToString
        StoreCell.Text = "Store Relay Pattern Into Cell " + SelectCell.Value.ToString

    End Sub

    Private Sub ViewCell_Click(sender As Object, e As EventArgs) Handles ViewCell.Click
        ' Returns before anything is sent when the expansion module is absent.
        If frmBASE.TLEEExpansionModuleInstalled = False Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.relaysupplier.example")
            Return
        End If
        ' As with the map dialog, the timer is held off for the modal dialog and for the cell read
        ' below, and is turned back on at the end.
        Timer1.Enabled = False
        Dim FRM As New frmProXRCellView
        FRM.CellToView = SelectCell.Value
        FRM.NCDComponent1 = NCDComponent1
        FRM.ShowDialog()
        ' CType throws OverflowException for a cell value above 255. The same applies in
        ' RecallCell and StoreCell.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 71, CType(SelectCell.Value, Byte)})

        RelayStat = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, True, 32)

        If RelayStat IsNot Nothing Then
            If RelayStat.Length = 32 Then
            End If
        End If
        CMD_Data("View Relay Status in Memory Cell", "", False)
        Timer1.Enabled = True

    End Sub

    Private Sub RecallCell_Click(sender As Object, e As EventArgs) Handles RecallCell.Click
        If frmBASE.TLEEExpansionModuleInstalled = False Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.relaysupplier.example")
            Return
        End If
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 72, CType(SelectCell.Value, Byte)})

        Dim RetVal As Integer = Confirm()
        CMD_Data("Recall Relay Status from Memory Cell", "", False)
    End Sub

    Private Sub StoreCell_Click(sender As Object, e As EventArgs) Handles StoreCell.Click
        If frmBASE.TLEEExpansionModuleInstalled = False Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.relaysupplier.example")
            Return
        End If
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 73, CType(SelectCell.Value, Byte)})

        Dim RetVal As Integer = Confirm()
        CMD_Data("Store Relay Status in Memory Cell", "", False)
    End Sub
    Public Function GetLastUsedFilename() As String
        Return config.ProXRFilePath
    End Function

    Public Sub SetLastUsedFilename(ByVal lastFile As String)
        config.ProXRFilePath = lastFile
        config.Save()
    End Sub
    Sub ReloadLimits()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 99})

    End Sub

    Private Sub Download_Click(sender As Object, e As EventArgs) Handles Download.Click
        If frmBASE.TLEEExpansionModuleInstalled = False Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.relaysupplier.example")
            Return
        End If
        'Download DATA into Local file on Disk
        SaveFileDialog1.FileName = GetLastUsedFilename()
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            ProgressBar2.Value = 0
            ProgressBar2.Visible = True
            ' VB array bounds are inclusive: RetByte has 33 elements, loadByte 33025, PreambleByte
            ' 65 and fullbyte 2113537.
            Dim RetByte(32) As Byte
            Dim loadByte(33024) As Byte
            Dim RetAddress As Integer = 0
            Dim RetCount As Integer = 0

            Dim PreambleByte(64) As Byte
            Dim fullbyte(2113536) As Byte

            For idx3 As Integer = 0 To 33024
                loadByte(idx3) = 0

            Next

            For idx2 As Integer = 0 To 33024
                loadByte(idx2) = 0

            Next

            'We need to pull in the ProXR Preamble option and include it in the Fullbyte Array

            'First, be sure this backup process has the TLEEE Expansion Module Installed
            If frmBASE.TLEEExpansionModuleInstalled = True Then

                For idx As Integer = &HBB8 To &HFB7
                    ' The bar value tops out at Int(1020 / 10.23) = 99. The check keeps it from
                    ' going past ProgressBar2.Maximum if that is set lower.
                    If Int((idx - &HBB8) / 10.23) <= ProgressBar2.Maximum Then ProgressBar2.Value = CInt(Int((idx - &HBB8) / 10.23))
                    RetByte = CType(ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, idx), Byte())
                    ' A block that comes back as Nothing leaves its 16 bytes at zero. A block
                    ' shorter than 16 bytes makes Array.Copy throw, and this happens outside the
                    ' Try below.
                    If RetByte IsNot Nothing Then
                        'LoadByte is the arrary of data directly from the ProXR Firmware, but we trim off the last 15 bytes (16 and up) of data in each
                        'block since they are not used.  This compresses the data down to a working 16K Array in the loadByte.  The Save command comes next to
                        'commit this to the ProXR INI file...
                        Array.Copy(RetByte, 0, loadByte, (idx - &HBB8) * 16, 16)
                    End If

                    RetByte = CType(ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, idx + 1), Byte())
                    If RetByte IsNot Nothing Then
                        ' Offsets are (block - 3000) * 16, so the last copy, at block 4021, ends
                        ' at byte 16352, well inside loadByte.
                        Array.Copy(RetByte, 0, loadByte, ((idx + 1 - &HBB8) * 16), 16)
                    End If

                    ' With the loop's own step of 1, each pass moves on four blocks. Blocks idx
                    ' and idx + 1 are read; idx + 2 and idx + 3 are not. &HBB8 to &HFB7 is 3000 to
                    ' 4023, which gives 256 passes, from 3000 to 4020.
                    idx += 3
                Next

                PreambleByte(2) = 1 ' Adding the Preamble Setting
                ' 66048 is twice 33024, so the first 66048 bytes of fullbyte stay zero.
                Array.Copy(loadByte, 0, fullbyte, 66048, 33024)


            End If
            ' After the PreAmble from the first 64 bytes, the whole file needs to be built starting with the
            ' 16K extended caracter vertical module data not to exceed a total size of 132095 bytes as shown in the 
            ' clsFusion module. Total length includes the Preamble and the supplemental Cell Data for storage of the 
            ' Relay Settings and is as shown as 2,113,537.
            SetLastUsedFilename(SaveFileDialog1.FileName)
            Dim strFilename As String = SaveFileDialog1.FileName

            ' The path is already saved to config at this point, so it is remembered even if the
            ' write below fails.
            Try
                'this is a bit low level but is the .net way to do binary file writes of byte arrays
                'index = file type so create index as a simple signature of the file (can be used later if need be to differentiate versions of the file format)
                'start with 1 (for the first version of this file format).  
                Dim totalSize As Integer
                Dim startLoc As Integer
                Using MyFile As New BinaryWriter(File.Open(strFilename, FileMode.Create))
                    Dim index As Integer = 1
                    ' Length counts the inclusive upper bound, so this stores 65 + 2113537 = 2113602.
                    totalSize = PreambleByte.Length + fullbyte.Length                ' this is used to cache the total size, even though it is not necessary in this version
                    startLoc = 0                                       ' always start at location 0 in the array               
                    ' BinaryWriter writes each Integer as four little-endian bytes, so the file is 4 +
                    ' 4 + 64 + 2113536 = 2113608 bytes long.
                    MyFile.Write(index)
                    MyFile.Write(totalSize)
                    MyFile.Write(PreambleByte, 0, 64)
                    MyFile.Write(fullbyte, 0, 2113536)
                    'now flush out the file and ship it to the file system
                    MyFile.Flush()
                    MyFile.Close()
                End Using

            Catch ex As Exception

                ' The original exception is dropped and only this message reaches the caller; the
                ' click handler does not catch it.
                Throw New Exception("Write ncd file failure")
            End Try
        End If
        ProgressBar2.Visible = False

    End Sub
End Class
