''' <summary>
''' Edits and transfers a table of three 8-bit masks for each of 32 relay banks, kept in the
''' controller's EEPROM at addresses 16–111. Three 32-byte arrays hold the table, and the three rows
''' of eight checkboxes show one bank at a time: the Set methods unpack a byte into checkboxes and
''' the Get methods pack them back. RefreshPage stores the shown bank before showing the one chosen
''' on the scroll bar, so edits survive bank changes. On load all 96 bytes are read through GetEE.
''' OK switches the controller mode, writes every byte through PutEE, exits configuration and shows
''' the reported mode through CheckMode.
''' </summary>
Public Class frmMidnightBuffer
    ''' <summary>
    ''' Connection used for every read and write; it must be set before the form loads, since
    ''' LoadFromChip checks its IsOpen.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' Each array has 32 entries, one per bank, with bank n at index n-1; bit k of an entry is the
    ''' state of checkbox k+1 in the matching row.
    ''' </summary>
    Dim TimeRelayState(31) As Byte
    Dim ProXRRelayStatus(31) As Byte
    Dim TimerProXRControl(31) As Byte
    ''' <summary>
    ''' 1-based bank whose values the checkboxes currently show; RefreshPage saves the checkboxes
    ''' into index previousBankId-1 before switching.
    ''' </summary>
    Dim previousBankId As Integer = 1

    ''' <summary>
    ''' Index 0–7 holds checkbox 1–8 of each row, so UpdateCheckboxName can reach the boxes of one
    ''' column through a control checkbox's Tag minus one.
    ''' </summary>
    Private chkTimeRelayStateCollection As CheckBox()
    Private chkProXRRelayStateCollection As CheckBox()
    Private chkTimerProXRControlCollection As CheckBox()

    ''' <summary>
    ''' Read once when the form is constructed and passed to every NCDLib write and read.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub scrollSetBank_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles scrollSetBank.Scroll
        ' The scroll value is the 1-based bank number; value 0 gets its own title.
        GroupBox12.Text = "Send Commands to Relay Bank " & scrollSetBank.Value.ToString

        If scrollSetBank.Value = 0 Then
            GroupBox12.Text = "Send Commands to Relay Bank 0 (All Relay Banks)"
        End If
        RefreshPage()
    End Sub

    Private Sub frmMidnightBuffer_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then
            Me.Text = Text & " (API Mode)"
        End If
        Me.Refresh()
        ' ReDim (8) makes nine slots, of which only 0–7 are filled. The collections must be filled
        ' before the Set calls below, because SetTimerProXRControl calls UpdateCheckboxName, which
        ' indexes them.
        ReDim chkTimeRelayStateCollection(8)
        ReDim chkProXRRelayStateCollection(8)
        ReDim chkTimerProXRControlCollection(8)

        chkTimeRelayStateCollection(0) = CheckBoxR1
        chkTimeRelayStateCollection(1) = CheckBoxR2
        chkTimeRelayStateCollection(2) = CheckBoxR3
        chkTimeRelayStateCollection(3) = CheckBoxR4
        chkTimeRelayStateCollection(4) = CheckBoxR5
        chkTimeRelayStateCollection(5) = CheckBoxR6
        chkTimeRelayStateCollection(6) = CheckBoxR7
        chkTimeRelayStateCollection(7) = CheckBoxR8

        chkProXRRelayStateCollection(0) = CheckBoxC1
        chkProXRRelayStateCollection(1) = CheckBoxC2
        chkProXRRelayStateCollection(2) = CheckBoxC3
        chkProXRRelayStateCollection(3) = CheckBoxC4
        chkProXRRelayStateCollection(4) = CheckBoxC5
        chkProXRRelayStateCollection(5) = CheckBoxC6
        chkProXRRelayStateCollection(6) = CheckBoxC7
        chkProXRRelayStateCollection(7) = CheckBoxC8

        chkTimerProXRControlCollection(0) = CheckBoxP1
        chkTimerProXRControlCollection(1) = CheckBoxP2
        chkTimerProXRControlCollection(2) = CheckBoxP3
        chkTimerProXRControlCollection(3) = CheckBoxP4
        chkTimerProXRControlCollection(4) = CheckBoxP5
        chkTimerProXRControlCollection(5) = CheckBoxP6
        chkTimerProXRControlCollection(6) = CheckBoxP7
        chkTimerProXRControlCollection(7) = CheckBoxP8

        previousBankId = 1
        SetTimeRelayState(TimeRelayState(previousBankId))
        SetProXRRelayState(ProXRRelayStatus(previousBankId))
        SetTimerProXRControl(TimerProXRControl(previousBankId))

        ' The form and progress bar are made visible and repainted before the chip reads, because
        ' those reads block the UI thread and nothing would appear until they finish.
        Me.Visible = True
        Bar.Visible = True
        CheckMode()
        Me.Refresh()
        LoadFromChip()
        Bar.Visible = False
    End Sub

    Private Sub RefreshPage()
        ' Saves the shown checkboxes under the old bank before previousBankId changes; swapping
        ' these steps would file the edits under the new bank.
        TimeRelayState(previousBankId - 1) = GetTimeRelayState()
        ProXRRelayStatus(previousBankId - 1) = GetProXRRelayState()
        TimerProXRControl(previousBankId - 1) = GetTimerProXRControl()

        previousBankId = scrollSetBank.Value

        SetTimeRelayState(TimeRelayState(previousBankId - 1))
        SetProXRRelayState(ProXRRelayStatus(previousBankId - 1))
        SetTimerProXRControl(TimerProXRControl(previousBankId - 1))
    End Sub

    Private Sub LoadFromChip()
        ' With the port closed the arrays keep their current contents and nothing is read.
        If NCDComponent1.IsOpen = False Then Exit Sub
        ' Each buffer has 17 slots, but only 0–15 are filled and copied.
        Dim Time1(16) As Byte
        Dim Time2(16) As Byte

        Dim ProXR1(16) As Byte
        Dim ProXR2(16) As Byte

        Dim TimerControl1(16) As Byte
        Dim TimerControl2(16) As Byte

        ' A read with no reply (-1) fits no Byte: its message has been shown and the load stops.
        Try
        ' EEPROM layout: addresses 16–47 hold the 32 timer relay bytes, 48–79 the ProXR relay
        ' bytes and 80–111 the timer control bytes, 16 per loop. The bar runs from 0 to 95 across
        ' the six loops.
        For i = 0 To 15
            Bar.Value = i
            Time1(i) = GetEE(i + 16)
        Next
        For i = 0 To 15
            Bar.Value = i + 16
            Time2(i) = GetEE(i + 32)
        Next

        For i = 0 To 15
            Bar.Value = i + 32
            ProXR1(i) = GetEE(i + 48)
        Next
        For i = 0 To 15
            Bar.Value = i + 48
            ProXR2(i) = GetEE(i + 64)
        Next

        For i = 0 To 15
            Bar.Value = i + 64
            TimerControl1(i) = GetEE(i + 80)
        Next
        For i = 0 To 15
            Bar.Value = i + 80
            TimerControl2(i) = GetEE(i + 96)
        Next
        Catch ex As OverflowException
            Exit Sub
        End Try
        Bar.Value = 100

        ' The first 16 bytes of each pair of buffers fill indexes 0–15 and the second 16 fill
        ' 16–31; e.g. EEPROM address 40 is read into Time2(8) and lands in TimeRelayState(24).
        Array.Copy(Time1, TimeRelayState, 16)
        Array.Copy(Time2, 0, TimeRelayState, 16, 16)

        Array.Copy(ProXR1, ProXRRelayStatus, 16)
        Array.Copy(ProXR2, 0, ProXRRelayStatus, 16, 16)

        Array.Copy(TimerControl1, TimerProXRControl, 16)
        Array.Copy(TimerControl2, 0, TimerProXRControl, 16, 16)

        ' After a load the checkboxes show index 0. previousBankId is reset to 1 so the next
        ' RefreshPage stores edits into that same entry.
        previousBankId = 1
        SetTimeRelayState(TimeRelayState(previousBankId - 1))
        SetProXRRelayState(ProXRRelayStatus(previousBankId - 1))
        SetTimerProXRControl(TimerProXRControl(previousBankId - 1))

        DumpData()
    End Sub
    ''' <summary>
    ''' Has no return type, so it returns an Object that can hold -1 when no reply comes. Sends
    ''' command bytes FE 35 and the address, then reads one reply byte, trying at most four times.
    ''' If all four fail it shows a message and returns -1, which a Byte target rejects with an
    ''' OverflowException.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        Dim i As Integer
        Dim Status As Object
        Status = -1
        For i = 1 To 4
            ' Addr goes into a Byte array, so it must lie in 0–255; the addresses used here are
            ' 16–111.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, Addr})

            Status = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If Status <> -1 Then
                Exit For
            End If
        Next

        If Status = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

        Return Status

    End Function

    ''' <summary>
    ''' Builds three strings of the tables, each byte as three hex digits and a space; e.g. 255
    ''' becomes "0FF ".
    ''' </summary>
    Private Sub DumpData()
        Dim Timing As String = ""
        Dim Con As String = ""
        Dim Mode As String = ""

        For i = 0 To 31
            Timing = Timing & String.Format("{0:X3} ", TimeRelayState(i))
            Con = Con & String.Format("{0:X3} ", ProXRRelayStatus(i))
            Mode = Mode & String.Format("{0:X3} ", TimerProXRControl(i))
        Next
    End Sub

    Private Sub SaveToChip()
        ' Takes the shown checkboxes into the bank selected on the scroll bar, so the last edits
        ' are written even when no bank change has happened since.
        TimeRelayState(scrollSetBank.Value - 1) = GetTimeRelayState()
        ProXRRelayStatus(scrollSetBank.Value - 1) = GetProXRRelayState()
        TimerProXRControl(scrollSetBank.Value - 1) = GetTimerProXRControl()

        DumpData()

        If NCDComponent1.IsOpen = False Then Exit Sub
        ' One 16-byte buffer is reused for all six blocks, in the same address layout that
        ' LoadFromChip reads.
        Dim Dat(15) As Byte
        Array.Copy(TimeRelayState, 0, Dat, 0, 16)

        For i = 0 To 15
            ' A failed write shows a message in PutEE, but the loop goes on to the next address.
            PutEE(i + 16, Dat(i))
            Bar.Value = i
        Next
        Array.Copy(TimeRelayState, 16, Dat, 0, 16)

        For i = 0 To 15
            PutEE(i + 32, Dat(i))
            Bar.Value = i + 16
        Next

        Array.Copy(ProXRRelayStatus, 0, Dat, 0, 16)

        For i = 0 To 15
            PutEE(i + 48, Dat(i))
            Bar.Value = i + 32
        Next
        Array.Copy(ProXRRelayStatus, 16, Dat, 0, 16)

        For i = 0 To 15
            PutEE(i + 64, Dat(i))
            Bar.Value = i + 48
        Next


        Array.Copy(TimerProXRControl, 0, Dat, 0, 16)

        For i = 0 To 15
            PutEE(i + 80, Dat(i))
            Bar.Value = i + 64
        Next
        Array.Copy(TimerProXRControl, 16, Dat, 0, 16)

        For i = 0 To 15
            PutEE(i + 96, Dat(i))
            Bar.Value = i + 80
        Next

        ' Short pause after the last write before the exit command is sent.
        System.Threading.Thread.Sleep(30)
        'exit config
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, 99})
        Bar.Value = 100
    End Sub

    Private Sub SetTimeRelayState(ByVal status As Byte)
        ' Bit 0 drives checkbox 1 up to bit 7 for checkbox 8; e.g. &H05 checks R1 and R3 and
        ' clears the rest.
        CheckBoxR1.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 0)
        CheckBoxR2.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 1)
        CheckBoxR3.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 2)
        CheckBoxR4.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 3)
        CheckBoxR5.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 4)
        CheckBoxR6.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 5)
        CheckBoxR7.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 6)
        CheckBoxR8.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 7)
    End Sub

    Private Sub SetProXRRelayState(ByVal status As Byte)
        CheckBoxC1.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 0)
        CheckBoxC2.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 1)
        CheckBoxC3.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 2)
        CheckBoxC4.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 3)
        CheckBoxC5.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 4)
        CheckBoxC6.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 5)
        CheckBoxC7.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 6)
        CheckBoxC8.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 7)
    End Sub

    Private Sub SetTimerProXRControl(ByVal status As Byte)
        CheckBoxP1.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 0)
        CheckBoxP2.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 1)
        CheckBoxP3.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 2)
        CheckBoxP4.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 3)
        CheckBoxP5.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 4)
        CheckBoxP6.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 5)
        CheckBoxP7.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 6)
        CheckBoxP8.Checked = ConfigurationUtility.NCDLib.Math.GetBit(status, 7)

        UpdateCheckboxName(CheckBoxP1)
        UpdateCheckboxName(CheckBoxP2)
        UpdateCheckboxName(CheckBoxP3)
        UpdateCheckboxName(CheckBoxP4)
        UpdateCheckboxName(CheckBoxP5)
        UpdateCheckboxName(CheckBoxP6)
        UpdateCheckboxName(CheckBoxP7)
        UpdateCheckboxName(CheckBoxP8)
    End Sub


    ''' <summary>
    ''' Turns the Boolean into the 0 or 1 that NCDLib's SetBit takes, and returns the updated byte.
    ''' </summary>
    Private Function SetBitValue(ByVal status As Byte, ByVal pos As Byte, ByVal isOn As Boolean) As Byte
        Dim b As Byte = 0
        If isOn = True Then b = 1
        Return ConfigurationUtility.NCDLib.Math.SetBit(status, pos, b)
    End Function

    Private Function GetTimeRelayState() As Byte
        ' Starts from 0 and sets one bit per checkbox; e.g. R1 and R8 checked give &H81 (129).
        Dim status As Byte = 0
        status = SetBitValue(status, 0, CheckBoxR1.Checked)
        status = SetBitValue(status, 1, CheckBoxR2.Checked)
        status = SetBitValue(status, 2, CheckBoxR3.Checked)
        status = SetBitValue(status, 3, CheckBoxR4.Checked)
        status = SetBitValue(status, 4, CheckBoxR5.Checked)
        status = SetBitValue(status, 5, CheckBoxR6.Checked)
        status = SetBitValue(status, 6, CheckBoxR7.Checked)
        status = SetBitValue(status, 7, CheckBoxR8.Checked)

        Return status
    End Function

    Private Function GetProXRRelayState() As Byte
        Dim status As Byte = 0
        status = SetBitValue(status, 0, CheckBoxC1.Checked)
        status = SetBitValue(status, 1, CheckBoxC2.Checked)
        status = SetBitValue(status, 2, CheckBoxC3.Checked)
        status = SetBitValue(status, 3, CheckBoxC4.Checked)
        status = SetBitValue(status, 4, CheckBoxC5.Checked)
        status = SetBitValue(status, 5, CheckBoxC6.Checked)
        status = SetBitValue(status, 6, CheckBoxC7.Checked)
        status = SetBitValue(status, 7, CheckBoxC8.Checked)

        Return status
    End Function

    Private Function GetTimerProXRControl() As Byte
        Dim status As Byte = 0
        status = SetBitValue(status, 0, CheckBoxP1.Checked)
        status = SetBitValue(status, 1, CheckBoxP2.Checked)
        status = SetBitValue(status, 2, CheckBoxP3.Checked)
        status = SetBitValue(status, 3, CheckBoxP4.Checked)
        status = SetBitValue(status, 4, CheckBoxP5.Checked)
        status = SetBitValue(status, 5, CheckBoxP6.Checked)
        status = SetBitValue(status, 6, CheckBoxP7.Checked)
        status = SetBitValue(status, 7, CheckBoxP8.Checked)

        Return status
    End Function


    Private Sub btnApplyToAllBanks_Click(sender As Object, e As System.EventArgs) Handles btnApplyToAllBanks.Click
        ' Copies the shown checkboxes into all 32 banks at once, the shown bank included.
        For i = 0 To 31
            TimeRelayState(i) = GetTimeRelayState()
            ProXRRelayStatus(i) = GetProXRRelayState()
            TimerProXRControl(i) = GetTimerProXRControl()
        Next
    End Sub

    Private Sub btnCheckAllMidnightStatus_Click(sender As Object, e As System.EventArgs) Handles btnCheckAllMidnightStatus.Click
        ' Changes only the checkboxes; the arrays take the new values at the next bank change,
        ' save or apply to all.
        SetTimeRelayState(&HFF)
    End Sub

    Private Sub btnClearAllMidnightStatus_Click(sender As Object, e As System.EventArgs) Handles btnClearAllMidnightStatus.Click
        SetTimeRelayState(&H0)
    End Sub

    Private Sub btnCheckAllControlStatus_Click(sender As Object, e As System.EventArgs) Handles btnCheckAllControlStatus.Click
        SetProXRRelayState(&HFF)
    End Sub

    Private Sub btnClearAllControlStatus_Click(sender As Object, e As System.EventArgs) Handles btnClearAllControlStatus.Click
        SetProXRRelayState(&H0)
    End Sub

    Private Sub btnCheckAllProXRCommandStatus_Click(sender As Object, e As System.EventArgs) Handles btnCheckAllProXRCommandStatus.Click
        SetTimerProXRControl(&HFF)
    End Sub

    Private Sub btnClearAllProXRCommandStatus_Click(sender As Object, e As System.EventArgs) Handles btnClearAllProXRCommandStatus.Click
        SetTimerProXRControl(&H0)
    End Sub

    Private Sub frmMidnightBuffer_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub UpdateCheckboxName(ByVal chk As CheckBox)
        ' Tag must hold the column number 1–8, which picks the matching boxes in the other two
        ' rows.
        Dim id As Integer = CInt(chk.Tag)

        ' When a column is checked it reads COMPUTER: that column's timer box is disabled and its
        ' ProXR box enabled. When unchecked it reads DEVICE, and the reverse holds. Only the
        ' enabled state changes, never the checked state.
        If chk.Checked Then
            chk.Text = "COMPUTER"
            chkTimeRelayStateCollection(id - 1).Enabled = False
            chkProXRRelayStateCollection(id - 1).Enabled = True
        Else
            chk.Text = "DEVICE"
            chkTimeRelayStateCollection(id - 1).Enabled = True
            chkProXRRelayStateCollection(id - 1).Enabled = False
        End If
    End Sub

    Private Sub CheckBoxP1_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxP1.CheckedChanged, CheckBoxP2.CheckedChanged, CheckBoxP3.CheckedChanged, CheckBoxP4.CheckedChanged, CheckBoxP5.CheckedChanged, CheckBoxP6.CheckedChanged, CheckBoxP7.CheckedChanged, CheckBoxP8.CheckedChanged
        ' One handler serves all eight control checkboxes; sender tells which one changed.
        Dim chk As CheckBox = CType(sender, CheckBox)

        UpdateCheckboxName(chk)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As System.EventArgs) Handles btnOK.Click
        ' Sends FE 21 8C 56 78 and reads its reply through Confirm before CheckMode shows the mode
        ' the controller now reports.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H56, &H78})
        Dim Status As Integer = Confirm()
        CheckMode()

        Me.Refresh()
        Bar.Visible = True

        SaveToChip()

        Bar.Visible = False
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, 99})  'X = 99 , exit config mode

        ' After saving, FE 21 8C 56 00 is sent and the mode is read again, so the button shows the
        ' controller's final state before the dialog closes with OK.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H56, &H0})
        Status = Confirm()
        CheckMode()
        Me.Refresh()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    ''' <summary>
    ''' Reads one reply byte and returns it untyped, so -1 for no reply passes through unchanged.
    ''' </summary>
    Function Confirm()
        Dim Status
        Status = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        Return Status
    End Function
    Sub CheckMode()
        ' Sends FE 21 and reads one byte: 85 shows the locked run mode and 86 the configuration
        ' mode. Any other reply except -1 leaves the button as it was.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})          'read mode

        Dim Status As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If Status = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        ElseIf Status = 85 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked"
        ElseIf Status = 86 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub
    ''' <summary>
    ''' Same retry scheme as GetEE, up to four tries, with command FE 36, the address and the data
    ''' byte. Dat comes from the Byte tables, so it fits the Byte array.
    ''' </summary>
    Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        Dim i As Integer
        Dim Status As Object
        Status = -1
        For i = 1 To 4
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H36, Addr, Dat})
            Status = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If Status <> -1 Then
                Exit For
            End If
        Next

        If Status = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

        Return Status

    End Function
End Class
