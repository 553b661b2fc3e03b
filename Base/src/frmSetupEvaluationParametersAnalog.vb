' Edits one analog evaluation slot whose settings live in the controller's extended EEPROM: the
' number of limits, the interpretation method, a lower and an upper limit, and twelve event
' selections. Slot addresses step by 32 per slot from fixed offsets: 296 for the limit count, 297
' for the method, 311 and 313 for the two-byte limits (high byte first), and 315 for the event
' bytes. Load reads the block into the controls and then clears FormLoading, so change handlers
' begin storing each edit at once. Timer1 polls a live reading and is paused while limits are
' edited. Closing stores the count, the limits and the events again.
Imports NCDL = ConfigurationUtility.NCDLib
Public Class frmSetupEvaluationParametersAnalog
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Connection used by every EEPROM read, store and API command here, so it has to be assigned
    ''' before the form loads.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Declared without a type, so it is an Object holding a Boolean. Most change handlers skip
    ''' their EEPROM writes while it is True, which keeps the values read during load from being
    ''' written straight back.
    ''' </summary>
    Public FormLoading = True

    ''' <summary>
    ''' Zero-based slot index that picks the 32-byte stride; for example, slot 2 puts its lower
    ''' limit at 311 + 64 = 375. The timer sends it one-based.
    ''' </summary>
    Public EvaluationParametersButton As Integer
    Public ExtractionMethod As Integer
    Public DataSource As Integer
    ''' <summary>
    ''' Shown in the Source box and used to pick the initial translator.
    ''' </summary>
    Public DataSourceDescription As String
    ''' <summary>
    ''' Shows controls by limit count. At 0 the limit and event controls are hidden. At 1 only the
    ''' lower box shows, labelled "Limit", with event groups A and B. At 2 both limits and groups A,
    ''' B and C show. The count is then stored and the live display is reset.
    ''' </summary>
    Private Sub Limits_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Limits.ValueChanged
        Timer1.Enabled = False
        If Limits.Value = 0 Then
            LowerLimit.Visible = False
            UpperLimit.Visible = False
            Label5.Visible = False
            Label6.Visible = False
            EventA1.Visible = False
            EventA2.Visible = False
            EventA3.Visible = False
            EventA4.Visible = False
            EventB1.Visible = False
            EventB2.Visible = False
            EventB3.Visible = False
            EventB4.Visible = False
            EventC1.Visible = False
            EventC2.Visible = False
            EventC3.Visible = False
            EventC4.Visible = False
            Label1.Visible = False
            Label2.Visible = False
            Label3.Visible = False
            Label7.Visible = False
            RawSensorValue.Visible = False
            Label12.Visible = False
            ProgressBar2.Visible = False

            TranslatorSensorValue.Visible = False
            TranslatorLowerLimit.Visible = False
            TranslatorUpperLimit.Visible = False
            GroupBox1.Visible = False

        End If

        If Limits.Value = 1 Then
            LowerLimit.Visible = True
            UpperLimit.Visible = False
            Label5.Visible = True
            Label5.Text = "Limit"
            Label6.Visible = False
            EventA1.Visible = True
            EventA2.Visible = True
            EventA3.Visible = True
            EventA4.Visible = True
            EventB1.Visible = True
            EventB2.Visible = True
            EventB3.Visible = True
            EventB4.Visible = True
            EventC1.Visible = False
            EventC2.Visible = False
            EventC3.Visible = False
            EventC4.Visible = False
            Label3.Text = "Events Triggered Above Limit"
            Label1.Visible = True
            Label2.Visible = True
            Label3.Visible = True
            Label7.Visible = False
            RawSensorValue.Visible = True
            Label12.Visible = True
            ProgressBar2.Visible = True

            TranslatorSensorValue.Visible = True
            TranslatorLowerLimit.Visible = True
            TranslatorUpperLimit.Visible = False
            GroupBox1.Visible = True

        End If

        If Limits.Value = 2 Then
            LowerLimit.Visible = True
            UpperLimit.Visible = True
            Label5.Visible = True
            Label5.Text = "Lower Limit"
            Label6.Visible = True
            EventA1.Visible = True
            EventA2.Visible = True
            EventA3.Visible = True
            EventA4.Visible = True
            EventB1.Visible = True
            EventB2.Visible = True
            EventB3.Visible = True
            EventB4.Visible = True
            EventC1.Visible = True
            EventC2.Visible = True
            EventC3.Visible = True
            EventC4.Visible = True
            Label3.Text = "Events Triggered Between Limits"
            Label1.Visible = True
            Label2.Visible = True
            Label3.Visible = True
            Label7.Visible = True
            RawSensorValue.Visible = True
            Label12.Visible = True
            ProgressBar2.Visible = True

            TranslatorSensorValue.Visible = True
            TranslatorLowerLimit.Visible = True
            TranslatorUpperLimit.Visible = True
            GroupBox1.Visible = True

        End If
        ' Not gated by FormLoading, so the count read during load is written back as soon as it is
        ' assigned.
        WriteTotalLimits(EvaluationParametersButton)
        RawSensorValue.Text = "0"
        TranslatorSensorValue.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Int(RawSensorValue.Text), True)

        ProgressBar2.Value = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Keeps the upper limit at least 2 and at least 2 above the lower limit. For example, setting
    ''' upper to 10 while lower is 12 moves lower to 8. That change fires LowerLimit_ValueChanged,
    ''' which stores the new lower value too.
    ''' </summary>
    Private Sub UpperLimit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpperLimit.ValueChanged
        Timer1.Enabled = False
        If UpperLimit.Value < 2 Then UpperLimit.Value = 2

        If UpperLimit.Value <= LowerLimit.Value Then
            LowerLimit.Value = UpperLimit.Value - 2
        End If

        If FormLoading = False Then
            Dim Add4Byte As Integer
            Dim Value4Byte As Integer
            Add4Byte = 313 + Me.EvaluationParametersButton * 32

            Dim value32bit As Int32
            ' Splits the value into a high and a low byte. For example, 1000 = &H03E8 gives {3,
            ' 232}, the order ReadUpperLimit reassembles.
            Value4Byte = (Convert.ToInt64(Me.UpperLimit.Value) And &HFF00) / 256
            value32bit = CInt((Convert.ToInt64(Me.UpperLimit.Value) And &HFF))

            NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, Add4Byte, New Byte() {Value4Byte, value32bit})
            ' Sent after the store so the controller picks up the new limit.
            ReloadLimits()

            TranslatorUpperLimit.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Me.UpperLimit.Value), False)
        End If
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' The gap rule applies only when the upper box is visible, meaning two limits. With one limit,
    ''' the lower value is bounded only by its control's Maximum.
    ''' </summary>
    Private Sub LowerLimit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerLimit.ValueChanged
        Timer1.Enabled = False
        If UpperLimit.Visible Then
            If LowerLimit.Value >= UpperLimit.Value Then
                LowerLimit.Value = UpperLimit.Value - 2
            End If
        End If

        If FormLoading = False Then
            Dim Add4Byte As Integer
            Dim Value4Byte As Integer
            Add4Byte = 311 + Me.EvaluationParametersButton * 32

            Dim value32bit As Int32
            ' Same high/low byte split as the upper limit, stored two bytes earlier at offset 311.
            Value4Byte = (Convert.ToInt64(Me.LowerLimit.Value) And &HFF00) / 256
            value32bit = CInt((Convert.ToInt64(Me.LowerLimit.Value) And &HFF))

            NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, Add4Byte, New Byte() {Value4Byte, value32bit})
            ReloadLimits()

            TranslatorLowerLimit.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Me.LowerLimit.Value), False)
        End If
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Sends a fixed two-byte API command. It is called after each stored change to limits or
    ''' events.
    ''' </summary>
    Public Sub ReloadLimits()

        NCDL.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H68})

    End Sub

    ''' <summary>
    ''' Order matters. Event items must be added before ReadDrops sets SelectedIndex, and the
    ''' translator must be chosen before the limit texts are translated.
    ''' </summary>
    Private Sub frmSetupEvaluationParametersAnalog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Source.Text = DataSourceDescription
        AddEventsToAllDropMenus()
        ReadDrops(EvaluationParametersButton)

        ReadLowerLimit(EvaluationParametersButton)
        ReadUpperLimit(EvaluationParametersButton)
        ReadTotalLimits(EvaluationParametersButton)
        ReadInterpretationMethod(EvaluationParametersButton)

        Translator.SelectedItem = NCDL.ReactorV2.GetTranslator(DataSourceDescription)

        Timer1.Enabled = True
        ' FormLoading is cleared before LimitRules runs, so any clamping LimitRules applies to the
        ' limit boxes fires their handlers and is stored.
        FormLoading = False

        RawSensorValue.Text = "0"
        TranslatorSensorValue.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Int(RawSensorValue.Text), True)
        ProgressBar2.Value = 0
        LimitRules()
        TranslatorLowerLimit.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Me.LowerLimit.Value), False)
        TranslatorUpperLimit.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Me.UpperLimit.Value), False)

    End Sub

    ''' <summary>
    ''' Sets the limit ranges. Methods 0, 3 and 6 use 0–255, with the lower limit at most 254. Other
    ''' methods take their range from the translator index: 0 gives 255, 1 gives 1023, 2 gives 4095,
    ''' and anything else gives 65535.
    ''' </summary>
    Public Sub LimitRules()
        If InterpretationMethod.SelectedIndex = 0 Or InterpretationMethod.SelectedIndex = 3 Or InterpretationMethod.SelectedIndex = 6 Then
            ' The value is clamped before Maximum is lowered. A lower limit of 300 becomes 253,
            ' leaving room below an upper limit of 255.
            If LowerLimit.Value > 255 Then LowerLimit.Value = 253
            LowerLimit.Maximum = 254

            If UpperLimit.Value > 255 Then UpperLimit.Value = 255
            UpperLimit.Maximum = 255

        Else

            LowerLimit.Maximum = 65535
            UpperLimit.Maximum = 65535
            If Translator.SelectedIndex = 0 Then
                LowerLimit.Maximum = 255
                UpperLimit.Maximum = 255
            End If
            If Translator.SelectedIndex = 1 Then
                LowerLimit.Maximum = 1023
                UpperLimit.Maximum = 1023
            End If
            If Translator.SelectedIndex = 2 Then
                LowerLimit.Maximum = 4095
                UpperLimit.Maximum = 4095
            End If
        End If
    End Sub

    ''' <summary>
    ''' The timer is stopped first so no poll runs between these stores. The interpretation method
    ''' is not stored here; it is stored only when its selection changes.
    ''' </summary>
    Private Sub frmSetupEvaluationParametersAnalog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
        WriteTotalLimits(EvaluationParametersButton)
        WriteLowerLimit(EvaluationParametersButton)
        WriteUpperLimit(EvaluationParametersButton)
        WriteDrops(EvaluationParametersButton)
    End Sub

    ''' <summary>
    ''' Reads 16 bytes starting at offset 315 but uses the first 12, in A1..C4 order. If the read
    ''' returns Nothing, the drop-downs keep their current selections.
    ''' </summary>
    Public Sub ReadDrops(ByVal Index As Integer)
        Dim Add8Byte As Integer = 315 + 32 * Index

        Dim results() As Byte = NCDL.ReadExtendedEEPROMonCPU(NCDComponent1, Add8Byte, 16)

        If IsNothing(results) = False Then

            ' Any byte above EventListSize_All maps to entry 0, so SelectedIndex always gets an
            ' index the drop-downs contain.
            For i = 0 To 11
                If results(i) > NCDL.ReactorV2.MasterEventList.EventListSize_All Then results(i) = 0
            Next

            EventA1.SelectedIndex = results(0)
            EventA2.SelectedIndex = results(1)
            EventA3.SelectedIndex = results(2)
            EventA4.SelectedIndex = results(3)
            EventB1.SelectedIndex = results(4)
            EventB2.SelectedIndex = results(5)
            EventB3.SelectedIndex = results(6)
            EventB4.SelectedIndex = results(7)
            EventC1.SelectedIndex = results(8)
            EventC2.SelectedIndex = results(9)
            EventC3.SelectedIndex = results(10)
            EventC4.SelectedIndex = results(11)
        End If

    End Sub
    ''' <summary>
    ''' Stores the twelve selections as one byte each, in the same A1..C4 order that ReadDrops
    ''' reads.
    ''' </summary>
    Public Sub WriteDrops(ByVal Index As Integer)
        Dim Add8Byte As Integer = 315 + 32 * Index

        NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, Add8Byte, New Byte() {EventA1.SelectedIndex, EventA2.SelectedIndex, EventA3.SelectedIndex, EventA4.SelectedIndex, EventB1.SelectedIndex, EventB2.SelectedIndex, EventB3.SelectedIndex, EventB4.SelectedIndex, EventC1.SelectedIndex, EventC2.SelectedIndex, EventC3.SelectedIndex, EventC4.SelectedIndex})
    End Sub
    ''' <summary>
    ''' Rebuilds the value as high * 256 + low. For example, {3, 232} gives 1000. Assigning it fires
    ''' LowerLimit_ValueChanged.
    ''' </summary>
    Public Sub ReadLowerLimit(ByVal Index As Integer)
        Dim Add4Byte As Integer = 311 + 32 * Index
        Dim value32bit As Int32
        Dim Value4Byte As Int32
        Dim results() As Byte = NCDL.ReadExtendedEEPROMonCPU(NCDComponent1, Add4Byte, 2)

        If IsNothing(results) = False Then
            Value4Byte = CInt(results(0))
            value32bit = CInt(results(1))
            LowerLimit.Value = (Value4Byte * 256) + value32bit
        End If
    End Sub
    ''' <summary>
    ''' Called on close to store the lower limit again, in the same two-byte layout as the change
    ''' handler.
    ''' </summary>
    Public Sub WriteLowerLimit(ByVal Index As Integer)
        Dim Add4Byte As Integer = 311 + 32 * Index
        Dim value32bit As Int32
        Dim Value4Byte As Int32

        Value4Byte = (Convert.ToInt64(Me.LowerLimit.Value) And &HFF00) / 256
        value32bit = CInt((Convert.ToInt64(Me.LowerLimit.Value) And &HFF))
        NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, Add4Byte, New Byte() {Value4Byte, value32bit})
    End Sub
    ''' <summary>
    ''' Same layout as the lower limit, two bytes further on at offset 313.
    ''' </summary>
    Public Sub ReadUpperLimit(ByVal Index As Integer)
        Dim Add4Byte As Integer = 313 + 32 * Index
        Dim value32bit As Int32
        Dim Value4Byte As Int32
        Dim results() As Byte = NCDL.ReadExtendedEEPROMonCPU(NCDComponent1, Add4Byte, 2)

        If IsNothing(results) = False Then
            Value4Byte = CInt(results(0))
            value32bit = CInt(results(1))
            UpperLimit.Value = (Value4Byte * 256) + value32bit
        End If
    End Sub
    Public Sub WriteUpperLimit(ByVal Index As Integer)
        Dim Add4Byte As Integer = 313 + 32 * Index
        Dim value32bit As Int32
        Dim Value4Byte As Int32

        Value4Byte = (Convert.ToInt64(Me.UpperLimit.Value) And &HFF00) / 256
        value32bit = CInt((Convert.ToInt64(Me.UpperLimit.Value) And &HFF))
        NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, Add4Byte, New Byte() {Value4Byte, value32bit})
    End Sub
    ''' <summary>
    ''' A single byte at offset 296. Assigning it to Limits runs Limits_ValueChanged, which sets
    ''' control visibility.
    ''' </summary>
    Public Sub ReadTotalLimits(ByVal Index As Integer)
        Dim Add1Byte As Integer = 296 + 32 * Index
        Dim results() As Byte = NCDL.ReadExtendedEEPROMonCPU(NCDComponent1, Add1Byte, 1)
        If IsNothing(results) = False Then Limits.Value = CInt(results(0))
    End Sub
    ''' <summary>
    ''' A single byte at offset 297, used as the combo index.
    ''' </summary>
    Public Sub ReadInterpretationMethod(ByVal Index As Integer)
        Dim Add1Byte As Integer = 297 + 32 * Index
        Dim results() As Byte = NCDL.ReadExtendedEEPROMonCPU(NCDComponent1, Add1Byte, 1)
        If IsNothing(results) = False Then InterpretationMethod.SelectedIndex = CInt(results(0))
    End Sub
    ''' <summary>
    ''' CByte holds the count in one byte, the same byte ReadTotalLimits reads.
    ''' </summary>
    Public Sub WriteTotalLimits(ByVal Index As Integer)
        Dim Add1Byte As Integer = 296 + 32 * Index
        NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, Add1Byte, New Byte() {CByte(Limits.Value)})
    End Sub


    ''' <summary>
    ''' The loop is inclusive, so each drop-down gets EventListSize_All + 1 entries. That matches
    ''' the highest index ReadDrops accepts.
    ''' </summary>
    Public Sub AddEventsToAllDropMenus()
        Dim array(1000) As String
        ' The 1001-element array declared above is replaced by the shared event list here.
        array = NCDL.ReactorV2.MasterEventList.EventList
        For i = 0 To NCDL.ReactorV2.MasterEventList.EventListSize_All
            EventA1.Items.Add(array(i))
            EventA2.Items.Add(array(i))
            EventA3.Items.Add(array(i))
            EventA4.Items.Add(array(i))
            EventB1.Items.Add(array(i))
            EventB2.Items.Add(array(i))
            EventB3.Items.Add(array(i))
            EventB4.Items.Add(array(i))
            EventC1.Items.Add(array(i))
            EventC2.Items.Add(array(i))
            EventC3.Items.Add(array(i))
            EventC4.Items.Add(array(i))
        Next
    End Sub

    ''' <summary>
    ''' A change in any event drop-down stores all twelve selections and reloads. The other eleven
    ''' handlers do the same.
    ''' </summary>
    Private Sub EventA1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventA1.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub


    ''' <summary>
    ''' Requests the reading for this slot using its one-based number, then reads two bytes. If the
    ''' read returns Nothing, the displayed value is left unchanged.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        NCDL.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H64, EvaluationParametersButton + 1})
        Dim AnalogReading() As Byte = NCDL.ReadBytesAPI(NCDComponent1, True, 2)
        If IsNothing(AnalogReading) = False Then

            Dim Rtn As Int32 = 0
            Dim LSB As Int32 = CInt(AnalogReading(0))
            Dim MSB As Int32 = CInt(AnalogReading(1))
            ' ConvertWord's parameters are named (MSB, LSB), so this call makes the first received
            ' byte the high byte. For example, {2, 16} gives 2 * 256 + 16 = 528.
            Dim RawData As Int32 = ConvertWord(LSB, MSB)

            RawSensorValue.Text = RawData.ToString
            TranslatorSensorValue.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Int(RawSensorValue.Text), True)
            Try

                ' Picks the smallest scale that covers the reading; 700 gives 1023, 3000 gives
                ' 4095. At 65536 or above no branch matches and the maximum stays as it was. If
                ' Value then exceeds the maximum, it throws and the empty Catch drops that update.
                If RawData < 256 Then
                    If ProgressBar2.Maximum <> 255 Then ProgressBar2.Maximum = 255
                ElseIf RawData < 1024 Then
                    If ProgressBar2.Maximum <> 1023 Then ProgressBar2.Maximum = 1023
                ElseIf RawData < 2048 Then
                    If ProgressBar2.Maximum <> 2047 Then ProgressBar2.Maximum = 2047
                ElseIf RawData < 4096 Then
                    If ProgressBar2.Maximum <> 4095 Then ProgressBar2.Maximum = 4095
                ElseIf RawData < 8192 Then
                    If ProgressBar2.Maximum <> 8191 Then ProgressBar2.Maximum = 8191
                ElseIf RawData < 65536 Then
                    If ProgressBar2.Maximum <> 65535 Then ProgressBar2.Maximum = 65535
                End If
                ProgressBar2.Value = RawData
            Catch
            End Try

        End If

        ' The translated limits refresh on every tick, even when the reading failed.
        TranslatorLowerLimit.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Me.LowerLimit.Value), False)
        TranslatorUpperLimit.Text = NCDL.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Me.UpperLimit.Value), False)

    End Sub


    ''' <summary>
    ''' The parameters are untyped, so the arithmetic is late-bound on Object values and the result
    ''' is an Object.
    ''' </summary>
    Public Function ConvertWord(ByVal MSB, ByVal LSB)
        ConvertWord = (MSB * 256) + LSB
    End Function


    ''' <summary>
    ''' Stores the new method at offset 297 and then reapplies the limit ranges, which can clamp and
    ''' store the limits.
    ''' </summary>
    Private Sub InterpretationMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterpretationMethod.SelectedIndexChanged
        If FormLoading = False Then
            Dim ReadAdd = 297 + Me.EvaluationParametersButton * 32

            NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, ReadAdd, New Byte() {CByte(InterpretationMethod.SelectedIndex)})
            LimitRules()
        End If


    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub

    Private Sub EventA2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventA2.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub


    Private Sub EventA3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventA3.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub


    Private Sub EventA4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventA4.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub

    Private Sub EventB1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventB1.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub

    Private Sub EventB2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventB2.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub

    Private Sub EventB3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventB3.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub

    Private Sub EventB4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventB4.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub
    Private Sub EventC1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventC1.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub

    Private Sub EventC2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventC2.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub

    Private Sub EventC3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventC3.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub

    Private Sub EventC4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventC4.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If

    End Sub

    ''' <summary>
    ''' Only reapplies the limit ranges; nothing is stored for the translator choice.
    ''' </summary>
    Private Sub Translator_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Translator.SelectedIndexChanged

        If FormLoading = True Then Exit Sub
        LimitRules()

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Opens the address through the shell. Any exception is swallowed, so a failed launch does
    ''' nothing visible.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)

        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
End Class
