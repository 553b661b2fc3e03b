' Drives an interactive quality test of a 64-input scanning board. A timer repeatedly queries the
' device, lights eight indicators from the reply bitmask, and marks each input passed when it is
' the only one active or failed when several are active together. Load builds the ordered control
' list InputArray and clears the per-bank pass flags. Each Timer1 tick then checks the two
' handshake replies, advances Bank, reads that bank and ends the dialog once every required bank
' has passed. The radio-button and slider handlers set MaxRelays, Bank and the tick interval that
' the tick reads, and the label click handlers let the operator flip manual PASS/FAIL verdicts.
Imports ConfigurationUtility.NCDLib
Imports NCD
Partial Public Class frmSCAN_Quality
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops polling before the form goes away, so no tick talks to the device during teardown.
    ''' </summary>
    Private Sub frmProXR_Quality_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub


    ''' <summary>
    ''' Besides stopping the timer, clears both reply flags, so the handshake check must see 85 and
    ''' 86 again when testing resumes.
    ''' </summary>
    Private Sub frmProXR_Quality_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

        Timer1.Enabled = False
        Test85 = False
        Test86 = False
    End Sub

    ''' <summary>
    ''' Resets test state and builds the lookup used by the tick. PASSBank slots 1 to 10 are
    ''' cleared, though the tick reads at most slots 1 to 8.
    ''' </summary>
    Private Sub ProXR_Quality_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        For i = 1 To 10
            PASSBank(i) = False
        Next

        Timer1.Enabled = True
        Test85 = False
        Test86 = False

        ' The list index equals the input number. R0 sits at index 0 and is never touched by the
        ' loops, so input n is InputArray(n) for n from 1 to 64, and the order of the Add calls
        ' must not change.
        InputArray = New ArrayList

        InputArray.Add(R0)
        InputArray.Add(R1)
        InputArray.Add(R2)
        InputArray.Add(R3)
        InputArray.Add(R4)
        InputArray.Add(R5)
        InputArray.Add(R6)
        InputArray.Add(R7)
        InputArray.Add(R8)
        InputArray.Add(R9)

        InputArray.Add(R10)
        InputArray.Add(R11)
        InputArray.Add(R12)
        InputArray.Add(R13)
        InputArray.Add(R14)
        InputArray.Add(R15)
        InputArray.Add(R16)
        InputArray.Add(R17)
        InputArray.Add(R18)
        InputArray.Add(R19)

        InputArray.Add(R20)
        InputArray.Add(R21)
        InputArray.Add(R22)
        InputArray.Add(R23)
        InputArray.Add(R24)
        InputArray.Add(R25)
        InputArray.Add(R26)
        InputArray.Add(R27)
        InputArray.Add(R28)
        InputArray.Add(R29)

        InputArray.Add(R30)
        InputArray.Add(R31)
        InputArray.Add(R32)
        InputArray.Add(R33)
        InputArray.Add(R34)
        InputArray.Add(R35)
        InputArray.Add(R36)
        InputArray.Add(R37)
        InputArray.Add(R38)
        InputArray.Add(R39)

        InputArray.Add(R40)
        InputArray.Add(R41)
        InputArray.Add(R42)
        InputArray.Add(R43)
        InputArray.Add(R44)
        InputArray.Add(R45)
        InputArray.Add(R46)
        InputArray.Add(R47)
        InputArray.Add(R48)
        InputArray.Add(R49)

        InputArray.Add(R50)
        InputArray.Add(R51)
        InputArray.Add(R52)
        InputArray.Add(R53)
        InputArray.Add(R54)
        InputArray.Add(R55)
        InputArray.Add(R56)
        InputArray.Add(R57)
        InputArray.Add(R58)
        InputArray.Add(R59)


        InputArray.Add(R60)
        InputArray.Add(R61)
        InputArray.Add(R62)
        InputArray.Add(R63)
        InputArray.Add(R64)


        ' Puts each input back to its number in black, replacing any PASS or FAIL text. Refresh
        ' repaints at each step, so the labels visibly reset one by one.
        For a = 1 To 64
            InputArray(a).Forecolor = Color.Black
            InputArray(a).text = a.ToString
            Me.Refresh()
        Next


        VisualUpdate()
        TestRelay(RelayUnderTest)
    End Sub


    ''' <summary>
    ''' Selecting 8 enables GroupBox1, while the other sizes disable it. Each option resets both the
    ''' slider and Bank to bank 1, because assigning TestBanks.Value raises ValueChanged only when
    ''' the value actually changes. Exceptions from VisualUpdate are discarded, so the mode change
    ''' itself still takes effect.
    ''' </summary>
    Private Sub Relay8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay8.CheckedChanged

        MaxRelays = 8
        TestBanks.Value = 1
        Bank = 1
        GroupBox1.Enabled = True
        Try
            VisualUpdate()
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same reset as the 8 option, but with MaxRelays set to 4 and GroupBox1 disabled.
    ''' </summary>
    Private Sub Relay4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay4.CheckedChanged

        MaxRelays = 4
        TestBanks.Value = 1
        Bank = 1

        GroupBox1.Enabled = False
        Try
            VisualUpdate()
        Catch
        End Try

    End Sub
    Private Sub Relay2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay2.CheckedChanged

        MaxRelays = 2
        TestBanks.Value = 1
        Bank = 1

        GroupBox1.Enabled = False
        Try
            VisualUpdate()
        Catch
        End Try

    End Sub

    Private Sub Relay1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Relay1.CheckedChanged


        MaxRelays = 1
        TestBanks.Value = 1
        Bank = 1

        GroupBox1.Enabled = False
        Try
            VisualUpdate()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Operator override for one verdict. A click turns FAIL into a green PASS, and any other text,
    ''' including the initial one, into a red FAIL.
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

    ''' <summary>
    ''' The slider value scales the tick period by 20 ms, so a value of 10 gives a 200 ms interval.
    ''' Both Scroll and ValueChanged apply it, so mouse, keyboard and code changes all take effect.
    ''' </summary>
    Private Sub TestSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TestSpeed.Scroll

        Label1.Text = TestSpeed.Value.ToString

        Timer1.Interval = TestSpeed.Value * 20

    End Sub
    Private Sub TestSpeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestSpeed.ValueChanged

        Label1.Text = TestSpeed.Value.ToString

        Timer1.Interval = TestSpeed.Value * 20

    End Sub
    ''' <summary>
    ''' Keeps Bank, which the tick and PASS use to pick the eight inputs, equal to the slider.
    ''' </summary>
    Private Sub TestBanks_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TestBanks.Scroll
        lb1.Text = TestBanks.Value.ToString
        Bank = TestBanks.Value
    End Sub
    Private Sub TestBanks_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestBanks.ValueChanged

        lb1.Text = TestBanks.Value.ToString
        Bank = TestBanks.Value


    End Sub

    ''' <summary>
    ''' Same PASS/FAIL toggle as Label4, for another manual verdict.
    ''' </summary>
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
    ''' <summary>
    ''' Disabling the timer first keeps the blocking device reads from being re-entered by a further
    ''' tick. It is turned back on at the end.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        Timer1.Enabled = False


        ' Once Label3 shows PASS, the handshake query is skipped for the rest of the session.
        If Label3.Text = "PASS" Then
            GoTo skip1
        End If

        ' Sends the two-byte command and reads one reply. The flags persist across ticks, so 85
        ' and 86 may arrive on different ticks, and Label3 passes only after both have been seen.
        WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21)
        Dim Response1 As Integer = ReadByteAPI(NCDComponent1, UsingAPI)


        If Response1 = 85 Then
            Test85 = True
        End If
        If Response1 = 86 Then
            Test86 = True
        End If


        If Test85 = True And Test86 = True Then
            Label3.Text = "PASS"
            Label3.ForeColor = Color.Green
        End If


