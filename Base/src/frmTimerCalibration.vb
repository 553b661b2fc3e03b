' Reads, adjusts, stores and tests a device timer calibration value through an NCD component, with
' a slider holding the counts-per-second value. Load and ReadCal send a three-byte command and
' rebuild the value from the two bytes returned, while StoreCal sends it back split into low and
' high bytes. The three test buttons send timer setup commands built from the checked radio
' button, then hand off to MeasureTime. MeasureTime polls single bytes through Confirm until 90
' and then 91 arrive, and reports the seconds between them. CancelTestClick is the shared flag
' that lets the Cancel button end that polling.
Imports ConfigurationUtility

Public Class frmTimerCalibration
    ''' <summary>
    ''' Not created here; the owner must assign it before the form loads, because Load already
    ''' writes and reads through it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Set by CancelTest_Click, polled inside both MeasureTime loops, and cleared again at the end
    ''' of MeasureTime.
    ''' </summary>
    Public CancelTestClick As Boolean = False
    ''' <summary>
    ''' Captured from frmBASE.APISupport when the form is constructed and passed to every NCDLib
    ''' call, so all traffic in the form uses one mode.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private Sub frmTimerCalibration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Result As Integer
        'This disables all live data if it is enabled.  prevents communication errors
        NCDComponent1.ReadTimeOut = 1000
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H87})
        'don't care about results, just want to flush buffer
        Result = CInt(Confirm())
    End Sub
    Private Sub frmTimerCalibration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim LBStatus, HBStatus As Integer
        Dim DevResult As Integer
        Dim DevResults() As Byte
        'Read Timer Calibration Values If Successful, Change Slider if not equal to current value
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        ' The reply is two bytes, high byte first: 3 then 232 gives 3*256+232 = 1000 counts.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H85})
        DevResults = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        ' When nothing is read back, the slider and caption keep their current values.
        If DevResults Is Nothing Then
        Else
            HBStatus = DevResults(0)
            LBStatus = DevResults(1)
            DevResult = LBStatus + (HBStatus * 256)
            ' A device value below the slider's Minimum is clamped up to Minimum instead of being
            ' assigned.
            If DevResult < TimeCalSlider.Minimum Then
                TimeCalSlider.Value = TimeCalSlider.Minimum
            Else
                TimeCalSlider.Value = DevResult
            End If
            GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
        End If
    End Sub
    ''' <summary>
    ''' Repeats the read from Load but does not set the caption here; the ValueChanged handler
    ''' updates the caption and textbox when Value changes.
    ''' </summary>
    Private Sub ReadCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadCal.Click
        Dim LBStatus, HBStatus As Integer
        Dim DevResult As Integer
        Dim DevResults() As Byte
        'Read Timer Calibration Values If Successful, Change Slider if not equal to current value
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H85})
        DevResults = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        If DevResults Is Nothing Then
        Else
            HBStatus = DevResults(0)
            LBStatus = DevResults(1)
            DevResult = LBStatus + (HBStatus * 256)
            If DevResult < TimeCalSlider.Minimum Then
                TimeCalSlider.Value = TimeCalSlider.Minimum
            Else
                TimeCalSlider.Value = DevResult
            End If
        End If
    End Sub
    Private Sub StoreCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreCal.Click
        Dim LB, HB As Integer
        Dim Temp As Integer = TimeCalSlider.Value
        ' Splits the slider value into two bytes: 1000 (&H3E8) gives LB = 232 and HB = &H300/256 =
        ' 3, the reverse of the read in Load.
        LB = Temp And &HFF
        HB = (Temp And &HFF00) / 256
        ' Sends the low byte before the high byte, which is the opposite order from the two-byte
        ' read reply.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H84, LB, HB})
    End Sub
    Private Sub TestCal1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestCal1.Click
        Dim time1, time2 As DateTime
        Dim duration As TimeSpan
        ' Initialize time1 and time2 using the instance constructor.
        time1 = New DateTime(631139040000000000)
        time2 = DateTime.Now
        ' Use the minus operator to subtract one date and time from another. 
        Dim ticks As System.Int64 = time2.Ticks - time1.Ticks
        duration = New TimeSpan(ticks)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H86})
        NCDComponent1.Purge()
        Dim Hrs, Mins, Secs As Integer
        ' If no button is checked, all three stay 0; a later matching line would override an
        ' earlier one. For example, RadioButton9 gives 5 hours, 0 minutes and 0 seconds.
        If RadioButton1.Checked Then Hrs = 0 : Mins = 0 : Secs = 5
        If RadioButton2.Checked Then Hrs = 0 : Mins = 0 : Secs = 10
        If RadioButton3.Checked Then Hrs = 0 : Mins = 0 : Secs = 30
        If RadioButton4.Checked Then Hrs = 0 : Mins = 0 : Secs = 60
        If RadioButton5.Checked Then Hrs = 0 : Mins = 5 : Secs = 0
        If RadioButton6.Checked Then Hrs = 0 : Mins = 10 : Secs = 0
        If RadioButton7.Checked Then Hrs = 0 : Mins = 30 : Secs = 0
        If RadioButton8.Checked Then Hrs = 0 : Mins = 60 : Secs = 0
        If RadioButton9.Checked Then Hrs = 5 : Mins = 0 : Secs = 0
        If RadioButton10.Checked Then Hrs = 10 : Mins = 0 : Secs = 0
        If RadioButton11.Checked Then Hrs = 24 : Mins = 0 : Secs = 0
        If RadioButton12.Checked Then Hrs = 48 : Mins = 0 : Secs = 0
        ' A single setup command whose last byte is 0; MeasureTime then times the device's 90 and
        ' 91 signals.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H32, Hrs, Mins, Secs, 0})
        MeasureTime()
    End Sub
    Public Sub MeasureTime()
        Dim T1, T2, Duration As Integer
        Dim T1_tmp As Long
        Dim StartTime As Long
        Dim StopTime As Long
        TextBox1.Text = "Testing in Progress....."
        CancelTest.Visible = True
        ' The read timeout drops from 1000 to 1 so each poll ends quickly and the UI stays
        ' responsive between reads.
        NCDComponent1.ReadTimeOut = 1
        ' DoEvents lets a Cancel click run between polls; any byte other than 90 keeps the loop
        ' going.
        Do
            System.Windows.Forms.Application.DoEvents()
            T1_tmp = CLng(Confirm())
        Loop Until T1_tmp = 90 Or CancelTestClick = True
        If CancelTestClick = False Then
            T1 = CInt(T1_tmp)
            StartTime = DateTime.Now.Ticks
            Do
                System.Windows.Forms.Application.DoEvents()
                T1_tmp = CLng(Confirm())
            Loop Until T1_tmp = 91 Or CancelTestClick = True
            If CancelTestClick = False Then
                T2 = CInt(T1_tmp)
                StopTime = DateTime.Now.Ticks
                ' T1 and T2 can only be 90 and 91 here, because each loop exits without cancel
                ' only on that byte.
                If T1 = 90 AndAlso T2 = 91 Then
                    'our duration is in ticks. each tick = 100 nanoseconds
                    'were dealing with seconds so we want to divide the ticks by 10,000,000 to get seconds
                    Duration = (StopTime - StartTime) / 10000000
                    TextBox1.Text = "Duration: " & Duration.ToString
                End If
                NCDComponent1.ReadTimeOut = 1000
            End If
        End If
        ' Clearing the flag here lets the next test start polling normally.
        If CancelTestClick = True Then CancelTestClick = False : TextBox1.Text = "Test Canceled by User."
        NCDComponent1.ReadTimeOut = 1000
        CancelTest.Visible = False
    End Sub
    Private Sub TestCal2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestCal2.Click
        Dim time1, time2 As DateTime
        Dim duration As TimeSpan
        ' Initialize time1 and time2 using the instance constructor.
        time1 = New DateTime(631139040000000000)
        time2 = DateTime.Now
        ' Use the minus operator to subtract one date and time from another. 
        Dim ticks As System.Int64 = time2.Ticks - time1.Ticks
        duration = New TimeSpan(ticks)
        Dim t1 As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H86})
        NCDComponent1.Purge()
        Dim Hrs, Mins, Secs As Integer
        If RadioButton1.Checked Then Hrs = 0 : Mins = 0 : Secs = 5
        If RadioButton2.Checked Then Hrs = 0 : Mins = 0 : Secs = 10
        If RadioButton3.Checked Then Hrs = 0 : Mins = 0 : Secs = 30
        If RadioButton4.Checked Then Hrs = 0 : Mins = 0 : Secs = 60
        If RadioButton5.Checked Then Hrs = 0 : Mins = 5 : Secs = 0
        If RadioButton6.Checked Then Hrs = 0 : Mins = 10 : Secs = 0
        If RadioButton7.Checked Then Hrs = 0 : Mins = 30 : Secs = 0
        If RadioButton8.Checked Then Hrs = 0 : Mins = 60 : Secs = 0
        If RadioButton9.Checked Then Hrs = 5 : Mins = 0 : Secs = 0
        If RadioButton10.Checked Then Hrs = 10 : Mins = 0 : Secs = 0
        If RadioButton11.Checked Then Hrs = 24 : Mins = 0 : Secs = 0
        If RadioButton12.Checked Then Hrs = 48 : Mins = 0 : Secs = 0
        ' Sends eight setup commands numbered 90 to 97, each carrying its index as the last byte.
        ' A one-byte reply is read after each command before the next one is sent.
        For Counter As Integer = 0 To 7
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, CByte(90 + Counter), Hrs, Mins, Secs, Counter})
            t1 = CInt(Confirm())
        Next
        ' Sent after the loop, this command carries &HFF and 0, whereas TestCal3 sends &HFF and
        ' &HFF.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H83, &HFF, 0})
        MeasureTime()
    End Sub
    Private Sub TestCal3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestCal3.Click
        Dim time1, time2 As DateTime
        Dim duration As TimeSpan
        ' Initialize time1 and time2 using the instance constructor.
        time1 = New DateTime(631139040000000000)
        time2 = DateTime.Now
        ' Use the minus operator to subtract one date and time from another. 
        Dim ticks As System.Int64 = time2.Ticks - time1.Ticks
        duration = New TimeSpan(ticks)
        Dim t1 As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H86})
        Dim Hrs, Mins, Secs As Integer
        If RadioButton1.Checked Then Hrs = 0 : Mins = 0 : Secs = 5
        If RadioButton2.Checked Then Hrs = 0 : Mins = 0 : Secs = 10
        If RadioButton3.Checked Then Hrs = 0 : Mins = 0 : Secs = 30
        If RadioButton4.Checked Then Hrs = 0 : Mins = 0 : Secs = 60
        If RadioButton5.Checked Then Hrs = 0 : Mins = 5 : Secs = 0
        If RadioButton6.Checked Then Hrs = 0 : Mins = 10 : Secs = 0
        If RadioButton7.Checked Then Hrs = 0 : Mins = 30 : Secs = 0
        If RadioButton8.Checked Then Hrs = 0 : Mins = 60 : Secs = 0
        If RadioButton9.Checked Then Hrs = 5 : Mins = 0 : Secs = 0
        If RadioButton10.Checked Then Hrs = 10 : Mins = 0 : Secs = 0
        If RadioButton11.Checked Then Hrs = 24 : Mins = 0 : Secs = 0
        If RadioButton12.Checked Then Hrs = 48 : Mins = 0 : Secs = 0
        ' Same pattern as TestCal2, but with sixteen commands numbered 90 to 105.
        For Counter As Integer = 0 To 15
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, CByte(90 + Counter), Hrs, Mins, Secs, Counter})
            t1 = CInt(Confirm())
        Next
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H32, &H83, &HFF, &HFF})
        MeasureTime()
    End Sub
    ''' <summary>
    ''' Returns an untyped Object holding one read byte; callers convert it with CInt or CLng.
    ''' </summary>
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    Private Sub TimeCalSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TimeCalSlider.Scroll
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
    End Sub
    ''' <summary>
    ''' ValueChanged also fires when code sets Value in Load or ReadCal, so the textbox and caption
    ''' follow device reads as well as user scrolling.
    ''' </summary>
    Private Sub TimeCalSlider_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeCalSlider.ValueChanged
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
    End Sub
    Private Sub CancelTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTest.Click
        CancelTestClick = True
    End Sub
End Class
