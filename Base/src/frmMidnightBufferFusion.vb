' Edits three 32-byte tables kept in a controller's memory, plus a holiday flag, through
' NCDComponent1 and NCDLib. Each table has one byte per relay bank, and each bit of a byte is one
' checkbox. On load the form reads the flag at address 142 and the tables at addresses 16 to 111.
' The scrollbar moves the checkboxes between banks, and btnOK writes every table back. The
' checkboxes show only one bank at a time, so that bank's byte must be packed back into its table
' before a switch or a save.
Imports NCD
Imports ConfigurationUtility

Imports System.IO.BufferedStream
Imports System.Threading

Public Class frmMidnightBufferFusion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each of the three tables holds bank elements 0 to 31. The controller addresses are 16 to 47
    ''' for TimeRelayState, 48 to 79 for ProXRRelayStatus and 80 to 111 for TimerProXRControl.
    ''' </summary>
    Dim TimeRelayState(0 To 31) As Byte
    Dim ProXRRelayStatus(0 To 31) As Byte
    Dim TimerProXRControl(0 To 31) As Byte

    ''' <summary>
    ''' This is the 1-based bank number whose bytes the checkboxes show, so RefreshPage and
    ''' LoadFromChip index with previousBankId - 1. For example, bank 3 is element 2.
    ''' </summary>
    Dim previousBankId As Integer = 1

    ''' <summary>
    ''' These are filled in Load at indexes 0 to 7 and indexed by a P checkbox's Tag minus 1, so
    ''' that UpdateCheckboxName can reach the R and C boxes paired with each P box. Index 8 is never
    ''' assigned.
    ''' </summary>
    Private chkTimeRelayStateCollection() As CheckBox
    Private chkProXRRelayStateCollection() As CheckBox
    Private chkTimerProXRControlCollection() As CheckBox

    ''' <summary>
    ''' This must be assigned before the form loads, because every device call goes through it.
    ''' UsingAPI is copied from frmBASE.APISupport when the form is built and passed to every NCDLib
    ''' call.
    ''' </summary>
    Public NCDComponent1 As NCDComponent
    Public UsingAPI As Boolean = frmBASE.APISupport


    Private Sub scrollSetBank_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollSetBank.Scroll
        GroupBox12.Text = "Send Commands to Relay Bank " & scrollSetBank.Value.ToString
        ' Bank 0 only gets a different caption. RefreshPage still indexes with the bank number
        ' minus 1.
        If scrollSetBank.Value = 0 Then
            GroupBox12.Text = "Send Commands to Relay Bank 0 (All Relay Banks)"
        End If
        RefreshPage()
    End Sub

    ''' <summary>
    ''' The checkbox collections must be filled before the first Set call. Changing a P box's
    ''' Checked raises CheckedChanged, which reaches UpdateCheckboxName, and that method indexes the
    ''' collections.
    ''' </summary>
    Private Sub frmMidnightBuffer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If (UsingAPI = True) Then
            Me.Text = Me.Text + " (API Mode)"
        End If

        Dim h As Integer

        ' Any value of 0 or less leaves Holiday unchecked, and that includes -1 from a read that
        ' got no reply.
        h = GetEE(142)
        If h <= 0 Then
            Holiday.Checked = False
        Else
            Holiday.Checked = True
        End If
        Me.Refresh()

        'initialize an array
        ReDim chkTimeRelayStateCollection(0 To 8)
        ReDim chkProXRRelayStateCollection(0 To 8)
        ReDim chkTimerProXRControlCollection(0 To 8)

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

        ' The tables are still all zero here, so every checkbox starts unchecked, with each R box
        ' enabled and each C box disabled.
        previousBankId = 1
        SetTimeRelayState(TimeRelayState(previousBankId))
        SetProXRRelayState(ProXRRelayStatus(previousBankId))
        SetTimerProXRControl(TimerProXRControl(previousBankId))

        ' The form and the bar are shown before the 96 device reads so that progress is visible
        ' while they run.
        Me.Visible = True

        Bar.Visible = True

        CheckMode()

        Me.Refresh()

        LoadFromChip()

        Bar.Visible = False

    End Sub

    ''' <summary>
    ''' The checked boxes are packed into the old bank's element before previousBankId is
    ''' overwritten. Going from bank 2 to bank 5 stores element 1 and then shows element 4.
    ''' Reversing these steps would lose the edits.
    ''' </summary>
    Private Sub RefreshPage()

        TimeRelayState(previousBankId - 1) = GetTimeRelayState()
        ProXRRelayStatus(previousBankId - 1) = GetProXRRelayState()
        TimerProXRControl(previousBankId - 1) = GetTimerProXRControl()

        previousBankId = scrollSetBank.Value

        SetTimeRelayState(TimeRelayState(previousBankId - 1))
        SetProXRRelayState(ProXRRelayStatus(previousBankId - 1))
        SetTimerProXRControl(TimerProXRControl(previousBankId - 1))

    End Sub

    ''' <summary>
    ''' If the port is closed, this returns and the tables stay as they were. Reads go into local
    ''' buffers and are copied only after all 96 succeed, so one failed read leaves every table
    ''' unchanged. The bar climbs from 0 to 95 over the six runs and is then set to 100.
    ''' </summary>
    Private Sub LoadFromChip()

        If NCDComponent1.IsOpen = False Then
            Return
        End If

        Dim TimeRelayState1(0 To 16) As Byte
        Dim TimeRelayState2(0 To 16) As Byte

        Dim ProXRStatus1(0 To 16) As Byte
        Dim ProXRStatus2(0 To 16) As Byte

        Dim TimerProXRControl1(0 To 16) As Byte
        Dim TimerProXRControl2(0 To 16) As Byte

        ' A read with no reply (-1) fits no Byte: its message has been shown and the load stops.
        Try
        ' Each run reads 16 consecutive addresses. Here address i + 16 becomes element i, which is
        ' bank i + 1.
        For i = 0 To 15
            Bar.Value = i + 0
            TimeRelayState1(i) = GetEE(i + 16)
        Next

        For i = 0 To 15
            Bar.Value = i + 16
            TimeRelayState2(i) = GetEE(i + 32)
        Next

        For i = 0 To 15
            Bar.Value = i + 32
            ProXRStatus1(i) = GetEE(i + 48)
        Next

        For i = 0 To 15
            Bar.Value = i + 48
            ProXRStatus2(i) = GetEE(i + 64)
        Next

        For i = 0 To 15
            Bar.Value = i + 64
            TimerProXRControl1(i) = GetEE(i + 80)
        Next

        For i = 0 To 15
            Bar.Value = i + 80
            TimerProXRControl2(i) = GetEE(i + 96)
        Next

        Catch ex As OverflowException
            Exit Sub
        End Try
        Bar.Value = 100

        ' The first buffer fills elements 0 to 15 and the second fills 16 to 31. For example,
        ' address 40 is 32 + 8, so it becomes TimeRelayState element 24, which is bank 25. Only 16
        ' of each buffer's 17 bytes are copied.
        Array.Copy(TimeRelayState1, TimeRelayState, 16)
        Array.Copy(TimeRelayState2, 0, TimeRelayState, 16, 16)

        Array.Copy(ProXRStatus1, ProXRRelayStatus, 16)
        Array.Copy(ProXRStatus2, 0, ProXRRelayStatus, 16, 16)

        Array.Copy(TimerProXRControl1, TimerProXRControl, 16)
        Array.Copy(TimerProXRControl2, 0, TimerProXRControl, 16, 16)

        ' After a load the checkboxes show bank 1, which is element 0.
        previousBankId = 1

        SetTimeRelayState(TimeRelayState(previousBankId - 1))
        SetProXRRelayState(ProXRRelayStatus(previousBankId - 1))
        SetTimerProXRControl(TimerProXRControl(previousBankId - 1))

        DumpData()
    End Sub

    ''' <summary>
    ''' This sends the read command with Addr and reads one reply, trying up to four times until the
    ''' reply is not -1. After four failures it shows a message and returns -1 as an Object.
    ''' LoadFromChip then fails when it stores that value in a Byte.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        Dim b As Object = -1
        For i = 1 To 4

            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H35, Addr)
            b = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)


            If b <> -1 Then
                Exit For
            End If
        Next
        If b = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        Return b
    End Function

    ''' <summary>
    ''' Each byte is formatted as three hex digits and a space, so 255 becomes "0FF ". The strings
    ''' are local to the method.
    ''' </summary>
    Private Sub DumpData()
        Dim s1, s2, s3 As String
        s1 = ""
        s2 = ""
        s3 = ""
        For i = 0 To 31
            s1 = s1 & String.Format("{0:X3} ", TimeRelayState(i))
            s2 = s2 & String.Format("{0:X3} ", ProXRRelayStatus(i))
            s3 = s3 & String.Format("{0:X3} ", TimerProXRControl(i))
        Next
    End Sub

    ''' <summary>
    ''' The visible checkboxes are packed into bank scrollSetBank.Value - 1 first, so edits to the
    ''' shown bank are included. This packing happens even when the port is closed.
    ''' </summary>
    Private Sub SaveToChip()

        TimeRelayState(scrollSetBank.Value - 1) = GetTimeRelayState()
        ProXRRelayStatus(scrollSetBank.Value - 1) = GetProXRRelayState()
        TimerProXRControl(scrollSetBank.Value - 1) = GetTimerProXRControl()
        DumpData()

        If NCDComponent1.IsOpen = False Then
            Return
        End If

        Dim tmp(0 To 15) As Byte

        ' tmp is reused for each 16-byte run. The six runs write back to the same addresses
        ' LoadFromChip reads, in the same order. A failed PutEE shows its message, but the loop
        ' goes on.
        Array.Copy(TimeRelayState, 0, tmp, 0, 16)
        For i = 0 To 15
            PutEE(i + 16, tmp(i))
            Bar.Value = i
        Next

        Array.Copy(TimeRelayState, 16, tmp, 0, 16)
        For i = 0 To 15
            PutEE(i + 32, tmp(i))
            Bar.Value = i + 16
        Next

        Array.Copy(ProXRRelayStatus, 0, tmp, 0, 16)
        For i = 0 To 15
            PutEE(i + 48, tmp(i))
            Bar.Value = i + 32
        Next

        Array.Copy(ProXRRelayStatus, 16, tmp, 0, 16)
        For i = 0 To 15
            PutEE(i + 64, tmp(i))
            Bar.Value = i + 48
        Next

        Array.Copy(TimerProXRControl, 0, tmp, 0, 16)
        For i = 0 To 15
            PutEE(i + 80, tmp(i))
            Bar.Value = i + 64
        Next

        Array.Copy(TimerProXRControl, 16, tmp, 0, 16)
        For i = 0 To 15
            PutEE(i + 96, tmp(i))
            Bar.Value = i + 80
        Next

        Thread.Sleep(30)
        ' btnOK sends these same four bytes again as soon as this method returns.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H63)

        Bar.Value = 100

    End Sub

    ''' <summary>
    ''' Bit 0 maps to box 1 and bit 7 maps to box 8. For example, &amp;H05 checks boxes R1 and R3
    ''' and clears the rest.
    ''' </summary>
    Private Sub SetTimeRelayState(ByVal status As Byte)
        CheckBoxR1.Checked = NCDLib.Math.GetBit(status, 0)
        CheckBoxR2.Checked = NCDLib.Math.GetBit(status, 1)
        CheckBoxR3.Checked = NCDLib.Math.GetBit(status, 2)
        CheckBoxR4.Checked = NCDLib.Math.GetBit(status, 3)
        CheckBoxR5.Checked = NCDLib.Math.GetBit(status, 4)
        CheckBoxR6.Checked = NCDLib.Math.GetBit(status, 5)
        CheckBoxR7.Checked = NCDLib.Math.GetBit(status, 6)
        CheckBoxR8.Checked = NCDLib.Math.GetBit(status, 7)
    End Sub

    Private Sub SetProXRRelayState(ByVal status As Byte)
        CheckBoxC1.Checked = NCDLib.Math.GetBit(status, 0)
        CheckBoxC2.Checked = NCDLib.Math.GetBit(status, 1)
        CheckBoxC3.Checked = NCDLib.Math.GetBit(status, 2)
        CheckBoxC4.Checked = NCDLib.Math.GetBit(status, 3)
        CheckBoxC5.Checked = NCDLib.Math.GetBit(status, 4)
        CheckBoxC6.Checked = NCDLib.Math.GetBit(status, 5)
        CheckBoxC7.Checked = NCDLib.Math.GetBit(status, 6)
        CheckBoxC8.Checked = NCDLib.Math.GetBit(status, 7)
    End Sub

    ''' <summary>
    ''' The explicit UpdateCheckboxName calls are needed because setting Checked to the value it
    ''' already has raises no CheckedChanged event. Without them, captions and enabled states could
    ''' go stale.
    ''' </summary>
    Private Sub SetTimerProXRControl(ByVal status As Byte)

        CheckBoxP1.Checked = NCDLib.Math.GetBit(status, 0)
        CheckBoxP2.Checked = NCDLib.Math.GetBit(status, 1)
        CheckBoxP3.Checked = NCDLib.Math.GetBit(status, 2)
        CheckBoxP4.Checked = NCDLib.Math.GetBit(status, 3)
        CheckBoxP5.Checked = NCDLib.Math.GetBit(status, 4)
        CheckBoxP6.Checked = NCDLib.Math.GetBit(status, 5)
        CheckBoxP7.Checked = NCDLib.Math.GetBit(status, 6)
        CheckBoxP8.Checked = NCDLib.Math.GetBit(status, 7)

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
    ''' This turns the Boolean into 0 or 1 for NCDLib.Math.SetBit and returns the changed copy of
    ''' status.
    ''' </summary>
    Private Function SetBitValue(ByVal status As Byte, ByVal pos As Byte, ByVal isOn As Boolean) As Byte
        Dim result As Byte = 0
        If isOn Then
            result = 1
        End If
        Return NCDLib.Math.SetBit(status, pos, result)
    End Function

    ''' <summary>
    ''' This is the reverse of SetTimeRelayState. It starts from 0, so unchecked boxes leave their
    ''' bits clear. With R1 and R3 checked it returns &amp;H05.
    ''' </summary>
    Private Function GetTimeRelayState() As Byte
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

    ''' <summary>
    ''' This copies the shown bank's three bytes into all 32 elements of each table. Nothing reaches
    ''' the device until btnOK runs SaveToChip.
    ''' </summary>
    Private Sub btnApplyToAllBanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplyToAllBanks.Click
        For i As Integer = 0 To 31
            TimeRelayState(i) = GetTimeRelayState()
            ProXRRelayStatus(i) = GetProXRRelayState()
            TimerProXRControl(i) = GetTimerProXRControl()
        Next
    End Sub

    ''' <summary>
    ''' These buttons change only the checkboxes. The table byte follows when the bank changes or
    ''' when SaveToChip packs it.
    ''' </summary>
    Private Sub btnCheckAllMidnightStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAllMidnightStatus.Click
        SetTimeRelayState(&HFF)
    End Sub

    Private Sub btnClearAllMidnightStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllMidnightStatus.Click
        SetTimeRelayState(0)

    End Sub

    Private Sub btnCheckAllControlStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAllControlStatus.Click
        SetProXRRelayState(&HFF)
    End Sub

    Private Sub btnClearAllControlStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllControlStatus.Click
        SetProXRRelayState(0)
    End Sub
    ''' <summary>
    ''' These also reach UpdateCheckboxName, so every R and C box's enabled state flips together
    ''' with the P boxes.
    ''' </summary>
    Private Sub btnCheckAllProXRCommandStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAllProXRCommandStatus.Click
        SetTimerProXRControl(&HFF)
    End Sub

    Private Sub btnClearAllProXRCommandStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllProXRCommandStatus.Click
        SetTimerProXRControl(0)
    End Sub

    Private Sub frmMidnightBuffer_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    ''' <summary>
    ''' The Tag must convert to 1 through 8 and match the P box's number. A checked P box disables
    ''' its R box and enables its C box, and an unchecked one does the opposite.
    ''' </summary>
    Private Sub UpdateCheckboxName(ByVal chk As CheckBox)
        Dim tag As Integer
        tag = chk.Tag
        If (chk.Checked = True) Then
            chk.Text = "ProXR has Control"
            chkTimeRelayStateCollection(tag - 1).Enabled = False
            chkProXRRelayStateCollection(tag - 1).Enabled = True
        Else
            chk.Text = "Ixbelio has Control"
            chkTimeRelayStateCollection(tag - 1).Enabled = True
            chkProXRRelayStateCollection(tag - 1).Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This handler is shared by all eight P boxes. It also runs when the Set methods change
    ''' Checked from code.
    ''' </summary>
    Private Sub CheckBoxP1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxP1.CheckedChanged, CheckBoxP2.CheckedChanged, CheckBoxP3.CheckedChanged, CheckBoxP4.CheckedChanged, CheckBoxP5.CheckedChanged, CheckBoxP6.CheckedChanged, CheckBoxP7.CheckedChanged, CheckBoxP8.CheckedChanged
        Dim chk As CheckBox
        chk = sender
        UpdateCheckboxName(chk)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim b As Integer

        ' The same command is sent with &H78 as its last byte before the writes and with 0 after
        ' them. Each time its reply is read by Confirm and left unused, and CheckMode then shows
        ' the mode the controller reports.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H56, &H78)
        b = Confirm()
        CheckMode()
        Me.Refresh()

        Bar.Visible = True
        SaveToChip()
        Bar.Visible = False

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H63)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H56, 0)
        b = Confirm()
        CheckMode()
        Me.Refresh()

        ' Setting DialogResult closes the form when it was shown modally, and the caller sees OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' This reads one reply byte. The methods that call it treat -1 as no reply.
    ''' </summary>
    Function Confirm()
        Return NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    ''' <summary>
    ''' A reply of 85 or 86 sets btnChangeMode's color and caption. Any other reply except -1 leaves
    ''' the button as it was.
    ''' </summary>
    Sub CheckMode()
        Dim r As Integer

        'test comm
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21)
        r = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If r = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If r = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked"
            End If
            If r = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If

    End Sub

    ''' <summary>
    ''' This works like GetEE, but the write command carries a zero byte before Addr and the data
    ''' byte after it. It tries up to four times, and after four failures it shows a message and
    ''' returns -1.
    ''' </summary>
    Public Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        Dim b As Object = -1
        For i = 1 To 4
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H38, &H0, Addr, Dat)
            b = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

            If b <> -1 Then
                Exit For
            End If
        Next
        If b = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        Return b
    End Function
    ''' <summary>
    ''' This runs on Click, after Checked has already toggled. It sends the same mode command btnOK
    ''' sends before writing, then stores 1 or 0 at address 142, which Load reads back. Unlike
    ''' btnOK, it sends no command afterwards.
    ''' </summary>
    Private Sub Holiday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Holiday.Click
        Dim b As Integer

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H56, &H78)
        b = Confirm()
        CheckMode()
        Me.Refresh()

        If Holiday.Checked = True Then
            PutEE(142, 1)
        Else
            PutEE(142, 0)
        End If

    End Sub
End Class
