' Shows relay test results on the form, picks which bank of relays to test next, and sizes the
' display to the selected relay count. The relay-count radio handlers set TestBanks and MaxRelays
' together, then VisualUpdate shows or hides the 64 InputArray items and the extra labels to
' match. AdvanceBank reads TestSelected, TestBanks and PASSBank to move the shared Bank value. The
' Change button caption acts as the run/pause flag that Change_Click and the Activated handler
' check before turning Timer1 on. The Sound routines give audible cues with Console.Beep.
Partial Public Class frmSCAN_Quality
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Value indexes InputArray directly, so it must be a position the collection holds; the rest
    ''' of this class uses 1 to 64. SoundFAIL also refreshes the form after its beep.
    ''' </summary>
    Public Sub FAIL(ByVal Value As Integer)
        InputArray.Item(Value).BackColor = Color.DarkRed
        InputArray.Item(Value).ForeColor = Color.Red
        InputArray.Item(Value).Text = "FAIL!"
        SoundFAIL()
    End Sub

    Public Sub AdvanceBank()


        ' A checked TestSelected pins Bank to the highest bank. Otherwise Bank steps forward and
        ' wraps: with TestBanks at 3, Bank 3 becomes 4, which is over the limit, so it becomes 1.
        If TestSelected.Checked = True Then
            Bank = TestBanks.Value
        Else
            If TestBanks.Value > 1 Then
                Bank = Bank + 1
                If Bank > TestBanks.Value Then
                    Bank = 1
                End If
            End If

            ' Only one passed bank is skipped. If PASSBank(1) and PASSBank(2) are both True,
            ' moving from bank 3 lands on 2 anyway. With a single bank, Bank+1 always wraps back
            ' to 1.
            If PASSBank(Bank) = True Then
                Bank = Bank + 1
                If Bank > TestBanks.Value Then Bank = 1
            End If
        End If
    End Sub


    ''' <summary>
    ''' Clears both Test flags and sets all six result labels to a red FAIL. The timer and the relay
    ''' inputs are left as they are.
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
    ''' Losing focus stops Timer1, and Activated restarts it only while the Change caption reads
    ''' "Change Boards". As a result, a pause set with the Change button survives switching windows.
    ''' </summary>
    Private Sub frmProXR_Quality_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Timer1.Enabled = False
    End Sub

    Private Sub frmProXR_Quality_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Enter
        If Change.Text = "Change Boards" Then Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Each relay-count handler keeps 8 relays per bank, from 16 relays on 2 banks up to 64 relays
    ''' on 8 banks. Any exception from VisualUpdate is discarded without notice.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay16.CheckedChanged
        TestBanks.Value = 2
        MaxRelays = 16
        Try
            VisualUpdate()
        Catch
        End Try
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay24.CheckedChanged
        TestBanks.Value = 3
        MaxRelays = 24
        Try
            VisualUpdate()
        Catch
        End Try
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay32.CheckedChanged
        TestBanks.Value = 4
        MaxRelays = 32
        Try
            VisualUpdate()
        Catch
        End Try
    End Sub
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay40.CheckedChanged
        TestBanks.Value = 5
        MaxRelays = 40
        Try
            VisualUpdate()
        Catch
        End Try
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay48.CheckedChanged
        TestBanks.Value = 6
        MaxRelays = 48
        Try
            VisualUpdate()
        Catch
        End Try
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay56.CheckedChanged
        TestBanks.Value = 7
        MaxRelays = 56
        Try
            VisualUpdate()
        Catch
        End Try
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay64.CheckedChanged
        TestBanks.Value = 8
        MaxRelays = 64
        Try
            VisualUpdate()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clicking this label flips it between PASS and FAIL by hand.
    ''' </summary>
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
    ''' The caption holds the state. Clicking "Change Boards" stops Timer1 and resets the results to
    ''' FAIL. Clicking "Resume Testing" restarts the timer.
    ''' </summary>
    Private Sub Change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Change.Click
        If Change.Text = "Change Boards" Then
            Change.Text = "Resume Testing"
            Timer1.Enabled = False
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
        Else
            Change.Text = "Change Boards"
            Timer1.Enabled = True
        End If
    End Sub

    Private Sub Automated_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TestSPDT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' This clears PASSBank 1 to 10, which is more entries than the 8 banks reachable here. Only
    ''' Label3 is reset, and input back colors, including DarkRed fails, are kept.
    ''' </summary>
    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click
        Dim X As Integer
        Test85 = False
        Test86 = False
        Label3.Text = "FAIL"
        Label3.ForeColor = Color.Red
        For X = 1 To 10
            PASSBank(X) = False
        Next
        For X = 1 To 64
            InputArray.Item(X).Forecolor = Color.Black
            InputArray.Item(X).text = X.ToString
        Next
    End Sub
    ''' <summary>
    ''' Restores every caption, which overwrites any "FAIL!", and turns only White or LightBlue
    ''' items back to White, so failed items stay DarkRed. For example, after TestRelay(5), a call
    ''' to TestRelay(6) whitens 5 and highlights 6.
    ''' </summary>
    Public Sub TestRelay(ByVal RelayNumber As Integer)
        Dim X As Integer
        For X = 1 To 64
            InputArray.Item(X).text = X.ToString
            If InputArray.Item(X).backcolor = Color.White Or InputArray.Item(X).backcolor = Color.LightBlue Then InputArray.Item(X).backcolor = Color.White
        Next
        InputArray.Item(RelayNumber).backcolor = Color.LightBlue
    End Sub
    ''' <summary>
    ''' With MaxRelays at 24, items 25 to 64 are hidden along with Labels 21 to 26. All captions and
    ''' text colors are reset first.
    ''' </summary>
    Public Sub VisualUpdate()
        Dim X As Integer
        For X = 1 To 64
            InputArray.Item(X).Forecolor = Color.Black
            InputArray.Item(X).text = X.ToString
        Next

        For X = 1 To 64
            If X > MaxRelays Then
                InputArray.Item(X).visible = False
            Else
                InputArray.Item(X).visible = True
            End If
        Next

        Me.Refresh()


        ' Each label pair appears at its own threshold: 32, 48 or 64 relays.
        If MaxRelays >= 32 Then
            Label21.Visible = True
            Label22.Visible = True
        Else
            Label21.Visible = False
            Label22.Visible = False
        End If
        If MaxRelays >= 48 Then
            Label23.Visible = True
            Label24.Visible = True
        Else
            Label23.Visible = False
            Label24.Visible = False
        End If

        If MaxRelays >= 64 Then
            Label25.Visible = True
            Label26.Visible = True
        Else
            Label25.Visible = False
            Label26.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' The Beep arguments are a frequency in hertz and a length in milliseconds. SoundFinished and
    ''' SoundSkip share the same pitch, but the finished tone lasts ten times longer.
    ''' </summary>
    Public Sub SoundFAIL()
        Console.Beep(400, 100)
        Refresh()
    End Sub
    Public Sub SoundPASS()
        Console.Beep()
    End Sub
    Public Sub SoundFinished()
        Console.Beep(1600, 1000)
    End Sub
    Public Sub SoundSkip()
        Console.Beep(1600, 100)
    End Sub
End Class
