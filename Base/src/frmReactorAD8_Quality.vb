' Runs a pass/fail check of an eight-channel analog input board. On each timer tick it reads
' channels 0 to 7 through NCDComponent1.Reactor, shows each raw count and its voltage, and records
' which test patterns it has seen. Polling starts when the form loads and stops when it closes,
' and each tick pauses the timer until its own work is done. The ten pattern flags are fields, so
' a result reached in any tick stays for the life of the form, and each matching label switches to
' PASS with a beep. When every label reads PASS, the form sets its DialogResult to Cancel.
Imports ConfigurationUtility

Public Class frmReactorAD8_Quality
    ''' <summary>
    ''' Must be assigned before the timer's first tick, since every tick reads through it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Latched test results. Timer1_Tick sets each one True when its pattern is read, and nothing
    ''' in this class sets them back to False, so a pass is kept even after the inputs change.
    ''' </summary>
    Dim AllUp, AllDown, Iso1, Iso2, Iso3, Iso4, Iso5, Iso6, Iso7, Iso8 As Boolean
    ''' <summary>
    ''' Handed to NCDLib.ReadByteAPI together with the component in GetByte.
    ''' </summary>
    Public UsingAPI As Boolean = False
    ''' <summary>
    ''' Writes each channel's raw count and voltage, taking the full scale from whichever resolution
    ''' option is checked. Example at 8 bits with a count of 128: 128 * 5 / 255 = 2.5098039..., Str
    ''' adds a leading space, Mid keeps seven characters, and the text becomes " 128  2.5098V".
    ''' </summary>
    Sub RefreshText()
        Dim scale As Integer
        If BIT8.Checked Then scale = 255
        If BIT10.Checked Then scale = 1023

        ADT1.Text = Str(AD1.Value) + " " + Mid$(Str(AD1.Value * (5 / scale)), 1, 7) + "V"
        ADT2.Text = Str(AD2.Value) + " " + Mid$(Str(AD2.Value * (5 / scale)), 1, 7) + "V"
        ADT3.Text = Str(AD3.Value) + " " + Mid$(Str(AD3.Value * (5 / scale)), 1, 7) + "V"
        ADT4.Text = Str(AD4.Value) + " " + Mid$(Str(AD4.Value * (5 / scale)), 1, 7) + "V"
        ADT5.Text = Str(AD5.Value) + " " + Mid$(Str(AD5.Value * (5 / scale)), 1, 7) + "V"
        ADT6.Text = Str(AD6.Value) + " " + Mid$(Str(AD6.Value * (5 / scale)), 1, 7) + "V"
        ADT7.Text = Str(AD7.Value) + " " + Mid$(Str(AD7.Value * (5 / scale)), 1, 7) + "V"
        ADT8.Text = Str(AD8.Value) + " " + Mid$(Str(AD8.Value * (5 / scale)), 1, 7) + "V"

        ' Refresh and DoEvents repaint the form at once, because the caller is still inside a
        ' timer tick.
        Me.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads one byte through NCDLib.ReadByteAPI and turns any negative result into 0, so callers
    ''' cannot tell a failed read from a real zero.
    ''' </summary>
    Function GetByte()
        Dim value
        value = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If value < 0 Then value = 0 ' This handles a read error
        Return value
    End Function

    ''' <summary>
    ''' Reads a high byte and then a low byte straight from the component and joins them. For
    ''' example, 3 then 232 gives 3 * 256 + 232 = 1000. A negative total is reported as 0.
    ''' </summary>
    Function GetWord()
        Dim value_hi As Integer
        Dim value_lo As Integer
        Dim value
        value_hi = NCDComponent1.ReadByte()
        value_lo = NCDComponent1.ReadByte()
        value = value_hi * 256 + value_lo
        If value < 0 Then value = 0 ' This handles a read error
        Return value
    End Function
    ''' <summary>
    ''' Sets every bar to a 0 to 1023 range for 10-bit readings, matching the 1023 full scale that
    ''' RefreshText uses.
    ''' </summary>
    Private Sub BIT10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT10.CheckedChanged
        AD1.Maximum = 1023
        AD2.Maximum = 1023
        AD3.Maximum = 1023
        AD4.Maximum = 1023
        AD5.Maximum = 1023
        AD6.Maximum = 1023
        AD7.Maximum = 1023
        AD8.Maximum = 1023
    End Sub

    ''' <summary>
    ''' Sets every bar to a 0 to 255 range for 8-bit readings, matching the 255 full scale in
    ''' RefreshText.
    ''' </summary>
    Private Sub BIT8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8.CheckedChanged
        AD1.Maximum = 255
        AD2.Maximum = 255
        AD3.Maximum = 255
        AD4.Maximum = 255
        AD5.Maximum = 255
        AD6.Maximum = 255
        AD7.Maximum = 255
        AD8.Maximum = 255
    End Sub

    ''' <summary>
    ''' While looping is checked, the resolution cannot be changed. Clearing it re-enables the
    ''' resolution options and all read buttons.
    ''' </summary>
    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
        If (chkLoop.Checked) Then
            BIT8.Enabled = False
            BIT10.Enabled = False
        Else
            BIT8.Enabled = True
            BIT10.Enabled = True
            EnableInterface()
        End If
    End Sub

    ''' <summary>
    ''' Turns off the eight numbered buttons and both read buttons. EnableInterface is its exact
    ''' reverse.
    ''' </summary>
    Sub DisableInterface()
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        btnReadOneInput.Enabled = False
        btnRead8.Enabled = False

    End Sub

    Sub EnableInterface()
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        btnReadOneInput.Enabled = True
        btnRead8.Enabled = True

    End Sub

    ''' <summary>
    ''' Stops polling so that no further tick reads the board while the form closes.
    ''' </summary>
    Private Sub frmAD8_Quality_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Starts polling. The first read happens on the timer's first tick, not here.
    ''' </summary>
    Private Sub frmAD8_Quality_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is stopped for the whole tick so a slow read, or the DoEvents in RefreshText,
        ' cannot start a second tick on top of this one. It is restarted at the end of the tick
        ' while the form is shown.
        Timer1.Enabled = False
        Dim ad As Integer
        Dim adc1 As Integer
        Dim adc2 As Integer
        Dim adc3 As Integer
        Dim adc4 As Integer
        Dim adc5 As Integer
        Dim adc6 As Integer
        Dim adc7 As Integer
        ' Getvals becomes True only when all eight channels read without error in this tick.
        ' PullDown is not kept between ticks and is True only when this tick saw every channel
        ' high.
        Dim Getvals As Boolean = False
        Dim PullDown As Boolean = False

        ' Channels are read in order from 0 to 7, with a Purge before each read. A negative value
        ' from any read stops the chain, so the bars, text and flags keep their previous state for
        ' this tick.
        NCDComponent1.Purge()
        ad = NCDComponent1.Reactor.ReadADValue(0)
        If ((ad >= 0)) Then
            NCDComponent1.Purge()
            adc1 = NCDComponent1.Reactor.ReadADValue(1)
            If ((adc1 >= 0)) Then
                NCDComponent1.Purge()
                adc2 = NCDComponent1.Reactor.ReadADValue(2)
                If ((adc2 >= 0)) Then
                    NCDComponent1.Purge()
                    adc3 = NCDComponent1.Reactor.ReadADValue(3)
                    If ((adc3 >= 0)) Then
                        NCDComponent1.Purge()
                        adc4 = NCDComponent1.Reactor.ReadADValue(4)
                        If ((adc4 >= 0)) Then
                            NCDComponent1.Purge()
                            adc5 = NCDComponent1.Reactor.ReadADValue(5)
                            If ((adc5 >= 0)) Then
                                NCDComponent1.Purge()
                                adc6 = NCDComponent1.Reactor.ReadADValue(6)
                                If ((adc6 >= 0)) Then
                                    NCDComponent1.Purge()
                                    adc7 = NCDComponent1.Reactor.ReadADValue(7)
                                    If ((adc7 >= 0)) Then
                                        Getvals = True
                                        AD1.Value = ad
                                        AD2.Value = adc1
                                        AD3.Value = adc2
                                        AD4.Value = adc3
                                        AD5.Value = adc4
                                        AD6.Value = adc5
                                        AD7.Value = adc6
                                        AD8.Value = adc7
                                        RefreshText()
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Thresholds are raw counts: above 250 counts as high and below 5 as low. If any channel
        ' reads between 5 and 250, no pattern matches, so nothing is latched that tick.
        If (Getvals) Then


            ' AllUp also marks PullDown for this tick, and PullDown drives the guidance text
            ' below.
            If (ad > 250 And adc1 > 250 And adc2 > 250 And adc3 > 250 And adc4 > 250 And adc5 > 250 And adc6 > 250 And adc7 > 250) Then
                AllUp = True
                PullDown = True
            End If
            If (ad < 5 And adc1 < 5 And adc2 < 5 And adc3 < 5 And adc4 < 5 And adc5 < 5 And adc6 < 5 And adc7 < 5) Then
                AllDown = True
            End If
            ' Each Iso test needs exactly one channel low and the other seven high. For example,
            ' channel 0 at 2 and all others at 255 sets Iso1 only.
            If (ad < 5 And adc1 > 250 And adc2 > 250 And adc3 > 250 And adc4 > 250 And adc5 > 250 And adc6 > 250 And adc7 > 250) Then
                Iso1 = True
            End If
            If (ad > 250 And adc1 < 5 And adc2 > 250 And adc3 > 250 And adc4 > 250 And adc5 > 250 And adc6 > 250 And adc7 > 250) Then
                Iso2 = True
            End If
            If (ad > 250 And adc1 > 250 And adc2 < 5 And adc3 > 250 And adc4 > 250 And adc5 > 250 And adc6 > 250 And adc7 > 250) Then
                Iso3 = True
            End If
            If (ad > 250 And adc1 > 250 And adc2 > 250 And adc3 < 5 And adc4 > 250 And adc5 > 250 And adc6 > 250 And adc7 > 250) Then
                Iso4 = True
            End If
            If (ad > 250 And adc1 > 250 And adc2 > 250 And adc3 > 250 And adc4 < 5 And adc5 > 250 And adc6 > 250 And adc7 > 250) Then
                Iso5 = True
            End If
            If (ad > 250 And adc1 > 250 And adc2 > 250 And adc3 > 250 And adc4 > 250 And adc5 < 5 And adc6 > 250 And adc7 > 250) Then
                Iso6 = True
            End If
            If (ad > 250 And adc1 > 250 And adc2 > 250 And adc3 > 250 And adc4 > 250 And adc5 > 250 And adc6 < 5 And adc7 > 250) Then
                Iso7 = True
            End If
            If (ad > 250 And adc1 > 250 And adc2 > 250 And adc3 > 250 And adc4 > 250 And adc5 > 250 And adc6 > 250 And adc7 < 5) Then
                Iso8 = True
            End If

        End If


        ' Each latched flag turns its label into a green PASS once. Checking the text first keeps
        ' the beep from repeating on later ticks.
        If (AllDown) Then
            If (Label11.Text <> "PASS") Then
                Label11.ForeColor = Color.Green
                Label11.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (AllUp) Then
            If (Label9.Text <> "PASS") Then
                Label9.ForeColor = Color.Green
                Label9.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (Iso1) Then
            If (Label13.Text <> "PASS") Then
                Label13.ForeColor = Color.Green
                Label13.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (Iso2) Then
            If (Label14.Text <> "PASS") Then
                Label14.ForeColor = Color.Green
                Label14.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (Iso3) Then
            If (Label15.Text <> "PASS") Then
                Label15.ForeColor = Color.Green
                Label15.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (Iso4) Then
            If (Label16.Text <> "PASS") Then
                Label16.ForeColor = Color.Green
                Label16.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (Iso5) Then
            If (Label17.Text <> "PASS") Then
                Label17.ForeColor = Color.Green
                Label17.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (Iso6) Then
            If (Label18.Text <> "PASS") Then
                Label18.ForeColor = Color.Green
                Label18.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (Iso7) Then
            If (Label19.Text <> "PASS") Then
                Label19.ForeColor = Color.Green
                Label19.Text = "PASS"
                Console.Beep()

            End If
        End If
        If (Iso8) Then
            If (Label20.Text <> "PASS") Then
                Label20.ForeColor = Color.Green
                Label20.Text = "PASS"
                Console.Beep()

            End If
        End If

        ' While the all-low or all-high test still reads FAIL, a tick without every channel high
        ' shows the red jumper warning, and an all-high tick shows the green grounding
        ' instruction. Once neither reads FAIL, only an all-high tick rewrites the text, and other
        ' ticks leave it as it was.
        If (Label11.Text = "FAIL" Or Label9.Text = "FAIL") Then
            If (PullDown = False) Then
                Label21.ForeColor = Color.Red
                Label21.Text = "CANNOT TEST INDIVIDUAL INPUTS WITH PULL UP/DOWN JUMPER IN THE DOWN POSITION"
            Else
                Label21.ForeColor = Color.Green
                Label21.Text = "Connect Each Input to Ground Individually to Pass Individual Channel Tests."
            End If
        Else
            If (PullDown = True) Then
                Label21.ForeColor = Color.Green
                Label21.Text = "Connect Each Input to Ground Individually to Pass Individual Channel Tests."
            End If
        End If

        ' Ends the test once all ten labels pass: a one-second beep at 1600 Hz, then DialogResult
        ' Cancel, which closes the form when it was shown as a dialog.
        If (Label11.Text = "PASS" AndAlso Label9.Text = "PASS" AndAlso _
            Label13.Text = "PASS" AndAlso Label14.Text = "PASS" AndAlso _
            Label15.Text = "PASS" AndAlso Label16.Text = "PASS" AndAlso _
            Label17.Text = "PASS" AndAlso Label18.Text = "PASS" AndAlso _
            Label19.Text = "PASS" AndAlso Label20.Text = "PASS") Then
            Console.Beep(1600, 1000)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
        ' The timer restarts only while the form is visible, so a tick that ends after the form is
        ' hidden leaves polling stopped.
        If Visible Then Timer1.Enabled = True
    End Sub
End Class
