' Reads and sets a controller's real-time clock, its timer calibration count and one stored
' setting at device address 143, all through NCDLib byte commands on NCDComponent1. A WinForms
' timer polls the chip clock and fills the time labels. Each button handler stops that timer, runs
' its command and reply exchange, then restarts it. Time and charge-level writes are wrapped
' between the same command ending in 120 and then in 0, and each of those is followed by Confirm
' and CheckMode. Time goes out as BCD fields with a one-byte sum and comes back as eight bytes
' that are decoded into a DateTime.
Imports ConfigurationUtility

Public Class frmIxbelioIIB_Fusion_EDIT_TIME
    ''' <summary>
    ''' Must be set before the form is shown, because Load and every handler use it without a
    ''' Nothing check.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' When True at closing, the closing handler syncs the chip with the PC clock once and then
    ''' sets it back to False.
    ''' </summary>
    Public ReSync As Boolean = False
    ''' <summary>
    ''' Read once when the form is created and passed to every NCDLib call here. The local of the
    ''' same name in the Load handler does not change it.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private Sub frmIxbelioII_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Polling stops first, so no tick starts during or after the closing exchange.
        timerUpdateTimer.Enabled = False

        If (ReSync) Then

            Dim errr As Integer

            ' This is the same 120-then-0 bracket that btnSetTime_Click uses around a time write.
            ' Confirm reads the device's one-byte reply before CheckMode sends its own query.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 86, 120})
            errr = Confirm()

            CheckMode()
            Refresh()

            ' Here the time comes from the IxbeLio object on the component, not from the text-box
            ' path that SyncWithPCTime uses.
            NCDComponent1.IxbeLio.SyncTimeWithPcTime()

            ReSync = False


            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 86, 0})
            errr = Confirm()

            CheckMode()



        End If

        ' The read timeout is set to 1000 on every close, whether or not the sync ran.
        NCDComponent1.ReadTimeOut = 1000


    End Sub
    Private Sub frmIxbelioII_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub
    ''' <summary>
    ''' Maps a stored device byte to a ChargeLevel list index through a fixed seven-entry table. Any
    ''' other byte gives -1, which clears the selection when it is assigned to SelectedIndex.
    ''' </summary>
    Private Function GetChargeLevelIndexByValue(ByVal v As Byte) As Integer
        GetChargeLevelIndexByValue = -1

        If (v = 92) Then
            GetChargeLevelIndexByValue = 0
        ElseIf (v = 171) Then
            GetChargeLevelIndexByValue = 1
        ElseIf (v = 170) Then
            GetChargeLevelIndexByValue = 2
        ElseIf (v = 169) Then
            GetChargeLevelIndexByValue = 3
        ElseIf (v = 167) Then
            GetChargeLevelIndexByValue = 4
        ElseIf (v = 166) Then
            GetChargeLevelIndexByValue = 5
        ElseIf (v = 165) Then
            GetChargeLevelIndexByValue = 6
        End If

    End Function
    ''' <summary>
    ''' Inverse of GetChargeLevelIndexByValue for indexes 0 to 6. Any other index, such as -1 when
    ''' nothing is selected, falls back to 92, the index-0 byte.
    ''' </summary>
    Private Function GetChargeLevelValueByIndex(ByVal v As Integer) As Byte
        GetChargeLevelValueByIndex = 92
        If (v = 0) Then
            GetChargeLevelValueByIndex = 92
        ElseIf (v = 1) Then
            GetChargeLevelValueByIndex = 171
        ElseIf (v = 2) Then
            GetChargeLevelValueByIndex = 170
        ElseIf (v = 3) Then
            GetChargeLevelValueByIndex = 169
        ElseIf (v = 4) Then
            GetChargeLevelValueByIndex = 167
        ElseIf (v = 5) Then
            GetChargeLevelValueByIndex = 166
        ElseIf (v = 6) Then
            GetChargeLevelValueByIndex = 165
        End If
    End Function
    Private Sub frmTimerCalibration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' so, if we are using API, then we don't want to change the GUI
        ' at all, except to keep API up and running.  Do not make any other
        ' changes.  if you want to add to the GUI, then add items that do not
        ' interfere


        Dim UsingAPI As Boolean
        UsingAPI = frmBASE.APISupport

        Text = Text

        Dim v As Integer
        ' GetEE returns -1 after four failed reads. The list is then disabled, so no selection can
        ' be committed for a value that was never read.
        v = GetEE(143)
        If (v > -1) Then

            ' Only a user's choice writes address 143 back. A byte not in the table gives index
            ' -1.
            ChargeLevel.SelectedIndex = GetChargeLevelIndexByValue(v)
        Else

            ChargeLevel.Enabled = False

        End If

        ' The mode button is coloured from the device before polling begins.
        CheckMode()

        timerUpdateTimer.Enabled = True

    End Sub
    Private Sub ReadCal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReadCal.Click

        ' Asks for the calibration value and expects two bytes, low byte first. A Nothing reply
        ' leaves the slider unchanged.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 50, 133})

        Dim b() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        If b Is Nothing Then Exit Sub

        Dim low As Integer = b(0)
        Dim high As Integer = b(1)

        ' Example: a low byte of 0x34 and a high byte of 0x12 give 0x34 + 0x12 * 256 = 4660. A
        ' result under the slider Minimum is raised to that Minimum.
        Dim calfactor As Integer = low + (high * &H100)

        If (calfactor < TimeCalSlider.Minimum) Then
            TimeCalSlider.Value = TimeCalSlider.Minimum
        Else
            TimeCalSlider.Value = calfactor
        End If

    End Sub
    Private Sub StoreCal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StoreCal.Click

        ' Splits the value in the byte order that ReadCal_Click reassembles. For example, 4660
        ' gives low 52 (0x34) and high 18 (0x12). No reply is read, and no 120/0 bracket is used.
        Dim s As Integer = TimeCalSlider.Value

        Dim low As Integer = s And &HFF
        ' In VB, "/" is floating division. The masked value is a multiple of 256, so the quotient
        ' is whole and converts back to Integer exactly.
        Dim high As Integer = (s And &HFF00) / &H100

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 50, 132, low, high})

    End Sub
    ''' <summary>
    ''' Reads one reply byte after a command and returns it, or returns -1 when NCDLib gives
    ''' Nothing. The return type is left implicit, so it is Object.
    ''' </summary>
    Function Confirm()

        Confirm = -1
        Dim t As Integer
        Dim d() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        If (d IsNot Nothing) Then
            t = d(0)
            Confirm = t
        End If


    End Function
    Private Sub TimeCalSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TimeCalSlider.Scroll
        ' Both handlers set the same text. ValueChanged also covers ReadCal_Click setting Value
        ' from code, which does not raise Scroll.
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " + TimeCalSlider.Value.ToString + " Counts."
    End Sub
    Private Sub TimeCalSlider_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeCalSlider.ValueChanged
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " + TimeCalSlider.Value.ToString + " Counts."
    End Sub
    ''' <summary>
    ''' Returns _byte with bit _pos set to 1 or 0 according to value. The argument is passed ByVal,
    ''' so the caller's copy stays the same.
    ''' </summary>
    Private Function timerPage_SetBit(ByVal _byte As Byte, ByVal _pos As Byte, ByVal value As Boolean) As Byte
        timerPage_SetBit = _byte
        If (value) Then
            timerPage_SetBit = NCDLib.Math.SetBit(timerPage_SetBit, _pos, &H1)
        Else
            timerPage_SetBit = NCDLib.Math.SetBit(timerPage_SetBit, _pos, 0)
        End If

    End Function
    Private Function timerPage_GetBit(ByVal _byte As Byte, ByVal _pos As Byte) As Boolean
        timerPage_GetBit = False

        Dim a As Byte
        a = NCDLib.Math.GetBit(_byte, _pos)
        ' Any nonzero result from GetBit counts as set.
        If (a <> 0) Then
            timerPage_GetBit = True
        Else
            timerPage_GetBit = False
        End If

    End Function
    ''' <summary>
    ''' Purges pending input, then resends the two-byte command until the reply is &amp;H55. That is
    ''' one send plus at most five retries, with 200 ms of sleep before each retry, before it
    ''' returns False.
    ''' </summary>
    Private Function ResumeTimerDevice() As Boolean

        NCDComponent1.Purge()

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &HF7})

        Dim b As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        Dim retry As Integer = 0
        Do Until b = &H55 Or retry >= 5
            System.Threading.Thread.Sleep(200)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &HF7})
            retry += 1
            b = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Loop

        ResumeTimerDevice = (b = &H55)

    End Function
    ''' <summary>
    ''' Uses the same retry pattern as ResumeTimerDevice with a different second byte.
    ''' </summary>
    Private Function HaltTimerDevice() As Boolean


        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &HF6})

        Dim b As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        Dim retry As Integer = 0
        Do Until b = &H55 Or retry >= 5
            System.Threading.Thread.Sleep(200)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &HF6})
            retry += 1
            b = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Loop

        HaltTimerDevice = (b = &H55)


    End Function
    Private Sub SetTimeToChip(ByVal year As Integer, ByVal month As Integer, ByVal dayofMonth As Integer, ByVal dayofWeek As Integer, ByVal hour As Integer, ByVal minute As Integer, ByVal second As Integer)
        If Not NCDComponent1.IsOpen Then Exit Sub

        timerUpdateTimer.Enabled = False

        ' The same &H55 reply that CheckMode shows as Run Mode makes this refuse. Polling is
        ' restarted before the early exit.
        If (NCDLib.DeviceInitialization.Test_2WAY_RAW(NCDComponent1) = &H55) Then
            MessageBox.Show("Can't set time in RUN mode. Please set jump to Program mode.")
            timerUpdateTimer.Enabled = True
            Exit Sub
        End If
        System.Threading.Thread.Sleep(100)
        Dim s, m, h, d, M0, w, y As Byte
        Dim c As Integer = 0

        ' Each field is BCD-encoded, so minute 45 becomes &H45, which is 69. The year arrives as
        ' two digits because UpdateChipTimeFromGUI subtracts 2000.
        s = NCDLib.Math.ConvertToBCD(second) : c = c + s
        m = NCDLib.Math.ConvertToBCD(minute) : c = c + m
        h = NCDLib.Math.ConvertToBCD(hour) : c = c + h
        d = NCDLib.Math.ConvertToBCD(dayofMonth) : c = c + d
        M0 = NCDLib.Math.ConvertToBCD(month) : c = c + M0
        w = NCDLib.Math.ConvertToBCD(dayofWeek) : c = c + w
        y = NCDLib.Math.ConvertToBCD(year) : c = c + y

        ' Keeps the sum of the seven BCD bytes within one byte. For example, a sum of 300 becomes
        ' 44.
        c = c Mod &H100


        ' The frame is a two-byte header, the seven fields starting with seconds, then the sum.
        ' CMD_Data then shows what NCDLib last sent and received.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &H64, s, m, h, d, M0, w, y, c})
        CMD_Data("Set Time of Ixbelio Controller", "")
        ' These are the same bytes that RebootNow_Click sends with its "Reboot Command" label.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 99})


        timerUpdateTimer.Enabled = True


    End Sub
    Private Sub CheckIxbeLioTime()

        ' Only a Yes answer calls SyncWithPCTime. No and Cancel both leave the chip as it is.
        If (UpdateCurrentTimeFromChip()) Then
            'no need to waste time with setting the time on the chip
            Exit Sub
        Else
            'ask whether to set the computer time
            If (System.Windows.Forms.MessageBox.Show("The time of the chip is not correct! Do you want to set it with current time of the computer?", "Error", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes) Then
                SyncWithPCTime()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects eight bytes: seconds, minutes, hour, day of month, month, weekday, two-digit year,
    ''' and an eighth byte that is read but not used. Each of the first seven is BCD-decoded into a
    ''' label. Returns True when a DateTime can be built, False when DateTime rejects the fields,
    ''' and also True for any other exception.
    ''' </summary>
    Private Function UpdateCurrentTimeFromChip() As Boolean
        Dim bytes() As Byte
        UpdateCurrentTimeFromChip = False
        If Not NCDComponent1.IsOpen Then Exit Function

        NCDComponent1.Purge()

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &H63})

        bytes = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)

        ' Assigning False does not exit. With a Nothing reply, bytes(0) throws a
        ' NullReferenceException, and the general Catch returns True.
        If (bytes Is Nothing) Then
            UpdateCurrentTimeFromChip = False
        End If

        Dim d As Integer
        Try
            ' sec, min, hour, day date, month, day of week, year (00->99)
            d = bytes(0)
            Dim sec As Integer = 0
            Dim min As Integer = 0
            Dim hour As Integer = 0
            Dim day As Integer = 0
            Dim month As Integer = 0
            Dim year As Integer = 0


            If (d <> -1) Then
                sec = NCDLib.Math.ConvertFromBCD(d)


                lbSetTimeSecond.Text = sec.ToString

            Else : Throw New Exception
            End If

            d = bytes(1)
            If (d <> -1) Then
                ' The decoded number is turned into a string and then assigned back to an Integer,
                ' so VB parses it to the same number.
                min = NCDLib.Math.ConvertFromBCD(d).ToString
                lbSetTimeMinute.Text = min.ToString

            Else : Throw New Exception
            End If

            d = bytes(2)
            If (d <> -1) Then
                hour = NCDLib.Math.ConvertFromBCD(d).ToString
                lbSetTimeHour.Text = hour.ToString

            Else : Throw New Exception

            End If

            d = bytes(3)
            If (d <> -1) Then
                day = NCDLib.Math.ConvertFromBCD(d).ToString
                lbSetTimeDayOfMonth.Text = day.ToString
            Else : Throw New Exception
            End If

            d = bytes(4)
            If (d <> -1) Then
                month = NCDLib.Math.ConvertFromBCD(d)
                lbSetTimeMonth.Text = MonthName(month, True)


            Else : Throw New Exception
            End If

            d = bytes(5)
            If (d <> -1) Then
                ' A weekday of 1 is read as Sunday. This matches UpdateChipTimeFromGUI, which
                ' writes the DayOfWeek-based index plus 1.
                lbSetTimeDayOfWeek.Text = WeekdayName(NCDLib.Math.ConvertFromBCD(d), True, FirstDayOfWeek.Sunday)

            Else
                Throw New Exception
            End If

            d = bytes(6)
            If (d <> -1) Then
                ' Adds 2000 back, reversing the subtraction in UpdateChipTimeFromGUI, so the chip
                ' year is treated as 2000 to 2099.
                year = (NCDLib.Math.ConvertFromBCD(d) + 2000).ToString

                lbSetTimeYear.Text = year.ToString

            Else : Throw New Exception
            End If

            d = bytes(7)
            If (d = -1) Then
                Throw New Exception
            End If

            ' Chip values that make no real date, such as month 13 or 31 April, make this
            ' constructor throw ArgumentOutOfRangeException. That is an ArgumentException, so the
            ' first Catch returns False and CheckIxbeLioTime offers to set the PC time.
            Dim CurrentDateTime As New DateTime(year, month, day, hour, min, sec)

            ' Shows only the time part, in the current culture's long-time format.
            lbCurrentTime.Text = CurrentDateTime.ToLongTimeString

            UpdateCurrentTimeFromChip = True


        Catch ex As ArgumentException

            UpdateCurrentTimeFromChip = False

        Catch ex As Exception

            UpdateCurrentTimeFromChip = True

        End Try


    End Function
    Private Sub btnSetTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSetTime.Click

        timerUpdateTimer.Enabled = False

        Dim errr As Integer


        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 86, 120})
        errr = Confirm()

        CheckMode()
        ' Repaints the mode button set by CheckMode before the blocking time write.
        Refresh()

        UpdateChipTimeFromGUI()

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 86, 0})
        errr = Confirm()

        CheckMode()

        timerUpdateTimer.Enabled = True


    End Sub
    Private Sub UpdateChipTimeFromGUI()

        Try

            ' If any field fails Integer.Parse, the Catch ends the method with nothing sent and
            ' shows a message.
            Dim second As Integer = Integer.Parse(txtSecond.Text)
            Dim minute As Integer = Integer.Parse(txtMinute.Text)
            Dim hour As Integer = Integer.Parse(txtHour.Text)
            Dim dayofMonth As Integer = Integer.Parse(txtDay.Text)
            ' Combo indexes start at zero, so adding 1 gives weekday 1 to 7 and month 1 to 12. For
            ' example, Sunday at index 0 becomes 1.
            Dim dayofWeek As Integer = cmbSetTimeWeekDay.SelectedIndex + 1
            Dim month As Integer = cmbSetTimeMonth.SelectedIndex + 1
            ' A four-digit year becomes the two-digit value that ConvertToBCD encodes.
            Dim year As Integer = Integer.Parse(txtYear.Text) - 2000
            SetTimeToChip(year, month, dayofMonth, dayofWeek, hour, minute, second)

        Catch ex As Exception
            MessageBox.Show("The time was not set. Please enter valid numbers for the time and date.")
        End Try
    End Sub
    ''' <summary>
    ''' Works like btnSetTime_Click, but takes the time from the PC clock. On a direct link it also
    ''' waits 500 ms through the component's Sleep before and after the write.
    ''' </summary>
    Private Sub btnSyncWithPC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSyncWithPC.Click

        timerUpdateTimer.Enabled = False

        Dim errr As Integer


        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 86, 120})
        errr = Confirm()

        CheckMode()
        Refresh()


        If (UsingAPI = False) Then
            NCDComponent1.Sleep(500)
        End If


        SyncWithPCTime()

        If (UsingAPI = False) Then
            NCDComponent1.Sleep(500)
        End If


        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 86, 0})
        errr = Confirm()

        CheckMode()

        timerUpdateTimer.Enabled = True

    End Sub
    ''' <summary>
    ''' Fills the same boxes the user edits and then reuses UpdateChipTimeFromGUI. The manual path
    ''' and the PC path therefore send the same frame, and the values sent stay visible on screen.
    ''' </summary>
    Private Sub SyncWithPCTime()
        ' sync with the current computer time
        ' add 1 second because it will receive the time and then set the time.
        ' so the time will elapse a bit
        Dim crrTime As Date = Date.Now.AddSeconds(1)
        Dim crrSecond As Integer = crrTime.Second
        txtSecond.Text = crrSecond.ToString
        txtMinute.Text = crrTime.Minute.ToString
        txtHour.Text = crrTime.Hour.ToString
        txtDay.Text = crrTime.Day.ToString
        ' The DayOfWeek value runs from Sunday as 0 to Saturday as 6 and is used directly as the
        ' combo index.
        cmbSetTimeWeekDay.SelectedIndex = crrTime.DayOfWeek
        cmbSetTimeMonth.SelectedIndex = crrTime.Month - 1
        txtYear.Text = crrTime.Year.ToString

        UpdateChipTimeFromGUI()
    End Sub

    Private Sub timerUpdateTimer_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerUpdateTimer.Tick
        ' Stopping and restarting the timer around the read measures the next interval from the
        ' end of this read.
        timerUpdateTimer.Enabled = False
        ' The result is ignored here. Only CheckIxbeLioTime asks the user about a wrong chip
        ' time.
        UpdateCurrentTimeFromChip()

        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Polling stays off while the dialog runs, because ShowDialog's modal loop still dispatches
    ''' timer ticks onto the shared component. The mode is re-read after the dialog closes.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click

        timerUpdateTimer.Enabled = False

        Dim m As New frmDeviceMode
        m.NCDComponent1 = NCDComponent1
        m.ShowDialog()

        CheckMode()
        Me.Refresh()

        timerUpdateTimer.Enabled = True
    End Sub
    Public Sub CheckMode()

        Dim zz As Integer
        ' A reply of &H55 labels the button Run Mode, and &H56 labels it Configuration Mode. A
        ' reply of -1 shows a message, and any other byte leaves the button unchanged.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})
        zz = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If (zz = -1) Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        ElseIf (zz = &H55) Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked"
        ElseIf (zz = &H56) Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub
    ''' <summary>
    ''' Despite its name, this handles SelectionChangeCommitted. It converts the selection to a
    ''' device byte and writes it to address 143 inside the 120/0 bracket.
    ''' </summary>
    Private Sub ChargeLevel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChargeLevel.SelectionChangeCommitted

        timerUpdateTimer.Enabled = False

        Dim l As Integer = GetChargeLevelValueByIndex(ChargeLevel.SelectedIndex)

        Dim errr As Integer

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 86, 120})
        errr = Confirm()

        CheckMode()
        Me.Refresh()

        PutEE(143, l)


        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 86, 0})
        errr = Confirm()

        CheckMode()

        timerUpdateTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Makes up to four attempts, with e counting them and a 100 ms pause before each. The first
    ''' reply other than -1 is returned at once; after four -1 replies it shows a message and
    ''' returns -1. Addr must be from 0 to 255, or converting it to Byte in the array throws an
    ''' OverflowException.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)


        GetEE = -1
        Dim e As Integer = 1

