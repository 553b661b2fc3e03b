' Drives a controller for up to four linear actuators over the NCDLib byte link. It polls their
' positions, sends stop, in, out, move-to and speed commands, and stores calibration and preset
' values in the device EEPROM. Load reads the channel count, the begin/end calibration pairs, the
' model selections and the speeds while FormLoading is True, so the ValueChanged handlers do not
' write those values straight back. Load then starts Timer1, whose ticks run GUIRefresh to read
' positions and Refresh_Units to convert them to inches or centimeters. Each command handler
' pauses the timer around its write-then-read exchange and calls CMD_Data to show the traffic.
' EEPROM writes are bracketed by StoreSetup and StoreCancel, which send a mode command before and
' after the PutEE calls.
Imports ConfigurationUtility

Public Class frmLINEAR_SPEED

    '**************************************************************
    '*
    '*  NCD Component Configuration Utility
    '*
    '***************************************************************
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Taken from frmBASE.APISupport when the form is constructed, and passed to every NCDLib read
    ''' and write so the same commands work with or without API framing.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Divisor used by CalcCurrent, so a value of zero would make that result infinite or NaN under
    ''' Double arithmetic.
    ''' </summary>
    Public Sensativity As Double
    Public positiveFlags As Boolean
    Public negativeFlags As Boolean
    Dim OldStatus As Integer
    ''' <summary>
    ''' Stays True until the end of Load so that ValueChanged and Store handlers fired while
    ''' controls are being filled return early and do not push loaded values back into EEPROM.
    ''' </summary>
    Public FormLoading As Boolean = True
    '***************************************************************************
    '*
    '*  THE FOLLOWING ROUTINES ARE COMMON ROUTINES FOR YOUR PROJECTS
    '*  USE THEM AS REQUIRED AND DELETE THEM WHEN NOT NECESSARY!
    '***************************************************************************
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick re-polls the device, so the timer interval sets how often positions and the
        ' overload flag update.
        GUIRefresh()
    End Sub

    ''' <summary>
    ''' Requests the status block and reads 9 bytes: four big-endian 16-bit positions followed by
    ''' one status byte; a missing reply leaves every control unchanged.
    ''' </summary>
    Public Sub GUIRefresh()
        'Write the I2C command bytes
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H0, &H4})
        Dim result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 4 * 2 + 1)

        If result IsNot Nothing Then
            ' Each position is high byte times 256 plus low byte; for example bytes 2 and 16 give
            ' 2*256+16 = 528, which then goes through Limit_10BIT before reaching the bar.
            POS1.Value = NCDLib.Safe.Limit_10BIT(result(0) * 256 + result(1))
            POS2.Value = NCDLib.Safe.Limit_10BIT(result(2) * 256 + result(3))
            POS3.Value = NCDLib.Safe.Limit_10BIT(result(4) * 256 + result(5))
            POS4.Value = NCDLib.Safe.Limit_10BIT(result(6) * 256 + result(7))
            ' A status byte of zero shows the OVERLOAD indicator, and any other value hides it.
            If result(8) = 0 Then
                OVERLOAD.Visible = True
            Else
                OVERLOAD.Visible = False
            End If
            ' Recomputes the raw and unit labels from the new bar values, so the displayed lengths
            ' track every poll.
            Refresh_Units()
        End If

    End Sub

    Public Function Truncate(ByVal Text As String, ByVal Width As Integer)
        ' Returns the first Width characters; when Width exceeds the text length, Mid returns the
        ' whole string.
        Truncate = Mid(Text, 1, Width)
    End Function

    Public Function DisplayPolarity(ByVal Value As Integer)
        ' Any value other than 1, 2 or 3, including negatives, falls through to the "0 NONE"
        ' default.
        DisplayPolarity = "0 NONE"
        If (Value = 1) Then DisplayPolarity = "1 DC-"
        If (Value = 2) Then DisplayPolarity = "2 DC+"
        If (Value = 3) Then DisplayPolarity = "3 AC"
    End Function

    ''' <summary>
    ''' Converts an 8-bit reading to a scaled value; readings outside 0 to 255 return 0, and the
    ''' Threshhold argument does not affect the result.
    ''' </summary>
    Public Function CalcCurrent(ByVal SensorReading As Integer, ByVal Threshhold As Double)
        Dim Resolution As Double
        CalcCurrent = 0
        If (SensorReading < 0) Then
            CalcCurrent = 0
        ElseIf (SensorReading > 255) Then
            CalcCurrent = 0
        Else
            ' Each count is 5/256 = 0.01953125, so a reading of 128 gives 2.5 before the division
            ' by Sensativity.
            Resolution = (5 / 256)
            CalcCurrent = (SensorReading * Resolution) / Sensativity
        End If
    End Function

    ''' <summary>
    ''' Stops polling before closing so no further tick runs against a device that has just failed.
    ''' </summary>
    Public Sub ErrorHandler()
        MsgBox("Error Communicating with Device")
        Timer1.Enabled = False
        Close()
    End Sub

    Private Sub frmCMR8_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disables polling while the form closes, so GUIRefresh is not called on a closing form.
        Timer1.Enabled = False
    End Sub

    Private Sub CMR8_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Valid As Integer
        ' EEPROM byte 235 selects how many actuator columns stay visible; GetEE returns 0 when the
        ' read fails, which leaves all four shown.
        Valid = GetEE(235)
        ' The three tests are cumulative: 1 hides channels 2 through 4, 2 hides 3 and 4, and 3
        ' hides only channel 4.
        If Valid = 1 Then

            Label4.Visible = False
            Model2.Visible = False
            Label14.Visible = False
            Label10.Visible = False
            Begin2.Visible = False
            End2.Visible = False
            GroupBox3.Visible = False
        End If
        If Valid = 1 Or Valid = 2 Then

            Label11.Visible = False
            Model3.Visible = False
            Label18.Visible = False
            Label16.Visible = False
            Begin3.Visible = False
            End3.Visible = False
            GroupBox4.Visible = False
        End If
        If Valid = 1 Or Valid = 2 Or Valid = 3 Then

            Label12.Visible = False
            Model4.Visible = False
            Label20.Visible = False
            Label19.Visible = False
            Begin4.Visible = False
            End4.Visible = False
            GroupBox5.Visible = False
        End If


        Dim Values() As Byte

        'Write the I2C command bytes
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, &HA0, &H17})
        Values = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8 * 3)

        If Values IsNot Nothing Then
            ' Begin and End are the raw readings at the two ends of travel, and CalculateLength
            ' later maps positions between them onto the model length.
            Begin1.Value = NCDLib.Safe.Limit_10BIT(Values(0) * 256 + Values(1))
            End1.Value = NCDLib.Safe.Limit_10BIT(Values(2) * 256 + Values(3))
            Begin2.Value = NCDLib.Safe.Limit_10BIT(Values(4) * 256 + Values(5))
            End2.Value = NCDLib.Safe.Limit_10BIT(Values(6) * 256 + Values(7))
            Begin3.Value = NCDLib.Safe.Limit_10BIT(Values(8) * 256 + Values(9))
            End3.Value = NCDLib.Safe.Limit_10BIT(Values(10) * 256 + Values(11))
            Begin4.Value = NCDLib.Safe.Limit_10BIT(Values(12) * 256 + Values(13))
            End4.Value = NCDLib.Safe.Limit_10BIT(Values(14) * 256 + Values(15))
        End If

        'Load the type of actuator from the ee
        If Values IsNot Nothing Then
            ' The model indexes sit at odd offsets 17, 19, 21 and 23; a stored index beyond the
            ' list length clears the selection (-1) rather than throwing.
            Model1.SelectedIndex = If(Values(17) < Model1.Items.Count, Values(17), -1)
            Model2.SelectedIndex = If(Values(19) < Model2.Items.Count, Values(19), -1)
            Model3.SelectedIndex = If(Values(21) < Model3.Items.Count, Values(21), -1)
            Model4.SelectedIndex = If(Values(23) < Model4.Items.Count, Values(23), -1)
        End If


        'Write the I2C command bytes
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H0, &H6})
        Values = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 4 * 1)

        If Values IsNot Nothing Then

            SetSpeed1.Value = NCDLib.Safe.Limit_8BIT(Values(0))
            Speed1.Text = Values(0)
            SetSpeed2.Value = NCDLib.Safe.Limit_8BIT(Values(1))
            Speed2.Text = Values(1)
            SetSpeed3.Value = NCDLib.Safe.Limit_8BIT(Values(2))
            Speed3.Text = Values(2)
            SetSpeed4.Value = NCDLib.Safe.Limit_8BIT(Values(3))
            Speed4.Text = Values(3)

        End If

        ' Enables polling, forces a repaint, and takes one reading at once so the positions show
        ' without waiting for the first tick.
        Timer1.Enabled = True
        Refresh()
        GUIRefresh()
        Timer1.Enabled = True
        ' Cleared last, so only changes the user makes after loading are written to EEPROM.
        FormLoading = False

    End Sub

    ''' <summary>
    ''' Reads straight from NCDComponent1 without the API wrapper, and turns a negative result such
    ''' as -1 into 0.
    ''' </summary>
    Public Function GetByte()
        Dim Value
        Value = NCDComponent1.ReadByte
        If Value < 0 Then Value = 0
        GetByte = Value
    End Function

    Public Function GetWord()
        Dim Value
        Dim B1, B2 As Integer
        B1 = NCDComponent1.ReadByte
        B2 = NCDComponent1.ReadByte
        ' Combines two bytes high-first, so 1 and 44 give 300; any negative combination is
        ' reported as 0.
        Value = B1 * 256 + B2
        If Value < 0 Then Value = 0
        GetWord = Value
    End Function

    Public Function Confirm()
        ' Returns the single reply byte through the API-aware reader, which may be -1 when nothing
        ' arrives.
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    ''' <summary>
    ''' Reads one EEPROM byte at Addr, which must fit in a byte because it is placed in the command
    ''' array; a failed read (-1) is reported as 0, so callers cannot tell it from a stored zero.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        Dim Value
        'Write the I2C command bytes
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, Addr})
        Value = Confirm()
        If Value = -1 Then Value = 0
        GetEE = Value
    End Function

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Used as a shared handler: the sender's Tag holds the 1-based channel and its Value the byte
    ''' to store, so Tag 1 writes address 133, Tag 2 writes 134, and so on.
    ''' </summary>
    Private Sub CTune(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Returns early during loading so values set by Load are not written back.
        If FormLoading = True Then Exit Sub
        Dim addr, Temp As Integer
        addr = Int(sender.tag) - 1
        Temp = sender.value
        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 133 + addr, New Byte() {Temp})
        ' After the store, sends a reload command; note that it passes True as the API flag
        ' instead of UsingAPI.
        ReloadLimits()
    End Sub

    Public Sub ReloadLimits()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HDE, &HFF, &HFF})
    End Sub

    ''' <summary>
    ''' The four stop handlers differ only in the channel byte (1 to 4) after &amp;HDB, with action
    ''' byte 0, and each reads a 3-byte reply.
    ''' </summary>
    Private Sub STOP1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP1.Click
        ' Polling is suspended for this write-read pair and resumed afterwards, so the exchange is
        ' not mixed with a status request.
        Timer1.Enabled = False
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H1, &H0})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 3)
        Timer1.Enabled = True
        CMD_Data("Stop Linear Actuator 1:", "", False)
    End Sub

    Private Sub STOP2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP2.Click
        Timer1.Enabled = False
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H2, &H0})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 3)
        Timer1.Enabled = True
        CMD_Data("Stop Linear Actuator 2:", "", False)
    End Sub

    Private Sub STOP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP3.Click
        Timer1.Enabled = False
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H3, &H0})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 3)
        Timer1.Enabled = True
        CMD_Data("Stop Linear Actuator 3:", "", False)
    End Sub

    Private Sub STOP4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STOP4.Click
        Timer1.Enabled = False
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H4, &H0})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 3)
        Timer1.Enabled = True
        CMD_Data("Stop Linear Actuator 4:", "", False)
    End Sub

    ''' <summary>
    ''' Action byte 1 drives the channel at the speed currently on its SetSpeed bar; the IN handlers
    ''' use action byte 2 with the same layout, and each reads a 1-byte reply.
    ''' </summary>
    Private Sub OUT1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT1.Click
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H1, &H1, SetSpeed1.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        CMD_Data("Move Linear Actuator 1 Out:", "", False)
    End Sub

    Private Sub OUT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT2.Click
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H2, &H1, SetSpeed2.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        CMD_Data("Move Linear Actuator 2 Out:", "", False)
    End Sub

    Private Sub OUT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT3.Click
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H3, &H1, SetSpeed3.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        CMD_Data("Move Linear Actuator 3 Out:", "", False)
    End Sub

    Private Sub OUT4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUT4.Click
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H4, &H1, SetSpeed4.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        CMD_Data("Move Linear Actuator 4 Out:", "", False)
    End Sub

    Private Sub IN1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IN1.Click
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H1, &H2, SetSpeed1.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        CMD_Data("Move Linear Actuator 1 In:", "", False)
    End Sub

    Private Sub IN2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IN2.Click
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H2, &H2, SetSpeed2.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        CMD_Data("Move Linear Actuator 2 In:", "", False)
    End Sub

    Private Sub IN3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IN3.Click
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H3, &H2, SetSpeed3.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        CMD_Data("Move Linear Actuator 3 In:", "", False)
    End Sub

    Private Sub IN4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IN4.Click
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H4, &H2, SetSpeed4.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        CMD_Data("Move Linear Actuator 4 In:", "", False)
    End Sub

    ''' <summary>
    ''' Dragging the target bar sends action 3 with the target split into high and low bytes plus
    ''' the speed, so a target of 600 is sent as 2 and 88; a command goes out on every scroll event.
    ''' </summary>
    Private Sub MoveTo1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MoveTo1.Scroll
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H1, &H3, NCDLib.Math.GetMSB(MoveTo1.Value), NCDLib.Math.GetLSB(MoveTo1.Value), SetSpeed1.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        ' Updates the target labels as well, because Refresh_Units also converts the MoveTo
        ' values.
        Refresh_Units()
        CMD_Data("Move Linear Actuator 1 to a Specific Position:", "", False)
    End Sub

    Private Sub MoveTo2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MoveTo2.Scroll
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H2, &H3, NCDLib.Math.GetMSB(MoveTo2.Value), NCDLib.Math.GetLSB(MoveTo2.Value), SetSpeed2.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Refresh_Units()
        CMD_Data("Move Linear Actuator 2 to a Specific Position:", "", False)
    End Sub

    Private Sub MoveTo3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MoveTo3.Scroll
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H3, &H3, NCDLib.Math.GetMSB(MoveTo3.Value), NCDLib.Math.GetLSB(MoveTo3.Value), SetSpeed3.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Refresh_Units()
        CMD_Data("Move Linear Actuator 3 to a Specific Position:", "", False)
    End Sub

    Private Sub MoveTo4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles MoveTo4.Scroll
        Dim result() As Byte
        Timer1.Enabled = False
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H4, &H3, NCDLib.Math.GetMSB(MoveTo4.Value), NCDLib.Math.GetLSB(MoveTo4.Value), SetSpeed4.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Refresh_Units()
        CMD_Data("Move Linear Actuator 4 to a Specific Position:", "", False)
    End Sub

    ''' <summary>
    ''' Takes the text after the last dash and strips double quotes before parsing, so a model text
    ''' ending in -12" gives 12; a last segment that is not an integer makes Integer.Parse throw.
    ''' </summary>
    Function GetLength(ByVal part As String) As Integer
        ' Extract substring
        Dim v As String() = part.Split("-")
        Dim s As String = v.Last

        'Remove the "
        s = s.Replace("""", "")

        'Return result
        Return Integer.Parse(s)
    End Function

    ''' <summary>
    ''' Maps a raw reading linearly from the low..high range onto 0..model length; an empty model or
    ''' equal endpoints exits early and returns the Decimal default of 0, which also avoids dividing
    ''' by zero.
    ''' </summary>
    Function CalculateLength(ByVal part As String, ByVal low As Integer, ByVal high As Integer, ByVal val As Integer) As Decimal
        If part = "" Or high = low Then Exit Function
        Dim maxLen As Integer = GetLength(part)
        ' Example: low 100, high 900, reading 500, length 12 gives (400/800)*12 = 6.0.
        CalculateLength = CDec(((val - low) / (high - low)) * maxLen)
        ' Clamping keeps readings outside the calibrated range on the scale: with the figures
        ' above, 50 gives 0 and 950 gives 12 instead of 12.75.
        If (CalculateLength < 0) Then CalculateLength = 0
        If (CalculateLength > maxLen) Then CalculateLength = maxLen
    End Function


    ''' <summary>
    ''' Runs after each poll and after each MoveTo or speed change, so both the actual and the
    ''' target readouts follow the current unit choice and calibration.
    ''' </summary>
    Public Sub Refresh_Units()
        Actual_RAW1.Text = POS1.Value
        Actual_RAW2.Text = POS2.Value
        Actual_RAW3.Text = POS3.Value
        Actual_RAW4.Text = POS4.Value
        If Unit_Inches.Checked Then
            Actual_UNIT1.Text = String.Format("{0:f2} Inches", CalculateLength(Model1.Text, Convert.ToInt32(Begin1.Value), Convert.ToInt32(End1.Value), POS1.Value))
            Actual_UNIT2.Text = String.Format("{0:f2} Inches", CalculateLength(Model2.Text, Convert.ToInt32(Begin2.Value), Convert.ToInt32(End2.Value), POS2.Value))
            Actual_UNIT3.Text = String.Format("{0:f2} Inches", CalculateLength(Model3.Text, Convert.ToInt32(Begin3.Value), Convert.ToInt32(End3.Value), POS3.Value))
            Actual_UNIT4.Text = String.Format("{0:f2} Inches", CalculateLength(Model4.Text, Convert.ToInt32(Begin4.Value), Convert.ToInt32(End4.Value), POS4.Value))
        Else
            ' The centimeter branch scales the inch result by 2.54, so 6 inches is shown as 15.24
            ' Centimeters.
            Actual_UNIT1.Text = String.Format("{0:f2} Centimeters", (CalculateLength(Model1.Text, Convert.ToInt32(Begin1.Value), Convert.ToInt32(End1.Value), POS1.Value) * 2.54))
            Actual_UNIT2.Text = String.Format("{0:f2} Centimeters", (CalculateLength(Model2.Text, Convert.ToInt32(Begin2.Value), Convert.ToInt32(End2.Value), POS2.Value) * 2.54))
            Actual_UNIT3.Text = String.Format("{0:f2} Centimeters", (CalculateLength(Model3.Text, Convert.ToInt32(Begin3.Value), Convert.ToInt32(End3.Value), POS3.Value) * 2.54))
            Actual_UNIT4.Text = String.Format("{0:f2} Centimeters", (CalculateLength(Model4.Text, Convert.ToInt32(Begin4.Value), Convert.ToInt32(End4.Value), POS4.Value) * 2.54))
        End If
        MoveTo_RAW1.Text = MoveTo1.Value
        MoveTo_RAW2.Text = MoveTo2.Value
        MoveTo_RAW3.Text = MoveTo3.Value
        MoveTo_RAW4.Text = MoveTo4.Value
        If Unit_Inches.Checked Then
            MoveTo_UNIT1.Text = String.Format("{0:f2} Inches", CalculateLength(Model1.Text, Convert.ToInt32(Begin1.Value), Convert.ToInt32(End1.Value), MoveTo1.Value))
            MoveTo_UNIT2.Text = String.Format("{0:f2} Inches", CalculateLength(Model2.Text, Convert.ToInt32(Begin2.Value), Convert.ToInt32(End2.Value), MoveTo2.Value))
            MoveTo_UNIT3.Text = String.Format("{0:f2} Inches", CalculateLength(Model3.Text, Convert.ToInt32(Begin3.Value), Convert.ToInt32(End3.Value), MoveTo3.Value))
            MoveTo_UNIT4.Text = String.Format("{0:f2} Inches", CalculateLength(Model4.Text, Convert.ToInt32(Begin4.Value), Convert.ToInt32(End4.Value), MoveTo4.Value))
        Else
            MoveTo_UNIT1.Text = String.Format("{0:f2} Centimeters", (CalculateLength(Model1.Text, Convert.ToInt32(Begin1.Value), Convert.ToInt32(End1.Value), MoveTo1.Value) * 2.54))
            MoveTo_UNIT2.Text = String.Format("{0:f2} Centimeters", (CalculateLength(Model2.Text, Convert.ToInt32(Begin2.Value), Convert.ToInt32(End2.Value), MoveTo2.Value) * 2.54))
            MoveTo_UNIT3.Text = String.Format("{0:f2} Centimeters", (CalculateLength(Model3.Text, Convert.ToInt32(Begin3.Value), Convert.ToInt32(End3.Value), MoveTo3.Value) * 2.54))
            MoveTo_UNIT4.Text = String.Format("{0:f2} Centimeters", (CalculateLength(Model4.Text, Convert.ToInt32(Begin4.Value), Convert.ToInt32(End4.Value), MoveTo4.Value) * 2.54))
        End If
    End Sub

    ''' <summary>
    ''' Writes one EEPROM byte, making up to four attempts, each after a 100 ms pause, and stops at
    ''' the first reply other than -1; it returns that reply, or -1 after showing an error when all
    ''' attempts fail.
    ''' </summary>
    Public Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        Dim Count As Integer
        Dim Value

        Count = 1
        Value = -1
        Do
            System.Threading.Thread.Sleep(100)
            'Write the I2C command bytes
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H36, Addr, Dat})
            Value = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If (Value <> -1) Then Exit Do
            Count = Count + 1
        Loop While Count <= 4
        If (Value = -1) Then MsgBox("Communications Error.  Device did not respond as expected.")

        ' Updates the command display even when every attempt failed.
        CMD_Data("Store EEPROM Data:", "", False)
        PutEE = Value
    End Function

    ''' <summary>
    ''' Every Begin and End handler stores its 16-bit value as two bytes, high then low, at a fixed
    ''' address pair (160/161 through 174/175) between StoreSetup and StoreCancel; with the sleeps
    ''' inside those calls, each change waits at least 1.2 seconds.
    ''' </summary>
    Private Sub Begin1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin1.ValueChanged
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(160, NCDLib.Math.GetMSB(Begin1.Value))
        PutEE(161, NCDLib.Math.GetLSB(Begin1.Value))
        StoreCancel()
    End Sub

    Private Sub End1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End1.ValueChanged
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(162, NCDLib.Math.GetMSB(End1.Value))
        PutEE(163, NCDLib.Math.GetLSB(End1.Value))
        StoreCancel()
    End Sub

    Private Sub Begin2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin2.ValueChanged
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(164, NCDLib.Math.GetMSB(Begin2.Value))
        PutEE(165, NCDLib.Math.GetLSB(Begin2.Value))
        StoreCancel()
    End Sub

    Private Sub End2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End2.ValueChanged
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(166, NCDLib.Math.GetMSB(End2.Value))
        PutEE(167, NCDLib.Math.GetLSB(End2.Value))
        StoreCancel()
    End Sub

    Private Sub Begin3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin3.ValueChanged
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(168, NCDLib.Math.GetMSB(Begin3.Value))
        PutEE(169, NCDLib.Math.GetLSB(Begin3.Value))
        StoreCancel()
    End Sub

    Private Sub End3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End3.ValueChanged
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(170, NCDLib.Math.GetMSB(End3.Value))
        PutEE(171, NCDLib.Math.GetLSB(End3.Value))
        StoreCancel()
    End Sub

    Private Sub Begin4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Begin4.ValueChanged
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(172, NCDLib.Math.GetMSB(Begin4.Value))
        PutEE(173, NCDLib.Math.GetLSB(Begin4.Value))
        StoreCancel()
    End Sub

    Private Sub End4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles End4.ValueChanged
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(174, NCDLib.Math.GetMSB(End4.Value))
        PutEE(175, NCDLib.Math.GetLSB(End4.Value))
        StoreCancel()
    End Sub

    ''' <summary>
    ''' Shares this form's device connection with the mode dialog, then queries the mode once the
    ''' dialog closes so the button reflects any change made there.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        ' on button click create and show the frmDeviceMode Form.
        Dim devMode As New frmDeviceMode
        devMode.NCDComponent1 = Me.NCDComponent1
        devMode.ShowDialog()
        ' once it is closed, check to see what mode we are in.
        Dim Mode As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})
        Mode = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        ' A reply of 87 is the lockdown state; the message asks for a power cycle and End then
        ' stops the whole application at once.
        If Mode = 87 Then
            MsgBox("This Device is in Security Lockdown Mode.  Power-Cycle the Controller and Re-Run this Application to Continue.")
            End
        End If
        If Mode = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If (Mode = 85) Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If (Mode = 86) Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends the mode command with final byte &amp;H3C before a group of PutEE calls; StoreCancel
    ''' sends the same command with final byte 0 afterwards. Both reads discard the reply and wait
    ''' 500 ms before re-reading the mode.
    ''' </summary>
    Public Sub StoreSetup()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H56, &H3C})
        Dim I As Integer
        I = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        ' Re-reads the mode so the button shows the state the device is in after the command.
        CheckMode()
        Refresh()
    End Sub

    Public Sub StoreCancel()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H56, &H0})
        Dim I As Integer
        I = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub

    ''' <summary>
    ''' ''FORM THREAD SUPPORT
    ''' </summary>
    ''' <remarks></remarks>
    Delegate Sub _updateChangeMode(ByVal value As Integer)
    ''' <summary>
    ''' Can be called from any thread: off the UI thread it re-invokes itself through the delegate,
    ''' so the button is only changed on the thread that owns it; values other than 85 and 86 leave
    ''' the button as it is.
    ''' </summary>
    Private Sub UpdateChangeMode(ByVal value As Integer)
        If Me.InvokeRequired Then
            Dim MyDelegate As New _updateChangeMode(AddressOf UpdateChangeMode)
            Me.Invoke(MyDelegate, value)
        Else
            If (value = 85) Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If (value = 86) Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"

            End If
        End If
    End Sub


    ''' <summary>
    ''' Reads the device mode and handles its results the same way btnChangeMode does, but updates
    ''' the button through UpdateChangeMode so it can be called from a non-UI thread.
    ''' </summary>
    Public Sub CheckMode()
        Dim Mode As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})
        Mode = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If Mode = 87 Then
            MsgBox("This Device is in Security Lockdown Mode.  Power-Cycle the Controller and Re-Run this Application to Continue.")
            End
        End If
        If Mode = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            UpdateChangeMode(Mode)
        End If

    End Sub

    ''' <summary>
    ''' Shows the last command's description, its transmitted and received byte strings, and
    ''' Component in the method field; OneWay replaces the transmit text with a fixed notice.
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
    ''' Any exception from Process.Start is swallowed, so a missing viewer or bad address fails
    ''' silently.
    ''' </summary>
    Public Sub LinkTo(Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Linear_Actuator_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' Toggles between the expanded height, which reaches the bottom of GroupBox23, and the
        ' compact height ending at GroupBox5; both add frmBASE.OSOffset for window chrome.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox5.Top + GroupBox5.Height + frmBASE.OSOffset
        End If
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' The speed handlers set the label at once and send action 7 with the new speed for their
    ''' channel, so the change is sent to the device while the bar is still being dragged.
    ''' </summary>
    Private Sub SetSpeed4_Scroll(sender As Object, e As ScrollEventArgs) Handles SetSpeed4.Scroll
        Speed4.Text = SetSpeed4.Value
        Timer1.Enabled = False
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H4, &H7, SetSpeed4.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Refresh_Units()
        CMD_Data("Change Speed of Linear Actuator 4:", "", False)
    End Sub

    Private Sub SetSpeed3_Scroll(sender As Object, e As ScrollEventArgs) Handles SetSpeed3.Scroll
        Speed3.Text = SetSpeed3.Value
        Timer1.Enabled = False
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H3, &H7, SetSpeed3.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Refresh_Units()
        CMD_Data("Change Speed of Linear Actuator 3:", "", False)
    End Sub

    Private Sub SetSpeed2_Scroll(sender As Object, e As ScrollEventArgs) Handles SetSpeed2.Scroll
        Speed2.Text = SetSpeed2.Value
        Timer1.Enabled = False
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H2, &H7, SetSpeed2.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Refresh_Units()
        CMD_Data("Change Speed of Linear Actuator 2:", "", False)
    End Sub

    Private Sub SetSpeed1_Scroll(sender As Object, e As ScrollEventArgs) Handles SetSpeed1.Scroll
        Speed1.Text = SetSpeed1.Value
        Timer1.Enabled = False
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HDB, &H1, &H7, SetSpeed1.Value})
        result = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        Timer1.Enabled = True
        Refresh_Units()
        CMD_Data("Change Speed of Linear Actuator 1:", "", False)
    End Sub

    ''' <summary>
    ''' Saves a preset of three bytes per channel at base 80 + 3*(channel-1): speed first, then the
    ''' MoveTo target high and low bytes; channel 4 therefore uses addresses 89 to 91.
    ''' </summary>
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(80, SetSpeed1.Value)
        PutEE(81, NCDLib.Math.GetMSB(MoveTo1.Value))
        PutEE(82, NCDLib.Math.GetLSB(MoveTo1.Value))
        StoreCancel()
    End Sub
    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(83, SetSpeed2.Value)
        PutEE(84, NCDLib.Math.GetMSB(MoveTo2.Value))
        PutEE(85, NCDLib.Math.GetLSB(MoveTo2.Value))
        StoreCancel()
    End Sub
    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(86, SetSpeed3.Value)
        PutEE(87, NCDLib.Math.GetMSB(MoveTo3.Value))
        PutEE(88, NCDLib.Math.GetLSB(MoveTo3.Value))
        StoreCancel()
    End Sub
    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        If FormLoading Then Exit Sub
        StoreSetup()
        PutEE(89, SetSpeed4.Value)
        PutEE(90, NCDLib.Math.GetMSB(MoveTo4.Value))
        PutEE(91, NCDLib.Math.GetLSB(MoveTo4.Value))
        StoreCancel()
    End Sub

End Class
