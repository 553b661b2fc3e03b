' Drives an eight-relay board with per-channel current sensing through the NCD component: the load
' handler reads the relay states, the sensor type and the stored tuning bytes. A timer then calls
' GUIRefresh, which sends the relay pattern when it has changed and redraws the raw readings,
' polarity and computed amps from a 16-byte block. The relay buttons hold their state only in
' their "ON"/"OFF" text, and GUIRefresh turns that text into the bitmask sent to the board.
' FormLoading keeps the tuning controls from writing back to the board while the load handler
' fills them.
Imports ConfigurationUtility.NCDLib

Public Class frmCMR8
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is created and passed to every read and write
    ''' helper, so later changes to frmBASE.APISupport do not reach this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Volts per amp of the configured sensor, set by the load handler from the sensor code;
    ''' CalcCurrent divides by it.
    ''' </summary>
    Public Sensativity As Double
    Public positiveFlags As Boolean
    Public negativeFlags As Boolean
    ''' <summary>
    ''' Last relay bitmask written to the board. It starts at 0, so an all-off pattern is never sent
    ''' until some relay has been on.
    ''' </summary>
    Dim OldStatus As Integer


    ''' <summary>
    ''' Each relay button only flips its own text; GUIRefresh then works out the new mask and sends
    ''' it if it has changed.
    ''' </summary>
    Private Sub Relay1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay1.Click
        If Relay1.Text = "OFF" Then Relay1.Text = "ON" Else Relay1.Text = "OFF"
        GUIRefresh()
    End Sub

    Private Sub Relay2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay2.Click
        If Relay2.Text = "OFF" Then Relay2.Text = "ON" Else Relay2.Text = "OFF"
        GUIRefresh()
    End Sub

    Private Sub Relay3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay3.Click
        If Relay3.Text = "OFF" Then Relay3.Text = "ON" Else Relay3.Text = "OFF"
        GUIRefresh()
    End Sub

    Private Sub Relay4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay4.Click
        If Relay4.Text = "OFF" Then Relay4.Text = "ON" Else Relay4.Text = "OFF"
        GUIRefresh()
    End Sub

    Private Sub Relay5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay5.Click
        If Relay5.Text = "OFF" Then Relay5.Text = "ON" Else Relay5.Text = "OFF"
        GUIRefresh()
    End Sub

    Private Sub Relay6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay6.Click
        If Relay6.Text = "OFF" Then Relay6.Text = "ON" Else Relay6.Text = "OFF"
        GUIRefresh()
    End Sub

    Private Sub Relay7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay7.Click
        If Relay7.Text = "OFF" Then Relay7.Text = "ON" Else Relay7.Text = "OFF"
        GUIRefresh()
    End Sub

    Private Sub Relay8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Relay8.Click
        If Relay8.Text = "OFF" Then Relay8.Text = "ON" Else Relay8.Text = "OFF"
        GUIRefresh()
    End Sub

    ''' <summary>
    ''' Polls the board for new readings and redraws them on each tick while Timer1 is enabled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        GUIRefresh()
    End Sub

    Public Sub GUIRefresh()
        ' Relay n adds 2^(n-1); with Relay1 and Relay3 on, state = 1 + 4 = 5.
        Dim state As Integer = 0
        If Relay1.Text = "ON" Then state = state + 1
        If Relay2.Text = "ON" Then state = state + 2
        If Relay3.Text = "ON" Then state = state + 4
        If Relay4.Text = "ON" Then state = state + 8
        If Relay5.Text = "ON" Then state = state + 16
        If Relay6.Text = "ON" Then state = state + 32
        If Relay7.Text = "ON" Then state = state + 64
        If Relay8.Text = "ON" Then state = state + 128

        If OldStatus <> state Then
            OldStatus = state
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 140, state, 1)
            ' Reads back the device's reply byte after the relay write; the value is not used.
            Dim tmp As Integer = Confirm()
        End If


        'GUI
        WriteBytesAPI(NCDComponent1, UsingAPI, &HDE, 0) 'Get All Bytes
        Dim Tarray() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 16)

        ' A missing reply ends the refresh here, leaving the previous readings on screen.
        If Tarray Is Nothing Then Exit Sub 'Invalid Data

        ' The reply holds two bytes per channel: the even index is the raw reading and the next
        ' odd index is its polarity code.
        PB1.Value = Tarray(0)
        PB2.Value = Tarray(2)
        PB3.Value = Tarray(4)
        PB4.Value = Tarray(6)
        PB5.Value = Tarray(8)
        PB6.Value = Tarray(10)
        PB7.Value = Tarray(12)
        PB8.Value = Tarray(14)

        Raw1.Text = CStr(Tarray(0))
        Polarity1.Text = DisplayPolarity(Tarray(1))

        Raw2.Text = CStr(Tarray(2))
        Polarity2.Text = DisplayPolarity(Tarray(3))

        Raw3.Text = CStr(Tarray(4))
        Polarity3.Text = DisplayPolarity(Tarray(5))

        Raw4.Text = CStr(Tarray(6))
        Polarity4.Text = DisplayPolarity(Tarray(7))

        Raw5.Text = CStr(Tarray(8))
        Polarity5.Text = DisplayPolarity(Tarray(9))

        Raw6.Text = CStr(Tarray(10))
        Polarity6.Text = DisplayPolarity(Tarray(11))

        Raw7.Text = CStr(Tarray(12))
        Polarity7.Text = DisplayPolarity(Tarray(13))

        Raw8.Text = CStr(Tarray(14))
        Polarity8.Text = DisplayPolarity(Tarray(15))

        'Experimental 
        Amps1.Text = Truncate(CalcCurrent(PB1.Value, 0).ToString, 7) : DisplayPolarity(1)
        Amps2.Text = Truncate(CalcCurrent(PB2.Value, 0).ToString, 7) : DisplayPolarity(2)
        Amps3.Text = Truncate(CalcCurrent(PB3.Value, 0).ToString, 7) : DisplayPolarity(3)
        Amps4.Text = Truncate(CalcCurrent(PB4.Value, 0).ToString, 7) : DisplayPolarity(4)
        Amps5.Text = Truncate(CalcCurrent(PB5.Value, 0).ToString, 7) : DisplayPolarity(5)
        Amps6.Text = Truncate(CalcCurrent(PB6.Value, 0).ToString, 7) : DisplayPolarity(6)
        Amps7.Text = Truncate(CalcCurrent(PB7.Value, 0).ToString, 7) : DisplayPolarity(7)
        Amps8.Text = Truncate(CalcCurrent(PB8.Value, 0).ToString, 7) : DisplayPolarity(8)

    End Sub

    ''' <summary>
    ''' Mid returns the whole text when it is shorter than Width; for longer text it keeps the first
    ''' Width characters.
    ''' </summary>
    Public Function Truncate(ByVal Text As String, ByVal Width As Integer)
        Return Mid(Text, 1, Width)
    End Function

    ''' <summary>
    ''' Codes 1 to 3 get a name; any other value, including 0, shows "0 NONE".
    ''' </summary>
    Public Function DisplayPolarity(ByVal Value As Integer)
        Dim Present As Object = "0 NONE"
        If Value = 1 Then Present = "1 DC-"
        If Value = 2 Then Present = "2 DC+"
        If Value = 3 Then Present = "3 AC"

        Return Present
    End Function

    ''' <summary>
    ''' Readings outside 0-255 give 0. Otherwise each bit is 5/256 V, divided by volts per amp. For
    ''' example, reading 128 with Sensativity 0.185 gives 128 × 0.01953125 = 2.5 V and 2.5 / 0.185 =
    ''' 13.5135…, which Truncate cuts to "13.5135".
    ''' </summary>
    Public Function CalcCurrent(ByVal SensorReading As Integer, ByVal Threshhold As Double)
        Dim Value As Object
        Value = 0
        If SensorReading < 0 Then
            Value = 0
        ElseIf SensorReading > 255 Then
            Value = 0
        Else
            Dim Adcref As Double = 0.01953125
            'Range = 5/256 = .01953125 Volts per bit
            Value = (SensorReading * Adcref) / Sensativity
        End If
        Return Value
    End Function

    Public Sub HighlightHighest()

        'Remove Old Highlights
        Raw1.BackColor = Color.White
        Raw2.BackColor = Color.White
        Raw3.BackColor = Color.White
        Raw4.BackColor = Color.White
        Raw5.BackColor = Color.White
        Raw6.BackColor = Color.White
        Raw7.BackColor = Color.White
        Raw8.BackColor = Color.White

        Dim Highest As Integer = 0
        Dim Hc As Color = Color.LightSkyBlue
        Dim Selected As Integer
        ' The text is converted to a number for each comparison. Only a strictly larger value
        ' moves Selected, so in a tie the first channel keeps it. If every reading is 0, Selected
        ' stays 0.
        If Raw1.Text > Highest Then Highest = Raw1.Text : Selected = 1
        If Raw2.Text > Highest Then Highest = Raw2.Text : Selected = 2
        If Raw3.Text > Highest Then Highest = Raw3.Text : Selected = 3
        If Raw4.Text > Highest Then Highest = Raw4.Text : Selected = 4
        If Raw5.Text > Highest Then Highest = Raw5.Text : Selected = 5
        If Raw6.Text > Highest Then Highest = Raw6.Text : Selected = 6
        If Raw7.Text > Highest Then Highest = Raw7.Text : Selected = 7
        If Raw8.Text > Highest Then Highest = Raw8.Text : Selected = 8

        If Selected = 1 Then Raw1.BackColor = Hc
        If Selected = 2 Then Raw2.BackColor = Hc
        If Selected = 3 Then Raw3.BackColor = Hc
        If Selected = 4 Then Raw4.BackColor = Hc
        If Selected = 5 Then Raw5.BackColor = Hc
        If Selected = 6 Then Raw6.BackColor = Hc
        If Selected = 7 Then Raw7.BackColor = Hc
        If Selected = 8 Then Raw8.BackColor = Hc

        ' This second pass also highlights every channel equal to the maximum. With readings 10,
        ' 40 and 40, both channel 2 and channel 3 turn blue. When all readings are 0, every box is
        ' highlighted.
        If Raw1.Text = Highest Then Raw1.BackColor = Hc
        If Raw2.Text = Highest Then Raw2.BackColor = Hc
        If Raw3.Text = Highest Then Raw3.BackColor = Hc
        If Raw4.Text = Highest Then Raw4.BackColor = Hc
        If Raw5.Text = Highest Then Raw5.BackColor = Hc
        If Raw6.Text = Highest Then Raw6.BackColor = Hc
        If Raw7.Text = Highest Then Raw7.BackColor = Hc
        If Raw8.Text = Highest Then Raw8.BackColor = Hc

    End Sub

    ''' <summary>
    ''' Stops the timer before closing so no further tick runs a refresh on a closing form.
    ''' </summary>
    Public Sub ErrorHandler()
        MsgBox("Error Communicating with Device")
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub frmCMR8_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Timer1.Enabled = False
    End Sub

    Private Sub CMR8_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim tmp As Integer
        ' The reply to this command is read as the relay bitmask. A negative reply (a failed read)
        ' is treated as all relays off.
        WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H7C, &H1)
        tmp = Me.Confirm
        If tmp < 0 Then tmp = 0
        ' Bit n-1 of the reply sets the text of relay n, the inverse of the mask that GUIRefresh
        ' builds.
        If (tmp And 1) = 1 Then Relay1.Text = "ON" Else Relay1.Text = "OFF"
        If (tmp And 2) = 2 Then Relay2.Text = "ON" Else Relay2.Text = "OFF"
        If (tmp And 4) = 4 Then Relay3.Text = "ON" Else Relay3.Text = "OFF"
        If (tmp And 8) = 8 Then Relay4.Text = "ON" Else Relay4.Text = "OFF"
        If (tmp And 16) = 16 Then Relay5.Text = "ON" Else Relay5.Text = "OFF"
        If (tmp And 32) = 32 Then Relay6.Text = "ON" Else Relay6.Text = "OFF"
        If (tmp And 64) = 64 Then Relay7.Text = "ON" Else Relay7.Text = "OFF"
        If (tmp And 128) = 128 Then Relay8.Text = "ON" Else Relay8.Text = "OFF"

        'Read Current Sensor            ACS Sensor
        tmp = GetEE(238)
        If tmp = 0 Then CurrentSensor.Text = "None" : Sensativity = 0
        If tmp = 1 Then CurrentSensor.Text = "ACS712ELCTR-05B   185mv per Amp" : Sensativity = 0.185
        If tmp = 2 Then CurrentSensor.Text = "ACS712ELCTR-20A   100mv per Amp" : Sensativity = 0.1
        If tmp = 3 Then CurrentSensor.Text = "ACS712ELCTR-30A   66mv per Amp" : Sensativity = 0.066
        Timer1.Enabled = True
        Me.Refresh()

        ' OldStatus is still 0 at this point, so if any relay was reported on, this first refresh
        ' writes the same pattern back to the board.
        GUIRefresh()
        Timer1.Enabled = True

        ' Eight stored bytes starting at address 133, one per channel, in the same order as CTune1
        ' to CTune8.
        Dim Tarray() As Byte = ReadExtendedEEPROMonCPU(NCDComponent1, 133, 8)
        If Tarray IsNot Nothing Then
            Try
                ' NumericUpDown throws when a stored byte is outside 120-135. LoadTune checks each
                ' channel on its own and lists the channels whose stored byte it cannot show.
                Dim OutOfRange As String = ""
                LoadTune(CTune1, Tarray(0), OutOfRange)
                LoadTune(CTune2, Tarray(1), OutOfRange)
                LoadTune(CTune3, Tarray(2), OutOfRange)
                LoadTune(CTune4, Tarray(3), OutOfRange)
                LoadTune(CTune5, Tarray(4), OutOfRange)
                LoadTune(CTune6, Tarray(5), OutOfRange)
                LoadTune(CTune7, Tarray(6), OutOfRange)
                LoadTune(CTune8, Tarray(7), OutOfRange)
                If OutOfRange <> "" Then MsgBox("Stored tuning value out of range for channel:" & OutOfRange)
            Catch
            End Try
        End If

        ' Only from here on do ValueChanged events from the tuning controls write to storage; the
        ' LoadTune assignments above were ignored by CTune.
        FormLoading = False
    End Sub

    ''' <summary>
    ''' Puts the stored byte into the control only when it lies within the control's range.
    ''' Otherwise the control's Tag is appended to the list passed by reference, so channels 2 and 5
    ''' out of range give " 2 5".
    ''' </summary>
    Private Sub LoadTune(ByVal Ctl As NumericUpDown, ByVal Value As Byte, ByRef OutOfRange As String)
        If Value >= Ctl.Minimum AndAlso Value <= Ctl.Maximum Then
            Ctl.Value = Value
        Else
            OutOfRange &= " " & Ctl.Tag
        End If
    End Sub

    ''' <summary>
    ''' Reads one byte directly from the component, with no API switch, and turns a negative result
    ''' into 0.
    ''' </summary>
    Public Function GetByte()
        Dim Value
        Value = NCDComponent1.ReadByte
        If Value < 0 Then Value = 0
        Return Value
    End Function

    ''' <summary>
    ''' Combines two bytes read in order, high byte first: high 1 and low 44 give 256 + 44 = 300. A
    ''' negative total becomes 0.
    ''' </summary>
    Public Function GetWord()
        Dim High, Low As Integer, Value
        High = NCDComponent1.ReadByte
        Low = NCDComponent1.ReadByte
        Value = (High * 256) + Low
        If Value < 0 Then Value = 0
        Return Value
    End Function

    ''' <summary>
    ''' Returns the device's next reply byte. Callers treat a negative value as a failed read.
    ''' </summary>
    Public Function Confirm()
        Return ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    ''' <summary>
    ''' Asks for the stored byte at Addr. A -1 reply becomes 0, so a failed read looks the same as a
    ''' stored 0 (sensor "None" for address 238).
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, &H35, Addr)
        Dim Value As Object = Confirm()
        If Value = -1 Then Value = 0
        Return Value
    End Function
    ''' <summary>
    ''' Set to True when the form is created and cleared at the end of the load handler. CTune
    ''' checks it before writing.
    ''' </summary>
    Public FormLoading As Boolean = True
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' The control's Tag is the channel number 1-8, so CTune1 stores to address 133 and CTune8 to
    ''' address 140, the same bytes the load handler reads back.
    ''' </summary>
    Private Sub CTune(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CTune1.ValueChanged, CTune2.ValueChanged, CTune3.ValueChanged, CTune4.ValueChanged, CTune5.ValueChanged, CTune6.ValueChanged, CTune7.ValueChanged, CTune8.ValueChanged
        If FormLoading Then Exit Sub
        Dim Channel As Integer = Int(sender.tag) - 1
        Dim Value As Integer = sender.value

        StoreExtendedEEPROMonCPU(NCDComponent1, 133 + Channel, New Byte() {Value})
        ' After each stored tuning change, the current limits are reset on the board.
        ReloadLimits()
    End Sub
    Public Sub ReloadLimits()
        WriteBytesAPI(NCDComponent1, True, &HDE, &HFF, &HFF) 'Reset Current Limits
    End Sub
End Class