ReSendGetEE:
        System.Threading.Thread.Sleep(100)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, Addr})
        GetEE = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If GetEE <> -1 Then
            GoTo GetEEExit
        End If

        If e < 4 Then
            e += 1
            GoTo ReSendGetEE
        Else
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

GetEEExit:

    End Function
    ''' <summary>
    ''' Uses the same four-attempt retry as GetEE. The frame puts 0 before the address and the data
    ''' byte after it, and the device's reply byte or -1 is returned.
    ''' </summary>
    Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)


        PutEE = -1
        Dim e As Integer = 1

ReSendGPutEE:
        System.Threading.Thread.Sleep(100)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H38, 0, Addr, Dat})
        PutEE = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If PutEE <> -1 Then
            GoTo GPutEEExit
        End If

        If e < 4 Then
            e += 1
            GoTo ReSendGPutEE
        Else
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

GPutEEExit:

    End Function
    Private Sub RebootNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        timerUpdateTimer.Enabled = False

        ' Purges input before sending the command, then shows the exchange in the command panel.
        NCDComponent1.Purge()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 33, &H8C, 99})

        CMD_Data("Reboot Command", "")

        timerUpdateTimer.Enabled = True
    End Sub
    Private Sub ShowStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens the status form modally on the shared component, with polling stopped for the same
        ' reason as in btnChangeMode_Click.
        timerUpdateTimer.Enabled = False
        Dim fstatus As New frmOverrideController
        fstatus.NCDComponent1 = NCDComponent1
        fstatus.ShowDialog()
        Me.Refresh()
        timerUpdateTimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Reads NCDLib's last transmit and receive strings, so it must run right after the exchange it
    ''' describes.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String)

        If (UsingAPI = False) Then
            CMD_Description.Text = Description
        Else
            ' if using API mode, show that the serial numbers
            ' are in API mode.

            CMD_Description.Text = Description & _
                                   "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub
    Public Sub LinkTo(ByVal Address As String)
        Try

            ' Opens the address with the shell's default handler. Any failure is caught and
            ' ignored, so a link that cannot open gives no message.
            Process.Start(Address)

        Catch Exp As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Handles LinkLabel1 despite its name, and opens the quick start guide document through
    ''' LinkTo.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/Fusion_Ixbelio_Quick_Start_Guide.pdf")
    End Sub

    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

    End Sub
End Class