skip1:


        ' AdvanceBank runs before the read, so the bank queried and Start below both use the
        ' updated Bank.
        AdvanceBank()

        ' The device numbers banks from zero, so bank 1 is sent as 0.
        WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HAF, CByte(Bank - 1))


        Dim response As Integer = ReadByteAPI(NCDComponent1, UsingAPI)


        ' Each reply bit drives one indicator, from bit 0 for SCAN1 to bit 7 for SCAN8. A reply of
        ' -1 has all bits set and lights all eight red.
        If response And 1 Then
            SCAN1.BackColor = Color.Red
        Else
            SCAN1.BackColor = Color.White
        End If

        If response And 2 Then
            SCAN2.BackColor = Color.Red
        Else
            SCAN2.BackColor = Color.White
        End If

        If response And 4 Then
            SCAN3.BackColor = Color.Red
        Else
            SCAN3.BackColor = Color.White
        End If

        If response And 8 Then
            SCAN4.BackColor = Color.Red
        Else
            SCAN4.BackColor = Color.White
        End If

        If response And 16 Then
            SCAN5.BackColor = Color.Red
        Else
            SCAN5.BackColor = Color.White
        End If

        If response And 32 Then
            SCAN6.BackColor = Color.Red
        Else
            SCAN6.BackColor = Color.White
        End If

        If response And 64 Then
            SCAN7.BackColor = Color.Red
        Else
            SCAN7.BackColor = Color.White
        End If

        If response And 128 Then
            SCAN8.BackColor = Color.Red
        Else
            SCAN8.BackColor = Color.White
        End If


        ' Gives the first input of the current bank. Bank 3 yields 3*8-8+1 = 17, so that bank
        ' covers inputs 17 to 24.
        Dim Start As Integer = (Bank * 8) - 8 + 1

        ' A single active bit counts as a clean press of one input. In each check the comparison
        ' is evaluated first, and its True converts to -1, so the bitwise And keeps the tested
        ' bit. For example, a reply of 4 on bank 3 passes input 19 unless it already reads PASS.
        If response = 1 Or response = 2 Or response = 4 Or response = 8 Or response = 16 Or response = 32 Or response = 64 Or response = 128 Then
            If InputArray(Start).Text <> "PASS" And response And 1 Then
                PASS(Start)
            End If
            If InputArray(Start + 1).Text <> "PASS" And response And 2 Then
                PASS(Start + 1)
            End If
            If InputArray(Start + 2).Text <> "PASS" And response And 4 Then
                PASS(Start + 2)
            End If
            If InputArray(Start + 3).Text <> "PASS" And response And 8 Then
                PASS(Start + 3)
            End If
            If InputArray(Start + 4).Text <> "PASS" And response And 16 Then
                PASS(Start + 4)
            End If
            If InputArray(Start + 5).Text <> "PASS" And response And 32 Then
                PASS(Start + 5)
            End If
            If InputArray(Start + 6).Text <> "PASS" And response And 64 Then
                PASS(Start + 6)
            End If
            If InputArray(Start + 7).Text <> "PASS" And response And 128 Then
                PASS(Start + 7)
            End If

        Else

            ' All eight bits active marks the whole bank with FAIL_Fast and plays the failure
            ' sound once for the bank rather than once per input.
            If response = 255 Then
                FAIL_Fast(Start)
                FAIL_Fast(Start + 1)
                FAIL_Fast(Start + 2)
                FAIL_Fast(Start + 3)
                FAIL_Fast(Start + 4)
                FAIL_Fast(Start + 5)
                FAIL_Fast(Start + 6)
                FAIL_Fast(Start + 7)

                SoundFAIL()
            End If

            ' A reply of 0 clears the background of all 64 inputs across every bank but leaves
            ' their text, so earlier PASS labels stay readable.
            If response = 0 Then

                For a = 1 To 64
                    InputArray(a).BackColor = Color.White
                Next

            End If

            ' Any other multi-bit reply hands each active input to FAIL. A reply of -1 is excluded
            ' here, so it only affects the indicators.
            If response <> 0 And response <> -1 And response <> 255 Then
                If response And 1 Then
                    FAIL(Start)
                End If
                If response And 2 Then
                    FAIL(Start + 1)
                End If
                If response And 4 Then
                    FAIL(Start + 2)
                End If
                If response And 8 Then
                    FAIL(Start + 3)
                End If
                If response And 16 Then
                    FAIL(Start + 4)
                End If
                If response And 32 Then
                    FAIL(Start + 5)
                End If
                If response And 64 Then
                    FAIL(Start + 6)
                End If
                If response And 128 Then
                    FAIL(Start + 7)
                End If

            End If




        End If

        ' Completion needs the handshake pass plus every bank up to MaxRelays/8; for example, 32
        ' relays requires banks 1 to 4. Only 16, 32, 48 and 64 are checked, so any other MaxRelays
        ' value never ends the test here. Setting DialogResult closes the form when it was shown
        ' with ShowDialog.
        If Label3.Text = "PASS" Then

            If MaxRelays = 16 Then
                If PASSBank(1) And PASSBank(2) Then
                    SoundFinished()
                    Me.DialogResult = DialogResult.Cancel
                End If
            End If
            If MaxRelays = 32 Then
                If PASSBank(1) And PASSBank(2) And PASSBank(3) And PASSBank(4) Then
                    SoundFinished()
                    Me.DialogResult = DialogResult.Cancel
                End If
            End If
            If MaxRelays = 48 Then
                If PASSBank(1) And PASSBank(2) And PASSBank(3) And PASSBank(4) And PASSBank(5) And PASSBank(6) Then
                    SoundFinished()
                    Me.DialogResult = DialogResult.Cancel
                End If
            End If
            If MaxRelays = 64 Then
                If PASSBank(1) And PASSBank(2) And PASSBank(3) And PASSBank(4) And PASSBank(5) And PASSBank(6) And PASSBank(7) And PASSBank(8) Then
                    SoundFinished()
                    Me.DialogResult = DialogResult.Cancel
                End If
            End If
        End If
        Timer1.Enabled = True


    End Sub


    ''' <summary>
    ''' Marks one input as passed and plays the pass sound, then checks whether all eight inputs of
    ''' the current Bank read PASS. If so, it records PASSBank(Bank) and plays SoundSkip. The bank
    ''' check uses Bank rather than Value, so it relies on Value lying in the current bank, as the
    ''' tick ensures.
    ''' </summary>
    Sub PASS(ByVal Value As Integer)
        Dim Start As Integer

        InputArray(Value).BackColor = Color.BlueViolet
        InputArray(Value).ForeColor = Color.Blue
        InputArray(Value).Text = "PASS"
        SoundPASS()

        Start = (Bank * 8) - 8 + 1
        If InputArray(Start).Text = "PASS" Then
            If InputArray(Start + 1).Text = "PASS" Then
                If InputArray(Start + 2).Text = "PASS" Then
                    If InputArray(Start + 3).Text = "PASS" Then
                        If InputArray(Start + 4).Text = "PASS" Then
                            If InputArray(Start + 5).Text = "PASS" Then
                                If InputArray(Start + 6).Text = "PASS" Then
                                    If InputArray(Start + 7).Text = "PASS" Then
                                        PASSBank(Bank) = True
                                        SoundSkip()
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Marks an input failed without sound, so the caller can play a single failure sound for a
    ''' batch. The "FAIL!" text never equals "PASS", so a later single-bit reply can still pass that
    ''' input.
    ''' </summary>
    Sub FAIL_Fast(ByVal Value As Integer)

        InputArray(Value).BackColor = Color.DarkRed
        InputArray(Value).ForeColor = Color.Red
        InputArray(Value).Text = "FAIL!"

    End Sub


End Class
