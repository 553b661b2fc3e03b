' Runs a bench test of a PWM board: a timer steps through the output channels one at a time and
' writes level 255 or level 0 to each through NCDComponent1.PWM.SetLevel, while the operator marks
' each check PASS or FAIL by clicking its label. The board-size radio buttons set how many
' channels one pass covers and how many banks TestBanks cycles through. The Relay and Bank fields
' carry the position from tick to tick, and AdvanceBank moves Bank on each time a pass wraps.
' NCDComponent1 must be assigned before the first tick, since Load starts the timer.
Imports System.IO.Ports

Public Class frmPWM8x_Quality
    ''' <summary>
    ''' Assigned from outside the form; every PWM write in the tick handler goes through it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Step counter for the current pass, from 0 to 8; steps 1 to 8 drive channels 0 to 7.
    ''' </summary>
    Dim Relay As Integer
    ''' <summary>
    ''' Current bank, from 1 to TestBanks.Value. It starts at 0 until a size button or AdvanceBank
    ''' sets it, and any value other than 1 writes level 0.
    ''' </summary>
    Dim Bank As Integer
    Dim Test85 As Boolean = False
    Dim Test86 As Boolean = False

    ''' <summary>
    ''' Closing, leaving and losing focus all stop the timer, so the tick handler stops sending PWM
    ''' writes while the form is not in use.
    ''' </summary>
    Private Sub frmProXR_Quality_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub

    Private Sub frmProXR_Quality_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Timer1.Enabled = False
    End Sub

    Private Sub ProXR_Quality_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Selecting eight channels resets the test to a single bank at bank 1 and enables GroupBox1.
    ''' The 1, 2 and 4 channel buttons do the same but disable it. CheckedChanged also fires on the
    ''' button being unchecked, which repeats the reset.
    ''' </summary>
    Private Sub Relay8_CheckedChanged(sender As Object, e As EventArgs) Handles Relay8.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = True
    End Sub

    Private Sub Relay4_CheckedChanged(sender As Object, e As EventArgs) Handles Relay4.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    Private Sub Relay2_CheckedChanged(sender As Object, e As EventArgs) Handles Relay2.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    Private Sub Relay1_CheckedChanged(sender As Object, e As EventArgs) Handles Relay1.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub


    ''' <summary>
    ''' Each result label toggles between PASS in green and FAIL in red, so the operator records
    ''' each check by clicking.
    ''' </summary>
    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        If Label4.Text = "FAIL" Then
            Label4.Text = "PASS"
            Label4.ForeColor = Color.Green
        Else
            Label4.Text = "FAIL"
            Label4.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' The interval is 20 ms per step, so a value of 10 gives 200 ms. A value of 0 would give an
    ''' interval the WinForms Timer rejects, so the minimum must stay at 1 or more.
    ''' </summary>
    Private Sub TestSpeed_Scroll(sender As Object, e As ScrollEventArgs) Handles TestSpeed.Scroll
        Label1.Text = TestSpeed.Value.ToString
        Timer1.Interval = (TestSpeed.Value * 20)
    End Sub

    Private Sub TestSpeed_ValueChanged(sender As Object, e As EventArgs) Handles TestSpeed.ValueChanged
        Label1.Text = TestSpeed.Value.ToString
        Timer1.Interval = (TestSpeed.Value * 20)
    End Sub

    Private Sub TestBanks_Scroll(sender As Object, e As ScrollEventArgs) Handles TestBanks.Scroll
        lb1.Text = TestBanks.Value.ToString
    End Sub

    Private Sub TestBanks_ValueChanged(sender As Object, e As EventArgs) Handles TestBanks.ValueChanged
        lb1.Text = TestBanks.Value.ToString
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        If Label6.Text = "FAIL" Then
            Label6.Text = "PASS"
            Label6.ForeColor = Color.Green
        Else
            Label6.Text = "FAIL"
            Label6.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click
        If Label9.Text = "FAIL" Then
            Label9.Text = "PASS"
            Label9.ForeColor = Color.Green
        Else
            Label9.Text = "FAIL"
            Label9.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        If Label11.Text = "FAIL" Then
            Label11.Text = "PASS"
            Label11.ForeColor = Color.Green
        Else
            Label11.Text = "FAIL"
            Label11.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Turning the timer off here and back on at the end restarts the countdown, so the
        ' interval is measured from the end of this work.
        Timer1.Enabled = False
        ' Pause is detected only by the button text, which must match the text set in Pause_Click
        ' exactly. While paused, the timer keeps ticking without writing.
        If Pause.Text = "Resume PWM Test" Then
            Timer1.Enabled = True
            Exit Sub
        End If
        ' With eight channels, Relay runs 1 to 8, then wraps to 0 and advances the bank.
        Relay = Relay + 1
        If Relay > 8 Then
            Relay = 0
            AdvanceBank()
        End If
        ' The narrower sizes wrap earlier. For two channels, ticks give Relay 1, 2, then 3 becomes
        ' 0 and the bank advances.
        If Relay1.Checked = True And Relay > 1 Then
            Relay = 0
            AdvanceBank()
        End If
        If Relay2.Checked = True And Relay > 2 Then
            Relay = 0
            AdvanceBank()
        End If
        If Relay4.Checked = True And Relay > 4 Then
            Relay = 0
            AdvanceBank()
        End If
        Dim tmp As Integer = 0
        If Relay = 0 Then tmp = 0
        If Relay = 1 Then tmp = 1
        If Relay = 2 Then tmp = 2
        If Relay = 3 Then tmp = 4
        If Relay = 4 Then tmp = 8
        If Relay = 5 Then tmp = 16
        If Relay = 6 Then tmp = 32
        If Relay = 7 Then tmp = 64
        If Relay = 8 Then tmp = 128
        ' Relay 0 clamps to channel 0, so after each wrap channel 0 is written again before step
        ' 1.
        Dim tmp2 As Integer = Relay - 1
        If tmp2 < 0 Then tmp2 = 0
        ' Only bank 1 drives the channel at full level 255. Every other bank writes 0, so the
        ' outputs change only during bank 1.
        If Bank = 1 Then
            NCDComponent1.PWM.SetLevel(tmp2, 255)
        Else
            NCDComponent1.PWM.SetLevel(tmp2, 0)
        End If
        Timer1.Enabled = True
    End Sub

    Public Sub AdvanceBank()
        ' With TestSelected checked, Bank is pinned to the highest bank instead of cycling.
        If TestSelected.Checked = True Then
            Bank = TestBanks.Value
            Exit Sub
        End If
        ' Otherwise Bank cycles, for example 3 → 4 → back to 1 when TestBanks is 3. With one bank
        ' it stays unchanged.
        If TestBanks.Value > 1 Then
            Bank = Bank + 1
            If Bank > TestBanks.Value Then Bank = 1
        End If
    End Sub

    ''' <summary>
    ''' Sets all six result labels back to FAIL and clears both test flags for a new unit.
    ''' </summary>
    Private Sub Reset_Click(sender As Object, e As EventArgs) Handles Reset.Click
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

    Private Sub frmProXR_Quality_LostFocus(sender As Object, e As EventArgs) Handles MyBase.LostFocus
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' The 16 to 64 channel buttons set the bank count from 2 to 8 but leave Bank and GroupBox1
    ''' unchanged.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles Relay16.CheckedChanged
        TestBanks.Value = 2
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles Relay24.CheckedChanged
        TestBanks.Value = 3
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles Relay32.CheckedChanged
        TestBanks.Value = 4
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles Relay40.CheckedChanged
        TestBanks.Value = 5
    End Sub

    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles Relay48.CheckedChanged
        TestBanks.Value = 6
    End Sub

    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles Relay56.CheckedChanged
        TestBanks.Value = 7
    End Sub

    Private Sub RadioButton7_CheckedChanged(sender As Object, e As EventArgs) Handles Relay64.CheckedChanged
        TestBanks.Value = 8
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        If Label14.Text = "FAIL" Then
            Label14.Text = "PASS"
            Label14.ForeColor = Color.Green
        Else
            Label14.Text = "FAIL"
            Label14.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Toggles the text that Timer1_Tick checks. Resuming continues from the saved Relay and Bank.
    ''' </summary>
    Private Sub Pause_Click(sender As Object, e As EventArgs) Handles Pause.Click
        If Pause.Text = "Pause PWM Test" Then
            Pause.Text = "Resume PWM Test"
        Else
            Pause.Text = "Pause PWM Test"
        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
