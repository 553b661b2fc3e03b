' Drives a relay board through a timed sequence so an operator can watch each output and mark the
' results by hand. Timer1 is the engine: each tick steps a relay counter, moves the bank counter
' through AdvanceBank when that counter wraps, and sends a three-byte command through
' NCDComponent1. The radio buttons pick the board size, which sets the TestBanks slider, and the
' TestSpeed slider sets the tick period. Focus and close events stop or restart the timer, Pause
' holds it, and the result labels toggle between PASS and FAIL until Reset.
Imports NCD
Public Class frmR1xR2x_Quality
    ''' <summary>
    ''' Relay is stepped on every tick. Bank is kept by AdvanceBank and the small-board handlers,
    ''' and stays 0 until one of them runs.
    ''' </summary>
    Dim Relay, Bank As Integer
    Dim Test85 As Boolean = False
    Dim Test86 As Boolean = False
    ''' <summary>
    ''' Must be assigned before the form is shown, because Load starts the timer and every tick
    ''' writes through this component.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    Private Sub frmProXR_Quality_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub

    Private Sub frmProXR_Quality_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Timer1.Enabled = False
    End Sub

    Private Sub ProXR_Quality_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Only the 8-relay choice enables GroupBox1; the 4, 2 and 1 relay choices disable it. All four
    ''' reset Bank to 1 so bank cycling restarts from the first bank.
    ''' </summary>
    Private Sub Relay8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay8.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = True
    End Sub

    Private Sub Relay4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay4.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    Private Sub Relay2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay2.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False

    End Sub

    Private Sub Relay1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1.CheckedChanged
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' The operator records a result by clicking. Any text other than FAIL, such as the initial
    ''' designer text, becomes FAIL on the first click.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        If Label4.Text = "FAIL" Then
            Label4.Text = "PASS"
            Label4.ForeColor = Color.Green
        Else
            Label4.Text = "FAIL"
            Label4.ForeColor = Color.Red
        End If
    End Sub

    Private Sub TestSpeed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TestSpeed.Scroll
        Label1.Text = TestSpeed.Value.ToString
        ' Each slider step is 20 ms, so a value of 25 gives a 500 ms tick.
        Timer1.Interval = TestSpeed.Value * 20

    End Sub

    Private Sub TestSpeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestSpeed.ValueChanged
        Label1.Text = TestSpeed.Value.ToString
        Timer1.Interval = TestSpeed.Value * 20
    End Sub

    Private Sub TestBanks_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TestBanks.Scroll
        lb1.Text = TestBanks.Value.ToString
    End Sub

    Private Sub TestBanks_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestBanks.ValueChanged
        lb1.Text = TestBanks.Value.ToString
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If Label6.Text = "FAIL" Then
            Label6.Text = "PASS"
            Label6.ForeColor = Color.Green
        Else
            Label6.Text = "FAIL"
            Label6.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If Label9.Text = "FAIL" Then
            Label9.Text = "PASS"
            Label9.ForeColor = Color.Green
        Else
            Label9.Text = "FAIL"
            Label9.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        If Label11.Text = "FAIL" Then
            Label11.Text = "PASS"
            Label11.ForeColor = Color.Green
        Else
            Label11.Text = "FAIL"
            Label11.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is off while the handler runs and is re-enabled only at its end, so the next
        ' interval is counted from the end of this tick.
        Timer1.Enabled = False

        ' This string must match the text set in Pause_Click. Leaving here keeps the timer off
        ' until Pause_Click or an Activated/Enter event enables it again.
        If Pause.Text = "Resume Relay Test" Then
            Exit Sub
        End If

        ' With Relay1 checked the counter runs 0,1,0,1. With Relay2 it runs 0,1,2,0: for example,
        ' Relay 2 becomes 3, which is over 2, so it resets to 0 and AdvanceBank runs.
        Relay = Relay + 1
        If Relay1.Checked = True Then
            If Relay > 1 Then
                Relay = 0
                AdvanceBank()
            End If
        End If

        If Relay2.Checked = True Then
            If Relay > 2 Then
                Relay = 0
                AdvanceBank()
            End If
        End If

        ' IRelay starts at 0 on each call, so a Relay value above 2 sends 0. Such values occur
        ' when neither Relay1 nor Relay2 is checked.
        Dim IRelay As Integer

        If Relay = 0 Then IRelay = 0
        If Relay = 1 Then IRelay = 1
        If Relay = 2 Then IRelay = 2

        ' The form is repainted before the serial write, so the display is current when the relay
        ' changes.
        Refresh()
        NCDComponent1.Purge()
        ' The command is always the fixed bytes 254 and 6 followed by the relay index 0, 1 or 2.
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(6)
        NCDComponent1.WriteByte(IRelay)

        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Called from Timer1_Tick only when the relay counter wraps. With TestSelected checked, Bank
    ''' is pinned to the slider value. Otherwise it cycles 1..TestBanks.Value, so with 3 banks it
    ''' goes 1,2,3,1. With one bank, Bank is left unchanged.
    ''' </summary>
    Public Sub AdvanceBank()
        If TestSelected.Checked = True Then
            Bank = TestBanks.Value
            Exit Sub
        End If

        If TestBanks.Value > 1 Then
            Bank = Bank + 1
            If Bank > TestBanks.Value Then Bank = 1
        End If
    End Sub
    ''' <summary>
    ''' Every result label goes back to FAIL in red, including Label3, and both Test flags are
    ''' cleared.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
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

    ''' <summary>
    ''' The sequence stops whenever the form loses focus and restarts through the Activated/Enter
    ''' handler below.
    ''' </summary>
    Private Sub frmProXR_Quality_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' The Pause state is not checked here; a paused test re-enables the timer, but its next tick
    ''' exits at once.
    ''' </summary>
    Private Sub frmProXR_Quality_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Enter
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Each bank is 8 relays, so 16 relays gives 2 banks, and so on up to 64 relays and 8 banks.
    ''' Unlike the small-board handlers, these leave Bank and GroupBox1 as they were.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay16.CheckedChanged
        TestBanks.Value = 2
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay24.CheckedChanged
        TestBanks.Value = 3

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay32.CheckedChanged
        TestBanks.Value = 4
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay40.CheckedChanged
        TestBanks.Value = 5

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay48.CheckedChanged
        TestBanks.Value = 6

    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay56.CheckedChanged
        TestBanks.Value = 7

    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay64.CheckedChanged
        TestBanks.Value = 8

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        If Label14.Text = "FAIL" Then
            Label14.Text = "PASS"
            Label14.ForeColor = Color.Green
        Else
            Label14.Text = "FAIL"
            Label14.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Pausing only changes the button text. The stop happens at the next tick, which reads that
    ''' text. Resuming re-enables the timer directly.
    ''' </summary>
    Private Sub Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause.Click
        If Pause.Text = "Pause Relay Test" Then
            Pause.Text = "Resume Relay Test"
        Else
            Pause.Text = "Pause Relay Test"
            Timer1.Enabled = True
        End If

    End Sub
End Class
