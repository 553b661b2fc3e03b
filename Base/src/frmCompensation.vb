' Edits a controller's time-compensation settings: a seven-bit weekday mask at device address 112
' and a signed seconds offset at address 113. GetEE reads these addresses and PutEE writes them.
' On load both values fill the checkboxes and the scroll bar, and the scroll handler keeps the
' label in step. btnOK encodes them back, wrapping the writes in command sequences and refreshing
' the mode button through CheckMode. Every exchange goes through NCDLib with NCDComponent1, which
' the caller must set before the form loads, and UsingAPI choosing the transport.
Imports ConfigurationUtility

Public Class frmCompensation

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Scroll bar midpoint that represents zero; with Maximum set to 30 the bar spans offsets from
    ''' -15 to +15.
    ''' </summary>
    Const range As Int32 = 15

    ''' <summary>
    ''' Captured from frmBASE.APISupport when the form is constructed, and passed to every NCDLib
    ''' call.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub HScrollBarTimeCompensation_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarTimeCompensation.Scroll

        ' Converts bar position to signed seconds, e.g. value 20 gives +5 and value 10 gives -5;
        ' the plus sign is added by hand because negative numbers format their own minus.
        Dim tmpInt As Int32 = (HScrollBarTimeCompensation.Value - range)

        If tmpInt > 0 Then
            lbTimeCompensation.Text = String.Format(" +{0} Sec", (tmpInt))
        ElseIf tmpInt = 0 Then
            lbTimeCompensation.Text = String.Format("  {0} Sec", (tmpInt))
        Else
            lbTimeCompensation.Text = String.Format(" {0} Sec", (tmpInt))
        End If

    End Sub

    Private Sub frmCompensation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load form for compensation.  Set UI.
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"

        ' With a closed connection no device reads happen and the controls keep their designer
        ' defaults.
        If NCDComponent1.IsOpen = False Then Exit Sub

        CheckMode()
        Me.Refresh()

        HScrollBarTimeCompensation.Value = range
        HScrollBarTimeCompensation.Maximum = 30
        lbTimeCompensation.Text = "0"

        Dim day As Integer = 0
        Dim sec As Integer = 0

        day = GetEE(112)
        sec = GetEE(113)

        ' If either read still returns -1 after its retries, the dialog closes with Abort so
        ' unread values are never shown.
        If day = -1 Or sec = -1 Then Me.DialogResult = Windows.Forms.DialogResult.Abort : Exit Sub

        ' Bit 0 is Sunday through bit 6 Saturday; bit 7 is not read.
        CheckBoxSun.Checked = timerPage_GetBit(day, 0)
        CheckBoxMon.Checked = timerPage_GetBit(day, 1)
        CheckBoxTue.Checked = timerPage_GetBit(day, 2)
        CheckBoxWed.Checked = timerPage_GetBit(day, 3)
        CheckBoxThu.Checked = timerPage_GetBit(day, 4)
        CheckBoxFri.Checked = timerPage_GetBit(day, 5)
        CheckBoxSat.Checked = timerPage_GetBit(day, 6)


        ' The sign lives in the high bit: 128 plus n means +n, a plain n means -n, and both 0 and
        ' 128 mean zero. E.g. 133 puts the bar at 20 with label +5, while 5 puts it at 10 with
        ' label -5.
        If sec > 128 Then
            lbTimeCompensation.Text = String.Format(" +{0} Sec", sec - 128)
            HScrollBarTimeCompensation.Value = sec - 128 + range
        ElseIf sec = 128 Or sec = 0 Then
            lbTimeCompensation.Text = String.Format(" 0 Sec")
        Else
            HScrollBarTimeCompensation.Value = range - sec
            lbTimeCompensation.Text = String.Format(" {0} Sec", -sec)
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Dim day As Byte = 0
        Dim sec As Byte = 0
        Dim retVal As Integer

        ' This sequence is sent and its reply byte read before the writes; a similar sequence
        ' ending in 0 follows them.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H56, &H78)
        retVal = Confirm()

        CheckMode()
        Me.Refresh()


        ' Inverse of the decoding in Load: bar 20 stores 133, bar 15 stores 128, bar 10 stores 5.
        If HScrollBarTimeCompensation.Value >= range Then
            sec = HScrollBarTimeCompensation.Value - range + 128
        Else
            sec = range - HScrollBarTimeCompensation.Value
        End If

        ' Builds the mask from zero, e.g. Monday and Wednesday checked set bits 1 and 3, giving
        ' 10.
        day = SetBitValue(day, 0, CheckBoxSun.Checked)
        day = SetBitValue(day, 1, CheckBoxMon.Checked)
        day = SetBitValue(day, 2, CheckBoxTue.Checked)
        day = SetBitValue(day, 3, CheckBoxWed.Checked)
        day = SetBitValue(day, 4, CheckBoxThu.Checked)
        day = SetBitValue(day, 5, CheckBoxFri.Checked)
        day = SetBitValue(day, 6, CheckBoxSat.Checked)

        Dim outData(15) As Byte

        PutEE(112, day)
        PutEE(113, sec)


        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H63)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H56, 0)
        retVal = Confirm()
        CheckMode()
        Me.Refresh()

        Me.DialogResult = Windows.Forms.DialogResult.OK


    End Sub

    ''' <summary>
    ''' Reads one reply byte from the device; the readers in this class treat -1 as no reply.
    ''' </summary>
    Public Function Confirm()
        Return NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function


    ''' <summary>
    ''' Set bit to zero or 1 from true or false and return byte value.
    ''' </summary>
    ''' <param name="status">Control byte.</param>
    ''' <param name="pos">Position to set.</param>
    ''' <param name="isOn">Whether or not to set bit to zero or one at position.</param>
    ''' <returns>Control byte.</returns>
    Private Function SetBitValue(ByVal status As Byte, ByVal pos As Byte, ByVal isOn As Boolean) As Byte

        Dim state As Byte = 0
        If isOn Then state = 1
        ' Converts the Boolean to the 0 or 1 that NCDLib.Math.SetBit takes.
        Return NCDLib.Math.SetBit(status, pos, state)


    End Function

    Private Function timerPage_GetBit(ByVal _byte As Byte, ByVal _pos As Byte) As Boolean
        'Set checkbox for the day based on byte.

        Dim outBit As Byte = NCDLib.Math.GetBit(_byte, _pos)
        If outBit <> 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Sends the read command with the address and reads the reply, up to four attempts with a 100
    ''' ms pause before each. It returns the byte, or -1 after a message box when every attempt
    ''' fails, so callers must check for -1.
    ''' </summary>
    Function GetEE(ByVal Addr As Int32)
        Dim retByte As Object
        retByte = -1
        Dim Counter As Int32 = 1

        Do
            Threading.Thread.Sleep(100)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H35, Addr)      'Write Address
            retByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)


            If retByte <> -1 Then Exit Do
            Counter = Counter + 1
        Loop While Counter <= 4

        If retByte = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

        Return retByte
    End Function

    ''' <summary>
    ''' Same retry pattern as GetEE, but sends the write command with address and data; btnOK does
    ''' not inspect the returned reply.
    ''' </summary>
    Function PutEE(ByVal Addr As Int32, ByVal Dat As Int32)
        Dim retByte As Object
        retByte = -1
        Dim Counter As Int32 = 1

        Do
            Threading.Thread.Sleep(100)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H36, Addr, Dat)      'Write Address

            retByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If retByte <> -1 Then Exit Do
            Counter = Counter + 1
        Loop While Counter <= 4

        If retByte = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

        Return retByte
    End Function

    Private Sub btnChangeMode_Click(sender As Object, e As EventArgs) Handles btnChangeMode.Click
        'Change mode.

        Dim fModeConfig As New frmDeviceMode
        fModeConfig.NCDComponent1 = NCDComponent1
        ' Shown modally, so the mode is re-read only after the mode form closes.
        fModeConfig.ShowDialog()

        CheckMode()
        Me.Refresh()

    End Sub

    Public Sub CheckMode()
        'Display current mode.

        Dim retByte As Integer

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21)

        retByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)


        If retByte = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If

        ' Only replies &H55 and &H56 change the button; any other byte leaves its previous color
        ' and text.
        If retByte = &H55 Then
            Me.btnChangeMode.BackColor = Color.Lime
            Me.btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked" 'btnChangeMode

        End If

        If retByte = &H56 Then
            Me.btnChangeMode.BackColor = Color.LightPink
            Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed" 'btnChangeMode


        End If
    End Sub
End Class
