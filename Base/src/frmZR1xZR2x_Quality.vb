' Repeatedly sends a three-byte command (&HFE, 6, then a state byte) through NCDComponent1 on a
' timer, while the operator marks result labels PASS or FAIL by clicking them. The Relay1 to
' Relay64 options set how many ticks the state byte cycles through and how many banks TestBanks
' allows. Relay and Bank are shared between Timer1_Tick and AdvanceBank. The Pause button's text
' serves as the pause flag. NCDComponent1 must be assigned before the form loads, because Load
' starts the timer.
Imports NCD

Public Class frmZR1xZR2x_Quality
    ''' <summary>
    ''' Every tick that isn't paused writes through this field, so it must be set before Load or
    ''' Activated enables Timer1.
    ''' </summary>
    Public NCDComponent1 As NCDComponent
    ''' <summary>
    ''' Tick counter. It goes back to 0 only when it passes the limit of the Relay1 or Relay2
    ''' option, and otherwise keeps growing.
    ''' </summary>
    Dim Relay As Integer
    ''' <summary>
    ''' Kept between 1 and TestBanks.Value by AdvanceBank, and reset to 1 by the Relay1 to Relay8
    ''' options.
    ''' </summary>
    Dim Bank As Integer
    Dim Test85 As Boolean = False
    Dim Test86 As Boolean = False

    ''' <summary>
    ''' Stops the timer so that no further tick writes to the component while the form closes.
    ''' </summary>
    Private Sub frmProXR_Quality_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub
    Private Sub ProXR_Quality_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Relay1, Relay2, Relay4 and Relay8 all force a single bank, and only Relay8 enables
    ''' GroupBox1. Setting TestBanks.Value also raises TestBanks_ValueChanged, which updates lb1.
    ''' </summary>
    Private Sub Relay8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay8.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = True
    End Sub

    Private Sub Relay4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay4.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub
    Private Sub Relay2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay2.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub
    Private Sub Relay1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay1.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub
    ''' <summary>
    ''' Each result label toggles on click. FAIL becomes a green PASS, and any other text becomes a
    ''' red FAIL.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label4.Click
        If Label4.Text = "FAIL" Then
            Label4.Text = "PASS"
            Label4.ForeColor = Color.Green
        Else
            Label4.Text = "FAIL"
            Label4.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' The interval is 20 ms per slider step, so a value of 25 gives one tick every 500 ms.
    ''' ValueChanged repeats this so changes made without scrolling also apply.
    ''' </summary>
    Private Sub TestSpeed_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles TestSpeed.Scroll
        Label1.Text = TestSpeed.Value.ToString
        Timer1.Interval = TestSpeed.Value * 20
    End Sub

    Private Sub TestSpeed_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TestSpeed.ValueChanged
        Label1.Text = TestSpeed.Value.ToString
        Timer1.Interval = TestSpeed.Value * 20
    End Sub

    Private Sub TestBanks_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs) Handles TestBanks.Scroll
        lb1.Text = TestBanks.Value.ToString
    End Sub
    Private Sub TestBanks_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TestBanks.ValueChanged
        lb1.Text = TestBanks.Value.ToString
    End Sub
    Private Sub Label6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label6.Click
        If Label6.Text = "FAIL" Then
            Label6.Text = "PASS"
            Label6.ForeColor = Color.Green
        Else
            Label6.Text = "FAIL"
            Label6.ForeColor = Color.Red
        End If

    End Sub

    Private Sub Label9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label9.Click
        If Label9.Text = "FAIL" Then
            Label9.Text = "PASS"
            Label9.ForeColor = Color.Green
        Else
            Label9.Text = "FAIL"
            Label9.ForeColor = Color.Red
        End If
    End Sub
    Private Sub Label11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label11.Click
        If Label11.Text = "FAIL" Then
            Label11.Text = "PASS"
            Label11.ForeColor = Color.Green
        Else
            Label11.Text = "FAIL"
            Label11.ForeColor = Color.Red
        End If
    End Sub
    ''' <summary>
    ''' The timer is stopped on entry and restarted only after the three bytes are written, so ticks
    ''' never overlap. While the button reads "Resume Relay Test" the tick returns early and leaves
    ''' the timer stopped until Pause_Click resumes the test.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If Pause.Text = "Resume Relay Test" Then
            Exit Sub
        End If
        ' With Relay1 checked, Relay runs 1, then 2 (reset to 0), 1, 0, and so on. With Relay2
        ' checked it runs 1, 2, 0, 1, 2, 0. Each reset also advances the bank.
        Relay += 1
        If Relay1.Checked AndAlso Relay > 1 Then
            Relay = 0
            AdvanceBank()
        End If
        If Relay2.Checked AndAlso Relay > 2 Then
            Relay = 0
            AdvanceBank()
        End If

        ' RelayState starts at 0 and only Relay values 0 to 2 change it. With neither Relay1 nor
        ' Relay2 checked, the byte sent is therefore 1, then 2, then 0 on every later tick.
        Dim RelayState As Integer

        If Relay = 0 Then RelayState = 0
        If Relay = 1 Then RelayState = 1
        If Relay = 2 Then RelayState = 2
        ' Repaints the form before the writes, so label changes show while the tick runs.
        Refresh()
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(&HFE)
        NCDComponent1.WriteByte(6)
        NCDComponent1.WriteByte(RelayState)
        Timer1.Enabled = True


    End Sub
    ''' <summary>
    ''' When TestSelected is checked, Bank stays pinned to TestBanks.Value. Otherwise it cycles from
    ''' 1 up to TestBanks.Value; with 3 banks it goes 1, 2, 3, 1. With one bank it is left
    ''' unchanged.
    ''' </summary>
    Sub AdvanceBank()
        If TestSelected.Checked = True Then
            Bank = TestBanks.Value
            Exit Sub
        End If
        If TestBanks.Value > 1 Then
            Bank += 1
            If Bank > TestBanks.Value Then
                Bank = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears both test flags and sets all six result labels back to a red FAIL.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Reset.Click
        Test85 = False
        Test86 = False
        Label3.Text = "FAIL"
        Label3.ForeColor = Color.Red
        Label4.Text = "FAIL"
        Label4.ForeColor = Color.Red
        Label6.Text = "FAIL"
        Label6.ForeColor = Color.Red
        Label9.Text = "FAIL"
        Label9.ForeColor = Color.Red
        Label11.Text = "FAIL"
        Label11.ForeColor = Color.Red
        Label14.Text = "FAIL"
        Label14.ForeColor = Color.Red
    End Sub

    Private Sub frmProXR_Quality_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.LostFocus
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' This restarts the timer even while paused. The first tick then sees the Resume text and
    ''' stops it again.
    ''' </summary>
    Private Sub frmProXR_Quality_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Relay16 to Relay64 set TestBanks to the relay count divided by 8, so Relay40 gives 5. Unlike
    ''' the smaller options, they leave Bank and GroupBox1 unchanged.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay16.CheckedChanged
        TestBanks.Value = 2
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay24.CheckedChanged
        TestBanks.Value = 3
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay32.CheckedChanged
        TestBanks.Value = 4
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay40.CheckedChanged
        TestBanks.Value = 5
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay48.CheckedChanged
        TestBanks.Value = 6
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay56.CheckedChanged
        TestBanks.Value = 7
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Relay64.CheckedChanged
        TestBanks.Value = 8
    End Sub
    Private Sub Label14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label14.Click
        If Label14.Text = "FAIL" Then
            Label14.Text = "PASS"
            Label14.ForeColor = Color.Green
        Else
            Label14.Text = "FAIL"
            Label14.ForeColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' Timer1_Tick compares the button text with "Resume Relay Test", so these strings must match
    ''' that check exactly. Resuming re-enables the timer that the paused tick left stopped.
    ''' </summary>
    Private Sub Pause_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Pause.Click
        If Pause.Text = "Pause Relay Test" Then
            Pause.Text = "Resume Relay Test"
        Else
            Pause.Text = "Pause Relay Test"
            Timer1.Enabled = True
        End If
    End Sub
End Class
