' Windows form that polls a device for four actuator positions and sends it stop, out, in and
' move-to commands. Load reads a model byte and hides the groups the model lacks. It then reads
' the stored Begin/End limits and model choices, and starts Timer1, whose ticks poll through
' GUIRefresh. Each user command writes its bytes, reads a one-byte reply, and passes the text of
' that exchange to CMD_Data. Limit edits write EEPROM bytes between StoreSetup and StoreCancel,
' each of which ends with a mode check through CheckMode. All traffic goes through NCDComponent1,
' with UsingAPI as the format flag.
Imports ConfigurationUtility
Imports System.Threading

Public Class frmLINEAR

    ''' <summary>
    ''' Every read and write on the form goes through this connection, and Load uses it at once, so
    ''' it has to be assigned before the form is shown.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is constructed, so a later change there does
    ''' not reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Divisor in CalcCurrent.
    ''' </summary>
    Public Sensativity As Double

    'Flag Field
    Public positiveFlags As Boolean
    Public negativeFlags As Boolean
    Private OldStatus As Integer
    ''' <summary>
    ''' Stays True until the end of Load, so setting Begin/End values from the device during Load
    ''' does not trigger the ValueChanged handlers to write them back to EEPROM. CTune also returns
    ''' while it is set.
    ''' </summary>
    Public FormLoading As Boolean = True


    ''' <summary>
    ''' Each tick refreshes the positions from the device.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call GUIRefresh()
    End Sub

    ''' <summary>
    ''' Sends the status request and expects nine reply bytes. The first eight are four big-endian
    ''' positions; for example, bytes 2 and 10 give 2*256+10 = 522. If the read yields Nothing, the
    ''' controls keep their last values.
    ''' </summary>
    Public Sub GUIRefresh()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 0, 4})

        ' Receive Fail Save Bytes
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 10 - 1)
        If dat IsNot Nothing Then

            POS1.Value = NCDLib.Safe.Limit_10BIT((dat(0) * 256) + dat(1))
            POS2.Value = NCDLib.Safe.Limit_10BIT((dat(2) * 256) + dat(3))
            POS3.Value = NCDLib.Safe.Limit_10BIT((dat(4) * 256) + dat(5))
            POS4.Value = NCDLib.Safe.Limit_10BIT((dat(6) * 256) + dat(7))



            ' A zero in the ninth byte shows OVERLOAD; any other value hides it.
            If dat(8) = 0 Then
                OVERLOAD.Visible = True
            Else
                OVERLOAD.Visible = False
            End If

            ' The raw and unit labels mirror the freshly set POS values.
            Call Refresh_Units()
        End If
    End Sub

    ''' <summary>
    ''' Mid from position 1 keeps the first Width characters, so ("Actuator", 3) gives "Act". A
    ''' Width past the end returns the whole text.
    ''' </summary>
    Public Function Truncate(ByVal [Text] As String, ByVal Width As Integer)
        Truncate = Mid([Text], 1, Width)
    End Function
    ''' <summary>
    ''' Only 1, 2 and 3 have their own labels; every other value, including negatives, falls back to
    ''' "0 NONE".
    ''' </summary>
    Public Function DisplayPolarity(ByVal Value As Integer)
        Dim Tmp : Tmp = "0 NONE"
        If Value = 1 Then Tmp = "1 DC-"
        If Value = 2 Then Tmp = "2 DC+"
        If Value = 3 Then Tmp = "3 AC"
        DisplayPolarity = Tmp
    End Function
    ''' <summary>
    ''' Readings outside 0 to 255 give 0. Inside that range the result is reading * 0.01953125 /
    ''' Sensativity; for example, 128 with Sensativity 1 gives 2.5. Threshhold does not enter the
    ''' result. A Sensativity of 0 yields an infinite Double, or NaN for a reading of 0.
    ''' </summary>
    Public Function CalcCurrent(ByVal SensorReading As Integer, ByVal Threshhold As Double)
        Dim Calc As Double
        Dim amps
        amps = 0
        If SensorReading < 0 Then
            amps = 0
        ElseIf SensorReading > 255 Then
            amps = 0
        Else
            Calc = 0.01953125
            amps = SensorReading * Calc / Sensativity
        End If
        CalcCurrent = amps
    End Function

    ''' <summary>
    ''' Stops polling before closing, so no tick fires against the closing form.
    ''' </summary>
    Public Sub ErrorHandler()
        MsgBox("Error Communicating with Device")
        Timer1.Enabled = False
        Me.Close()

    End Sub
    ''' <summary>
    ''' Stopping Timer1 here keeps ticks from polling the device once the form begins to close.
    ''' </summary>
    Private Sub frmCMR8_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
    End Sub

    Private Sub CMR8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim model As System.Int32
        Dim dat As Byte() = Nothing
        ' GetEE turns a failed read into 0, and a 0 matches none of the model checks below, so all
        ' four groups stay visible.
        model = GetEE(235)

        ' The checks nest by count. Model 1 leaves only group 1, model 2 leaves groups 1 and 2,
        ' and model 3 hides only group 4. Any other value hides nothing.
        If model = 1 Then
            Label4.Visible = False
            Model2.Visible = False
            Label14.Visible = False
            Label10.Visible = False
            Begin2.Visible = False
            End2.Visible = False
            GroupBox3.Visible = False
        End If
        If model = 1 Or model = 2 Then
            Label11.Visible = False
            Model3.Visible = False
            Label18.Visible = False
            Label16.Visible = False
            Begin3.Visible = False
            End3.Visible = False
            GroupBox4.Visible = False
        End If
        If model = 1 Or model = 2 Or model = 3 Then
            Label12.Visible = False
            Model4.Visible = False
            Label20.Visible = False
            Label19.Visible = False
            Begin4.Visible = False
            End4.Visible = False
            GroupBox5.Visible = False
        End If

        ' Asks for 24 bytes starting at EEPROM address &HA0. The Begin/End handlers below store at
        ' &HA0 through &HAF, so reply bytes 0 to 15 are those same stored limits.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, &HA0, 23})
        ' The 24 reply bytes hold eight big-endian limits in bytes 0 to 15, Begin then End for
        ' each actuator, and a model index in each odd byte from 17 to 23. A limit above 1023
        ' shows as 1023, and a model index past the list (one item each) leaves the list empty.
        dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8 * 3)
        If dat IsNot Nothing Then
            Begin1.Value = NCDLib.Safe.Limit_10BIT((dat(0) * 256) + dat(1))
            End1.Value = NCDLib.Safe.Limit_10BIT((dat(2) * 256) + dat(3))
            Begin2.Value = NCDLib.Safe.Limit_10BIT((dat(4) * 256) + dat(5))
            End2.Value = NCDLib.Safe.Limit_10BIT((dat(6) * 256) + dat(7))
            Begin3.Value = NCDLib.Safe.Limit_10BIT((dat(8) * 256) + dat(9))
            End3.Value = NCDLib.Safe.Limit_10BIT((dat(10) * 256) + dat(11))
            Begin4.Value = NCDLib.Safe.Limit_10BIT((dat(12) * 256) + dat(13))
            End4.Value = NCDLib.Safe.Limit_10BIT((dat(14) * 256) + dat(15))
            Model1.SelectedIndex = If(dat(17) < Model1.Items.Count, dat(17), -1)
            Model2.SelectedIndex = If(dat(19) < Model2.Items.Count, dat(19), -1)
            Model3.SelectedIndex = If(dat(21) < Model3.Items.Count, dat(21), -1)
            Model4.SelectedIndex = If(dat(23) < Model4.Items.Count, dat(23), -1)
        End If

        ' Timer1 is enabled before the first manual refresh and again after it. FormLoading is
        ' cleared last, so every value set above is ignored by the store handlers.
        Timer1.Enabled = True
        Me.Refresh()
        Call GUIRefresh()
        Timer1.Enabled = True

        FormLoading = False
    End Sub


    ''' <summary>
    ''' A negative return from ReadByte is reported as 0.
    ''' </summary>
    Public Function GetByte()
        GetByte = NCDComponent1.ReadByte
        If GetByte < 0 Then GetByte = 0
    End Function
    ''' <summary>
    ''' Reads two bytes high first and combines them as B1*256+B2. Only a negative total is turned
    ''' into 0.
    ''' </summary>
    Public Function GetWord()
        Dim B1, B2 As Integer
        B1 = NCDComponent1.ReadByte
        B2 = NCDComponent1.ReadByte
        GetWord = (B1 * 256) + B2
        If GetWord < 0 Then GetWord = 0
    End Function
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    ''' <summary>
    ''' Sends the read command for one EEPROM address and returns the reply byte. A -1 (no reply) is
    ''' returned as 0, so it cannot be told apart from a stored zero.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, Addr})
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Exit Sub
    End Sub

    ''' <summary>
    ''' The control's Tag picks the slot: Tag 1 writes extended address 133, and Tag 4 writes 136.
    ''' The value goes in as one Byte, so a value above 255 cannot convert and throws. ReloadLimits
    ''' is sent after each store.
    ''' </summary>
    Private Sub CTune(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If FormLoading Then Exit Sub
        Dim D, L As Integer
        D = Int(sender.tag) - 1
        L = sender.value
        Call NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 133 + D, New Byte() {L})
        Call ReloadLimits()
    End Sub

    ''' <summary>
    ''' Always sends with the API flag True, whatever UsingAPI holds.
    ''' </summary>
    Public Sub ReloadLimits()
        NCDLib.WriteBytesAPI(NCDComponent1, True, {&HDE, &HFF, &HFF})
    End Sub

    ''' <summary>
    ''' Stop, out and in all use &amp;HDB with the actuator number 1 to 4 and an action byte: 0
    ''' stop, 1 out, 2 in. Timer1 is off for the write and its one-byte reply, and polling resumes
    ''' only after. The reply is not checked; CMD_Data shows the exchange.
    ''' </summary>
    Private Sub STOP1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP1.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 1, 0})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Stop Linear Actuator 1:", "", False)
    End Sub
    Private Sub STOP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP2.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 2, 0})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Stop Linear Actuator 2:", "", False)
    End Sub
    Private Sub STOP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP3.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 3, 0})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Stop Linear Actuator 3:", "", False)
    End Sub
    Private Sub STOP4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP4.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 4, 0})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Stop Linear Actuator 4:", "", False)
    End Sub
    ''' <summary>
    ''' Action byte 1, same pattern as the stop handlers.
    ''' </summary>
    Private Sub OUT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT1.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 1, 1})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Move Linear Actuator 1 Out:", "", False)
    End Sub
    Private Sub OUT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT2.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 2, 1})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Move Linear Actuator 2 Out:", "", False)
    End Sub
    Private Sub OUT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT3.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 3, 1})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Move Linear Actuator 3 Out:", "", False)
    End Sub
    Private Sub OUT4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT4.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 4, 1})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Move Linear Actuator 4 Out:", "", False)
    End Sub
    ''' <summary>
    ''' Action byte 2, same pattern as the stop handlers.
    ''' </summary>
    Private Sub IN1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IN1.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 1, 2})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Move Linear Actuator 1 In:", "", False)
    End Sub
    Private Sub IN2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IN2.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 2, 2})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Move Linear Actuator 2 In:", "", False)

    End Sub
    Private Sub IN3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IN3.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 3, 2})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Move Linear Actuator 3 In:", "", False)
    End Sub
    Private Sub IN4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IN4.Click
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 4, 2})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call CMD_Data("Move Linear Actuator 4 In:", "", False)
    End Sub

    ''' <summary>
    ''' Action byte 3 adds the target as two bytes, high byte first, the same order GUIRefresh
    ''' decodes positions in; for example, 600 is sent as 2 then 88. The labels are refreshed so the
    ''' setpoint text follows the scroll at once.
    ''' </summary>
    Private Sub MoveTo1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MoveTo1.Scroll
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 1, 3, NCDLib.Math.GetMSB(MoveTo1.Value), NCDLib.Math.GetLSB(MoveTo1.Value)})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call Refresh_Units()
        Call CMD_Data("Move Linear Actuator 1 to a Specific Position:", "", False)

    End Sub
    Private Sub MoveTo2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MoveTo2.Scroll
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 2, 3, NCDLib.Math.GetMSB(MoveTo2.Value), NCDLib.Math.GetLSB(MoveTo2.Value)})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call Refresh_Units()
        Call CMD_Data("Move Linear Actuator 2 to a Specific Position:", "", False)
    End Sub
    Private Sub MoveTo3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MoveTo3.Scroll
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 3, 3, NCDLib.Math.GetMSB(MoveTo3.Value), NCDLib.Math.GetLSB(MoveTo3.Value)})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call Refresh_Units()
        Call CMD_Data("Move Linear Actuator 3 to a Specific Position:", "", False)
    End Sub
    Private Sub MoveTo4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MoveTo4.Scroll
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HDB, 4, 3, NCDLib.Math.GetMSB(MoveTo4.Value), NCDLib.Math.GetLSB(MoveTo4.Value)})
        Dim dat = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Call Refresh_Units()
        Call CMD_Data("Move Linear Actuator 4 to a Specific Position:", "", False)
    End Sub

    ''' <summary>
    ''' Shows each number twice: once bare, and once with the unit word chosen by Unit_Inches. The
    ''' number itself is the same in both. It runs after every poll and every MoveTo scroll.
    ''' </summary>
    Public Sub Refresh_Units()

        'RAW DATA SCALING
        Actual_RAW1.Text = POS1.Value
        Actual_RAW2.Text = POS2.Value
        Actual_RAW3.Text = POS3.Value
        Actual_RAW4.Text = POS4.Value
        If Unit_Inches.Checked Then
            Actual_UNIT1.Text = POS1.Value & " Inches"
            Actual_UNIT2.Text = POS2.Value & " Inches"
            Actual_UNIT3.Text = POS3.Value & " Inches"
            Actual_UNIT4.Text = POS4.Value & " Inches"
        Else
            Actual_UNIT1.Text = POS1.Value & " Centimeters"
            Actual_UNIT2.Text = POS2.Value & " Centimeters"
            Actual_UNIT3.Text = POS3.Value & " Centimeters"
            Actual_UNIT4.Text = POS4.Value & " Centimeters"
        End If

        'SETPOINT DATA SCALING
        MoveTo_RAW1.Text = MoveTo1.Value
        MoveTo_RAW2.Text = MoveTo2.Value
        MoveTo_RAW3.Text = MoveTo3.Value
        MoveTo_RAW4.Text = MoveTo4.Value
        If Unit_Inches.Checked Then
            MoveTo_UNIT1.Text = MoveTo1.Value & " Inches"
            MoveTo_UNIT2.Text = MoveTo2.Value & " Inches"
            MoveTo_UNIT3.Text = MoveTo3.Value & " Inches"
            MoveTo_UNIT4.Text = MoveTo4.Value & " Inches"
        Else
            MoveTo_UNIT1.Text = MoveTo1.Value & " Centimeters"
            MoveTo_UNIT2.Text = MoveTo2.Value & " Centimeters"
            MoveTo_UNIT3.Text = MoveTo3.Value & " Centimeters"
            MoveTo_UNIT4.Text = MoveTo4.Value & " Centimeters"
        End If

    End Sub

    ''' <summary>
    ''' Makes up to four attempts, sleeping 100 ms before each write, and stops at the first reply
    ''' other than -1. It returns that reply byte. After four failures it returns -1 and shows a
    ''' message. CMD_Data runs either way and reflects the last attempt.
    ''' </summary>
    Public Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        Dim x As Integer
        PutEE = -1

        For x = 1 To 4
            Thread.Sleep(100)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H36, Addr, Dat})

            PutEE = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If PutEE <> -1 Then
                Exit For
            End If
        Next x
        If PutEE = -1 Then MsgBox("Communications Error.  Device did not respond as expected.")
        CMD_Data("Store EEPROM Data:", "", False)

    End Function
    ''' <summary>
    ''' Each limit takes two consecutive EEPROM bytes, high byte first, from &amp;HA0 for Begin1 to
    ''' &amp;HAE/&amp;HAF for End4. For example, Begin1 = 700 stores 2 at &amp;HA0 and 188 at
    ''' &amp;HA1. Convert.ToUInt16 throws on a negative value. StoreSetup must come before the
    ''' writes and StoreCancel after.
    ''' </summary>
    Private Sub Begin1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin1.ValueChanged
        If FormLoading Then Exit Sub
        Call StoreSetup()
        Call PutEE(&HA0, NCDLib.Math.GetMSB(Convert.ToUInt16(Begin1.Value)))
        Call PutEE(&HA1, NCDLib.Math.GetLSB(Convert.ToUInt16(Begin1.Value)))
        Call StoreCancel()
    End Sub
    ''' <summary>
    ''' Same pattern at &amp;HA2/&amp;HA3.
    ''' </summary>
    Private Sub End1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End1.ValueChanged
        If FormLoading Then Exit Sub
        Call StoreSetup()
        Call PutEE(&HA2, NCDLib.Math.GetMSB(Convert.ToUInt16(End1.Value)))
        Call PutEE(&HA3, NCDLib.Math.GetLSB(Convert.ToUInt16(End1.Value)))
        Call StoreCancel()
    End Sub
    ''' <summary>
    ''' Same pattern at &amp;HA4/&amp;HA5.
    ''' </summary>
    Private Sub Begin2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin2.ValueChanged
        If FormLoading Then Exit Sub
        Call StoreSetup()
        Call PutEE(&HA4, NCDLib.Math.GetMSB(Convert.ToUInt16(Begin2.Value)))
        Call PutEE(&HA5, NCDLib.Math.GetLSB(Convert.ToUInt16(Begin2.Value)))
        Call StoreCancel()
    End Sub
    ''' <summary>
    ''' Same pattern at &amp;HA6/&amp;HA7.
    ''' </summary>
    Private Sub End2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End2.ValueChanged
        If FormLoading Then Exit Sub
        Call StoreSetup()
        Call PutEE(&HA6, NCDLib.Math.GetMSB(Convert.ToUInt16(End2.Value)))
        Call PutEE(&HA7, NCDLib.Math.GetLSB(Convert.ToUInt16(End2.Value)))
        Call StoreCancel()
    End Sub
    ''' <summary>
    ''' Same pattern at &amp;HA8/&amp;HA9.
    ''' </summary>
    Private Sub Begin3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin3.ValueChanged
        If FormLoading Then Exit Sub
        Call StoreSetup()
        Call PutEE(&HA8, NCDLib.Math.GetMSB(Convert.ToUInt16(Begin3.Value)))
        Call PutEE(&HA9, NCDLib.Math.GetLSB(Convert.ToUInt16(Begin3.Value)))
        Call StoreCancel()
    End Sub
    ''' <summary>
    ''' Same pattern at &amp;HAA/&amp;HAB.
    ''' </summary>
    Private Sub End3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End3.ValueChanged
        If FormLoading Then Exit Sub
        Call StoreSetup()
        Call PutEE(&HAA, NCDLib.Math.GetMSB(Convert.ToUInt16(End3.Value)))
        Call PutEE(&HAB, NCDLib.Math.GetLSB(Convert.ToUInt16(End3.Value)))
        Call StoreCancel()
    End Sub
    ''' <summary>
    ''' Same pattern at &amp;HAC/&amp;HAD.
    ''' </summary>
    Private Sub Begin4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin4.ValueChanged
        If FormLoading Then Exit Sub
        Call StoreSetup()
        Call PutEE(&HAC, NCDLib.Math.GetMSB(Convert.ToUInt16(Begin4.Value)))
        Call PutEE(&HAD, NCDLib.Math.GetLSB(Convert.ToUInt16(Begin4.Value)))
        Call StoreCancel()
    End Sub
    ''' <summary>
    ''' Same pattern at &amp;HAE/&amp;HAF.
    ''' </summary>
    Private Sub End4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End4.ValueChanged
        If FormLoading Then Exit Sub
        Call StoreSetup()
        Call PutEE(&HAE, NCDLib.Math.GetMSB(Convert.ToUInt16(End4.Value)))
        Call PutEE(&HAF, NCDLib.Math.GetLSB(Convert.ToUInt16(End4.Value)))
        Call StoreCancel()
    End Sub

    ''' <summary>
    ''' Runs the mode dialog modally on the same connection, then queries the mode. &amp;H57 shows a
    ''' message and ends the whole program. -1 only shows a message. &amp;H55 and &amp;H56 recolor
    ''' and relabel the button, and any other reply leaves it unchanged.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim frmDeviceMode As New frmDeviceMode
        Dim dat As Integer
        frmDeviceMode.NCDComponent1 = Me.NCDComponent1
        frmDeviceMode.ShowDialog()

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})  'Verify Current Mode
        dat = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If dat = &H57 Then
            MsgBox("This Device is in Security Lockdown Mode.  Power-Cycle the Controller and Re-Run this Application to Continue.")
            End
        End If
        If dat = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        If dat = &H55 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If
        If dat = &H56 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub

    ''' <summary>
    ''' Its reply byte is read but not checked. The 500 ms wait comes before CheckMode, so the mode
    ''' query goes out only after the pause.
    ''' </summary>
    Public Sub StoreSetup()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H3C})
        Dim dat As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Thread.Sleep(500)
        Call CheckMode()
        Me.Refresh()


    End Sub

    ''' <summary>
    ''' Same exchange as StoreSetup, with 0 in place of &amp;H3C as the last byte, then the same
    ''' wait and mode check.
    ''' </summary>
    Public Sub StoreCancel()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, 0})
        Dim dat As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Thread.Sleep(500)
        Call CheckMode()
        Me.Refresh()
    End Sub

    Public Delegate Sub _updateChangeMode(ByVal value As Integer)
    ''' <summary>
    ''' When called off the UI thread it re-invokes itself through the delegate, so the button is
    ''' only touched on the form's own thread. The color and text mapping matches
    ''' btnChangeMode_Click.
    ''' </summary>
    Private Sub UpdateChangeMode(ByVal value As Integer)

        If Me.InvokeRequired Then
            Dim d As New _updateChangeMode(AddressOf UpdateChangeMode)
            Me.Invoke(d, New Object() {value})
        Else
            If value = &H55 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If value = &H56 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Uses the same mode query and the same &amp;H57 and -1 handling as btnChangeMode_Click. It
    ''' then hands the reply to UpdateChangeMode, which ignores values other than &amp;H55 and
    ''' &amp;H56.
    ''' </summary>
    Public Sub CheckMode()
        Dim dat As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})  'Verify Current Mode
        dat = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If dat = &H57 Then
            MsgBox("This Device is in Security Lockdown Mode.  Power-Cycle the Controller and Re-Run this Application to Continue.")
            End
        End If
        If dat = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub

        End If
        UpdateChangeMode(dat)
    End Sub

    ''' <summary>
    ''' Fills the command panel from NCDLib's record of the last exchange, so it must run after the
    ''' command's read. When OneWay is True, the transmit box shows a fixed message instead of the
    ''' last transmit string, but the receive box is filled either way.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)

        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If

        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If

        CMD_Receive.Text = NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component


    End Sub

    ''' <summary>
    ''' Any exception from Process.Start is caught and dropped, so a failed launch shows the user
    ''' nothing.
    ''' </summary>
    Public Sub LinkTo(Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/Linear_Actuator_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' The button's own text holds the state. "MORE" expands the form to the bottom of GroupBox23,
    ''' plus OSOffset and 20. Otherwise the form shrinks to the bottom of GroupBox5, plus OSOffset.
    ''' </summary>
    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"

            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"

            Me.Height = GroupBox5.Top + GroupBox5.Height + frmBASE.OSOffset
        End If
    End Sub
End Class
