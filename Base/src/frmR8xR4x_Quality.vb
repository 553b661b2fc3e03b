' Runs a relay chase test on a relay controller and lets an operator record pass or fail marks by
' hand. Timer1 drives the test. Each tick moves Relay one position, wraps it at the selected bank
' width, and calls AdvanceBank on each wrap. It then sends a one-bit pattern through
' NCDComponent1.R8xPro. Radio buttons set the relays per bank and the number of banks. The Pause
' button's caption is the pause state, which the tick reads. Focus and lifecycle events start and
' stop the timer, and NCDComponent1 must be assigned before the first tick.
Imports NCD

Public Class frmR8xR4x_Quality
    ''' <summary>
    ''' Used on every tick with no Nothing check, so the caller must set it before the form is
    ''' shown.
    ''' </summary>
    Public NCDComponent1 As NCDComponent
    ''' <summary>
    ''' Relay position, from 0 (all relays off) to the bank width (at most 8).
    ''' </summary>
    Private Relay As Integer
    ''' <summary>
    ''' Current bank, kept between 1 and TestBanks.Value by AdvanceBank.
    ''' </summary>
    Private Bank As Integer
    Private Test85 As Boolean = False
    Private Test86 As Boolean = False

    Private Sub frmProXR_Quality_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub

    Private Sub frmProXR_Quality_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Timer1.Enabled = False
    End Sub


    Private Sub ProXR_Quality_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub


    ''' <summary>
    ''' These handlers also run when a button is unchecked. They force a single bank and restart the
    ''' bank count, and only 8-relay mode enables GroupBox1.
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
    ''' The caption is the stored result, so any text other than "FAIL" flips to FAIL.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click
        If Label4.Text = "FAIL" Then
            Label4.Text = "PASS"
            Label4.ForeColor = Color.Green
        Else
            Label4.Text = "FAIL"
            Label4.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Each step of the slider adds 20 ms, so a value of 10 gives a 200 ms tick. A value of 0 would
    ''' set Interval to 0, which the WinForms Timer rejects, so the slider's minimum must stay at
    ''' least 1.
    ''' </summary>
    Private Sub TestSpeed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TestSpeed.Scroll
        Label1.Text = TestSpeed.Value.ToString
        Timer1.Interval = TestSpeed.Value * 20
    End Sub

    ''' <summary>
    ''' Mirrors the Scroll handler so the label and interval also follow changes made in code.
    ''' </summary>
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

    Private Sub Label6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Click
        If Label6.Text = "FAIL" Then
            Label6.Text = "PASS"
            Label6.ForeColor = Color.Green
        Else
            Label6.Text = "FAIL"
            Label6.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label9.Click
        If Label9.Text = "FAIL" Then
            Label9.Text = "PASS"
            Label9.ForeColor = Color.Green
        Else
            Label9.Text = "FAIL"
            Label9.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Label11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.Click
        If Label11.Text = "FAIL" Then
            Label11.Text = "PASS"
            Label11.ForeColor = Color.Green
        Else
            Label11.Text = "FAIL"
            Label11.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped while the tick runs, so a slow device write cannot overlap the next
    ''' tick. It is turned back on only at the end, which means a paused test leaves it off.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Count As Integer
        Timer1.Enabled = False
        If Pause.Text = "Resume Relay Test" Then
            Exit Sub
        End If
        ' Example with Relay4 checked: positions go 1, 2, 3, 4, then 5. Five is reset to 0, the
        ' bank advances, and all relays go off before the next cycle.
        Relay += 1
        If Relay > 8 Then
            Relay = 0
            AdvanceBank()
        End If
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
        If Relay4.Checked = True Then
            If Relay > 4 Then
                Relay = 0
                AdvanceBank()
            End If
        End If
        ' Maps position n to bit n-1, for example position 3 to 4 and position 8 to 128, so only
        ' one relay is on at a time.
        If Relay = 0 Then
            Count = 0 'All OFF
        End If
        If Relay = 1 Then
            Count = 1
        End If
        If Relay = 2 Then
            Count = 2
        End If
        If Relay = 3 Then
            Count = 4
        End If
        If Relay = 4 Then
            Count = 8
        End If
        If Relay = 5 Then
            Count = 16
        End If
        If Relay = 6 Then
            Count = 32
        End If
        If Relay = 7 Then
            Count = 64
        End If
        If Relay = 8 Then
            Count = 128
        End If
        ' Count is at most 128, so the conversion to Byte cannot overflow.
        NCDComponent1.R8xPro.SetRelayStatus(CType(Count, Byte))
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' With TestSelected checked, Bank is pinned to the chosen bank. Otherwise it cycles, for
    ''' example 1, 2, 3, 1 when TestBanks is 3. With one bank, Bank is left unchanged.
    ''' </summary>
    Public Sub AdvanceBank()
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
    ''' Clears the two test flags and returns all six result labels to FAIL in red.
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

    Private Sub frmProXR_Quality_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Restarting here does not override a pause, because the next tick sees the caption and stops
    ''' the timer again.
    ''' </summary>
    Private Sub frmProXR_Quality_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Enter
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the bank count at eight relays per bank, so 16 relays gives 2 banks and 64 gives 8.
    ''' Bank and GroupBox1 are left as they are.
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
    ''' Pausing only changes the caption, and the next tick stops the timer. Resuming has to restart
    ''' the timer, because the paused tick left it off.
    ''' </summary>
    Private Sub Pause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pause.Click
        If Pause.Text = "Pause Relay Test" Then
            Pause.Text = "Resume Relay Test"
        Else
            Pause.Text = "Pause Relay Test"
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
