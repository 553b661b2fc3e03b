Imports ConfigurationUtility

Public Class frmSetupEvaluationParametersAnalogTLEE
    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public FormLoading = True 'Preventing "value changed" events from happening during Form Load
    Public Evaluator As Integer
    Public ExtractionMethod As Integer
    Public DataSource As Integer
    Public DataSourceDescription As String

    ''' <summary>
    ''' Changing the count writes it to the device at once, before the order check. N limits give
    ''' N+1 bands, so 3 limits show Limit 1 to 3 and event columns A to D.
    ''' </summary>
    Private Sub Limits_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limits.ValueChanged
        'Turn OFF the data reveiver timer
        Timer1.Enabled = False
        'Make appropriate Event Triggers down the right column active based on how many limits are set
        SetActiveEventColumns(Limits.Value)

        'If 0 Limts set make the limit fields invisible otherwise make them visible.
        If Limits.Value = 0 Then
            GroupBox2.Visible = False
            RawSensorValue.Visible = False
            Label12.Visible = False
            ProgressBar2.Visible = False
            TranslatorSensorValue.Visible = False
            GroupBox1.Visible = False
        Else
            TranslatorSensorValue.Visible = True
            GroupBox2.Visible = True
            RawSensorValue.Visible = True
            Label12.Visible = True
            ProgressBar2.Visible = True
            GroupBox1.Visible = True
        End If

        'If 1 Limit Set Give Appropriate Limit Descriptions Otherwise Supply More Descriptions !AS NEEDED!
        If Limits.Value = 1 Then
            ' Only the labels for the bands now in use are rewritten. Labels past the count keep
            ' old text but are hidden by SetActiveEventColumns.
            Des1.Text = "Events Triggered Below Limit 1"
            Des2.Text = "Events Triggered Above Limit 1"
        End If
        If Limits.Value = 2 Then
            Des1.Text = "Events Triggered Below Limit 1"
            Des2.Text = "Events Triggered Between Limit 1 and Limit 2"
            Des3.Text = "Events Triggered Above Limit 2"
        End If
        If Limits.Value = 3 Then
            Des1.Text = "Events Triggered Below Limit 1"
            Des2.Text = "Events Triggered Between Limit 1 and Limit 2"
            Des3.Text = "Events Triggered Between Limit 2 and Limit 3"
            Des4.Text = "Events Triggered Above Limit 3"
        End If
        If Limits.Value = 4 Then
            Des1.Text = "Events Triggered Below Limit 1"
            Des2.Text = "Events Triggered Between Limit 1 and Limit 2"
            Des3.Text = "Events Triggered Between Limit 2 and Limit 3"
            Des4.Text = "Events Triggered Between Limit 3 and Limit 4"
            Des5.Text = "Events Triggered Above Limit 4"
        End If
        If Limits.Value = 5 Then
            Des1.Text = "Events Triggered Below Limit 1"
            Des2.Text = "Events Triggered Between Limit 1 and Limit 2"
            Des3.Text = "Events Triggered Between Limit 2 and Limit 3"
            Des4.Text = "Events Triggered Between Limit 3 and Limit 4"
            Des5.Text = "Events Triggered Between Limit 4 and Limit 5"
            Des6.Text = "Events Triggered Above Limit 5"
        End If
        If Limits.Value = 6 Then
            Des1.Text = "Events Triggered Below Limit 1"
            Des2.Text = "Events Triggered Between Limit 1 and Limit 2"
            Des3.Text = "Events Triggered Between Limit 2 and Limit 3"
            Des4.Text = "Events Triggered Between Limit 3 and Limit 4"
            Des5.Text = "Events Triggered Between Limit 4 and Limit 5"
            Des6.Text = "Events Triggered Between Limit 5 and Limit 6"
            Des7.Text = "Events Triggered Above Limit 6"
        End If
        If Limits.Value = 7 Then
            Des1.Text = "Events Triggered Below Limit 1"
            Des2.Text = "Events Triggered Between Limit 1 and Limit 2"
            Des3.Text = "Events Triggered Between Limit 2 and Limit 3"
            Des4.Text = "Events Triggered Between Limit 3 and Limit 4"
            Des5.Text = "Events Triggered Between Limit 4 and Limit 5"
            Des6.Text = "Events Triggered Between Limit 5 and Limit 6"
            Des7.Text = "Events Triggered Between Limit 6 and Limit 7"
            Des8.Text = "Events Triggered Above Limit 7"
        End If

        'Record Total Activated Limits
        WriteTotalLimits(Evaluator)

        'Update Translated Sensor Value
        RawSensorValue.Text = 0
        ' The reading is reset to 0 so the display does not show a value from before the change;
        ' the next timer tick fills in the live value.
        TranslatorSensorValue.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, [Int](RawSensorValue.Text), True)

        'Update Data Received Progress Bar
        ProgressBar2.Value = 0

        'Turn ON the data reveiver timer
        Timer1.Enabled = True

        'Check Active Limit Order
        If CheckLimits() = False Then
            Message.Visible = True
        Else
            Message.Visible = False
        End If
    End Sub

    'Limit Activation
    Sub Entry1(ByVal Active As Boolean)
        If Active = True Then
            LimitLabel1.Visible = True
            Limit1.Visible = True
            TranslatorLimit1.Visible = True
        Else
            LimitLabel1.Visible = False
            Limit1.Visible = False
            TranslatorLimit1.Visible = False
        End If
    End Sub
    Sub Entry2(ByVal Active As Boolean)
        If Active = True Then
            LimitLabel2.Visible = True
            Limit2.Visible = True
            TranslatorLimit2.Visible = True
        Else
            LimitLabel2.Visible = False
            Limit2.Visible = False
            TranslatorLimit2.Visible = False
        End If
    End Sub
    Sub Entry3(ByVal Active As Boolean)
        If Active = True Then
            LimitLabel3.Visible = True
            Limit3.Visible = True
            TranslatorLimit3.Visible = True
        Else
            LimitLabel3.Visible = False
            Limit3.Visible = False
            TranslatorLimit3.Visible = False
        End If
    End Sub
    Sub Entry4(ByVal Active As Boolean)
        If Active = True Then
            LimitLabel4.Visible = True
            Limit4.Visible = True
            TranslatorLimit4.Visible = True
        Else
            LimitLabel4.Visible = False
            Limit4.Visible = False
            TranslatorLimit4.Visible = False
        End If
    End Sub
    Sub Entry5(ByVal Active As Boolean)
        If Active = True Then
            LimitLabel5.Visible = True
            Limit5.Visible = True
            TranslatorLimit5.Visible = True
        Else
            LimitLabel5.Visible = False
            Limit5.Visible = False
            TranslatorLimit5.Visible = False
        End If
    End Sub
    Sub Entry6(ByVal Active As Boolean)
        If Active = True Then
            LimitLabel6.Visible = True
            Limit6.Visible = True
            TranslatorLimit6.Visible = True
        Else
            LimitLabel6.Visible = False
            Limit6.Visible = False
            TranslatorLimit6.Visible = False
        End If
    End Sub
    Sub Entry7(ByVal Active As Boolean)
        If Active = True Then
            LimitLabel7.Visible = True
            Limit7.Visible = True
            TranslatorLimit7.Visible = True
        Else
            LimitLabel7.Visible = False
            Limit7.Visible = False
            TranslatorLimit7.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' N limits show entry fields 1 to N and event columns A to N+1. A value outside 0 to 7 changes
    ''' nothing.
    ''' </summary>
    Public Sub SetActiveEventColumns(ByVal TotalLimits As Integer)
        'Make the appropriate Event Trigger Columns Active
        If TotalLimits = 0 Then
            Entry1(False) : Entry2(False) : Entry3(False) : Entry4(False) : Entry5(False) : Entry6(False) : Entry7(False)
            EventColumnA(False) : EventColumnB(False) : EventColumnC(False) : EventColumnD(False)
            EventColumnE(False) : EventColumnF(False) : EventColumnG(False) : EventColumnH(False)
        End If
        If TotalLimits = 1 Then
            Entry1(True) : Entry2(False) : Entry3(False) : Entry4(False) : Entry5(False) : Entry6(False) : Entry7(False)
            EventColumnA(True) : EventColumnB(True) : EventColumnC(False) : EventColumnD(False)
            EventColumnE(False) : EventColumnF(False) : EventColumnG(False) : EventColumnH(False)
        End If
        If TotalLimits = 2 Then
            Entry1(True) : Entry2(True) : Entry3(False) : Entry4(False) : Entry5(False) : Entry6(False) : Entry7(False)
            EventColumnA(True) : EventColumnB(True) : EventColumnC(True) : EventColumnD(False)
            EventColumnE(False) : EventColumnF(False) : EventColumnG(False) : EventColumnH(False)
        End If
        If TotalLimits = 3 Then
            Entry1(True) : Entry2(True) : Entry3(True) : Entry4(False) : Entry5(False) : Entry6(False) : Entry7(False)
            EventColumnA(True) : EventColumnB(True) : EventColumnC(True) : EventColumnD(True)
            EventColumnE(False) : EventColumnF(False) : EventColumnG(False) : EventColumnH(False)
        End If
        If TotalLimits = 4 Then
            Entry1(True) : Entry2(True) : Entry3(True) : Entry4(True) : Entry5(False) : Entry6(False) : Entry7(False)
            EventColumnA(True) : EventColumnB(True) : EventColumnC(True) : EventColumnD(True)
            EventColumnE(True) : EventColumnF(False) : EventColumnG(False) : EventColumnH(False)
        End If
        If TotalLimits = 5 Then
            Entry1(True) : Entry2(True) : Entry3(True) : Entry4(True) : Entry5(True) : Entry6(False) : Entry7(False)
            EventColumnA(True) : EventColumnB(True) : EventColumnC(True) : EventColumnD(True)
            EventColumnE(True) : EventColumnF(True) : EventColumnG(False) : EventColumnH(False)
        End If
        If TotalLimits = 6 Then
            Entry1(True) : Entry2(True) : Entry3(True) : Entry4(True) : Entry5(True) : Entry6(True) : Entry7(False)
            EventColumnA(True) : EventColumnB(True) : EventColumnC(True) : EventColumnD(True)
            EventColumnE(True) : EventColumnF(True) : EventColumnG(True) : EventColumnH(False)
        End If
        If TotalLimits = 7 Then
            Entry1(True) : Entry2(True) : Entry3(True) : Entry4(True) : Entry5(True) : Entry6(True) : Entry7(True)
            EventColumnA(True) : EventColumnB(True) : EventColumnC(True) : EventColumnD(True)
            EventColumnE(True) : EventColumnF(True) : EventColumnG(True) : EventColumnH(True)
        End If
    End Sub
    'Event Columns Control
    Sub EventColumnA(ByVal Active As Boolean)
        If Active = True Then
            EventA1.Visible = True : EventA2.Visible = True : EventA3.Visible = True : EventA4.Visible = True : Des1.Visible = True
        Else
            EventA1.Visible = False : EventA2.Visible = False : EventA3.Visible = False : EventA4.Visible = False : Des1.Visible = False
        End If
    End Sub
    Sub EventColumnB(ByVal Active As Boolean)
        If Active = True Then
            EventB1.Visible = True : EventB2.Visible = True : EventB3.Visible = True : EventB4.Visible = True : Des2.Visible = True
        Else
            EventB1.Visible = False : EventB2.Visible = False : EventB3.Visible = False : EventB4.Visible = False : Des2.Visible = False
        End If
    End Sub
    Sub EventColumnC(ByVal Active As Boolean)
        If Active = True Then
            EventC1.Visible = True : EventC2.Visible = True : EventC3.Visible = True : EventC4.Visible = True : Des3.Visible = True
        Else
            EventC1.Visible = False : EventC2.Visible = False : EventC3.Visible = False : EventC4.Visible = False : Des3.Visible = False
        End If
    End Sub
    Sub EventColumnD(ByVal Active As Boolean)
        If Active = True Then
            EventD1.Visible = True : EventD2.Visible = True : EventD3.Visible = True : EventD4.Visible = True : Des4.Visible = True
        Else
            EventD1.Visible = False : EventD2.Visible = False : EventD3.Visible = False : EventD4.Visible = False : Des4.Visible = False
        End If
    End Sub
    Sub EventColumnE(ByVal Active As Boolean)
        If Active = True Then
            EventE1.Visible = True : EventE2.Visible = True : EventE3.Visible = True : EventE4.Visible = True : Des5.Visible = True
        Else
            EventE1.Visible = False : EventE2.Visible = False : EventE3.Visible = False : EventE4.Visible = False : Des5.Visible = False
        End If
    End Sub
    Sub EventColumnF(ByVal Active As Boolean)
        If Active = True Then
            EventF1.Visible = True : EventF2.Visible = True : EventF3.Visible = True : EventF4.Visible = True : Des6.Visible = True
        Else
            EventF1.Visible = False : EventF2.Visible = False : EventF3.Visible = False : EventF4.Visible = False : Des6.Visible = False
        End If
    End Sub
    Sub EventColumnG(ByVal Active As Boolean)
        If Active = True Then
            EventG1.Visible = True : EventG2.Visible = True : EventG3.Visible = True : EventG4.Visible = True : Des7.Visible = True
        Else
            EventG1.Visible = False : EventG2.Visible = False : EventG3.Visible = False : EventG4.Visible = False : Des7.Visible = False
        End If
    End Sub
    Sub EventColumnH(ByVal Active As Boolean)
        If Active = True Then
            EventH1.Visible = True : EventH2.Visible = True : EventH3.Visible = True : EventH4.Visible = True : Des8.Visible = True
        Else
            EventH1.Visible = False : EventH2.Visible = False : EventH3.Visible = False : EventH4.Visible = False : Des8.Visible = False
        End If
    End Sub

    Private Sub Limit1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limit1.ValueChanged
        SaveLimits(1)
    End Sub

    Private Sub Limit2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limit2.ValueChanged
        SaveLimits(2)
    End Sub

    ''' <summary>
    ''' Saves one limit to the device. Nothing is written while the active limits are out of order;
    ''' the warning is shown instead and the timer is left as it was. During load the write is
    ''' skipped and only the timer is re-enabled.
    ''' </summary>
    Public Sub SaveLimits(ByVal Index As Integer)

        'Check Active Limit Order
        If CheckLimits() = False Then
            Message.Visible = True : Exit Sub
        Else
            Message.Visible = False
        End If

        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = True Then
            Timer1.Enabled = True : Exit Sub
        Else
            Timer1.Enabled = False
        End If

        Dim StartAddress As Integer
        Dim LSB As Integer
        Dim MSB As Integer

        'Define Limit 1
        If Index = 1 Then
            ' Limit 1 is two bytes at 311 + 32 * slot, high byte first. For slot 2 and a value of
            ' 1000 (&H3E8), address 375 gets 3 and address 376 gets 232. The low byte is masked
            ' off before the "/" so the floating division is exact.
            StartAddress = 311 + (32 * (Evaluator))
            MSB = (Convert.ToInt64(Limit1.Value) And &HFF00) / &H100
            LSB = Convert.ToInt64(Limit1.Value) And &HFF
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, StartAddress, New Byte() {MSB, LSB})

            ReloadLimits()

            'Update Translated Value
            TranslatorLimit1.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit1.Value), False)
        End If
        'Define Limit 2
        If Index = 2 Then
            ' Limit 2 sits in the two bytes right after Limit 1, at 313 + 32 * slot.
            StartAddress = 313 + (32 * (Evaluator))
            MSB = (Convert.ToInt64(Limit2.Value) And &HFF00) / &H100
            LSB = Convert.ToInt64(Limit2.Value) And &HFF
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, StartAddress, New Byte() {MSB, LSB})

            ReloadLimits()

            'Update Translated Value
            TranslatorLimit2.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit2.Value), False)

        End If
        'Define Drops
        If Index > 2 Then
            ' Limits 3 to 7 share a 16-byte checksummed block with event column H. Changing any
            ' one of them rewrites that whole block, and the other event areas, through
            ' WriteDrops.
            WriteDrops(Evaluator)
            ReloadLimits()

            'Update Translated Values
            TranslatorLimit3.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit3.Value), False)
            TranslatorLimit4.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit4.Value), False)
            TranslatorLimit5.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit5.Value), False)
            TranslatorLimit6.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit6.Value), False)
            TranslatorLimit7.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit7.Value), False)

        End If

        'Turn the data reveiver timer back on 
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Limits must be strictly ascending across the first Limits.Value entries; two equal
    ''' neighbours fail. With limits 65, 95, 95 the check stops at the second pair, turns Limit 2
    ''' red and returns False. It always passes during load and when the count is 0.
    ''' </summary>
    Public Function CheckLimits()
        If FormLoading = True Then
            Return True
        End If

        Dim Ascending As Object = False

        If Limits.Value = 0 Then
            'Exit, not using Limits here.
            Return True
        End If

        'Step Through the Limits. (Get the Index)
        'Use the Index Minus 1 to pull the lower Limit.

        Dim TotalLimits As Integer = Convert.ToInt32(Limits.Value - 1)
        ' Compares each limit with the one before it. With a count of 1 the loop does not run and
        ' the check passes.
        For Index As Integer = 1 To TotalLimits
            If LimitValues(Index - 1).Value < LimitValues(Index).Value Then
                'Good, in order
                LimitValues(Index - 1).backcolor = Color.White
                LimitValues(Index).backcolor = Color.White
            Else
                'Bad, out of order
                LimitValues(Index - 1).backcolor = Color.Red
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Holds Limit1 to Limit7 in that order; CheckLimits relies on index N being Limit N+1.
    ''' </summary>
    Public LimitValues As New ArrayList

    Public Sub ReloadLimits()
        'Reload Limits
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H68})
    End Sub

    ''' <summary>
    ''' Order matters here. LimitValues must be filled before CheckLimits indexes it, and
    ''' AddEventsToAllDropMenus must run before ReadDrops sets SelectedIndex. The reads happen while
    ''' FormLoading is True, so the gated handlers do not write the values straight back.
    ''' </summary>
    Private Sub frmSetupEvaluationParametersAnalog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Create Interactive List of Limit References
        LimitValues.Add(Limit1)
        LimitValues.Add(Limit2)
        LimitValues.Add(Limit3)
        LimitValues.Add(Limit4)
        LimitValues.Add(Limit5)
        LimitValues.Add(Limit6)
        LimitValues.Add(Limit7)

        ' Evaluator is zero-based, so the title shows it plus one.
        Source.Text = "Evaluator: " & (Evaluator + 1).ToString & "   Data Source: " & DataSourceDescription

        AddEventsToAllDropMenus()

        'Initial Read Information from Data Source
        ReadDrops(Evaluator)
        ReadLimit1(Evaluator)
        ReadLimit2(Evaluator)
        ' Limits_ValueChanged has no FormLoading check. Reading a non-zero count runs that
        ' handler, which writes the count back and starts the timer; its order check passes
        ' because FormLoading is still True.
        ReadTotalLimits(Evaluator)
        ReadInterpretationMethod(Evaluator)

        'Read the Software Translator used for this Input from the Tool Tips of the DataSourceDescription
        Translator.SelectedItem = NCDLib.ReactorV2.GetTranslator(DataSourceDescription)

        'Turn ON the data reveiver timer
        Timer1.Enabled = True
        'This stops the events from firing off during initial load
        FormLoading = False

        RawSensorValue.Text = 0

        'Bug, this will run a zero value through the translators.
        TranslatorSensorValue.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, [Int](RawSensorValue.Text), True)

        ProgressBar2.Value = 0

        ' This runs after FormLoading is False. If it lowers a Maximum below a limit's value,
        ' NumericUpDown pulls the value down and raises ValueChanged, so SaveLimits stores the
        ' reduced value.
        LimitRules()

        'Update Translated Values
        TranslatorLimit1.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit1.Value), False)
        TranslatorLimit2.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit2.Value), False)

        If CheckLimits() = False Then
            Message.Visible = True
        Else
            Message.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Sets the highest limit allowed. Interpretation methods 0, 3 and 6 cap every limit at 255
    ''' whatever the translator. Otherwise translator 0, 1 or 2 gives 255, 1023 or 4095, and any
    ''' other translator leaves 65535.
    ''' </summary>
    Sub LimitRules()
        'Analog Smoothing
        If InterpretationMethod.SelectedIndex = 0 Or InterpretationMethod.SelectedIndex = 3 Or InterpretationMethod.SelectedIndex = 6 Then 'Data is coming in as 8 bit Analog with/without Smoothing
            'Limit the max amount allowed for an 8 bit entry.
            Limit1.Maximum = 255 : Limit2.Maximum = 255 : Limit3.Maximum = 255 : Limit4.Maximum = 255 : Limit5.Maximum = 255 : Limit6.Maximum = 255 : Limit7.Maximum = 255
            Exit Sub
        Else                                                    'Data is coming in as 16 bit Analog
            Limit1.Maximum = 65535 : Limit2.Maximum = 65535 : Limit3.Maximum = 65535 : Limit4.Maximum = 65535 : Limit5.Maximum = 65535 : Limit6.Maximum = 65535 : Limit7.Maximum = 65535
            '8-Bit Analog Voltage Translator
            If Translator.SelectedIndex = 0 Then
                Limit1.Maximum = 255 : Limit2.Maximum = 255 : Limit3.Maximum = 255 : Limit4.Maximum = 255 : Limit5.Maximum = 255 : Limit6.Maximum = 255 : Limit7.Maximum = 255
            End If
            '10-Bit Analog Voltage Translator
            If Translator.SelectedIndex = 1 Then
                Limit1.Maximum = 1023 : Limit2.Maximum = 1023 : Limit3.Maximum = 1023 : Limit4.Maximum = 1023 : Limit5.Maximum = 1023 : Limit6.Maximum = 1023 : Limit7.Maximum = 1023
            End If
            '12-Bit Analog Voltage Translator
            If Translator.SelectedIndex = 2 Then
                Limit1.Maximum = 4095 : Limit2.Maximum = 4095 : Limit3.Maximum = 4095 : Limit4.Maximum = 4095 : Limit5.Maximum = 4095 : Limit6.Maximum = 4095 : Limit7.Maximum = 4095
            End If
        End If
    End Sub

   
    ''' <summary>
    ''' If the order is bad on close, the count is set to 0. That runs Limits_ValueChanged, which
    ''' stores 0, the value this screen describes as making the evaluation inactive. Otherwise the
    ''' whole set is written once more.
    ''' </summary>
    Private Sub frmSetupEvaluationParametersAnalog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
        'Check Active Limit Order
        If CheckLimits() = False Then
            Message.Visible = True : Limits.Value = 0 : Timer1.Enabled = False
        Else
            Message.Visible = False
            WriteDrops(Evaluator)
            WriteTotalLimits(Evaluator)
            WriteLimit1(Evaluator)
            WriteLimit2(Evaluator)
        End If
    End Sub

    Public Sub ReadDrops(ByVal Index As Integer)
        Dim EEPROM As Byte()
        Dim Address As Integer

        'READ ALL EXTENDED EEPROM FOR THE EVALUATION SLOT
        Dim StartAddress As Integer = 315 + (32 * (Index))
        EEPROM = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, StartAddress, 16)
        'Set Combo Boxes with the new values
        If Not EEPROM Is Nothing Then
            'Set Events listed to "Do Nothing" if an unsupported number is loaded from the EEPROM
            Dim Index2 As Integer
            ' The combo boxes hold indexes 0 to EventListSize_All, so a larger stored byte is
            ' turned into 0 before it is assigned to SelectedIndex.
            For Index2 = 0 To 11
                If EEPROM(Index2) > NCDLib.ReactorV2.MasterEventList.EventListSize_All Then
                    EEPROM(Index2) = 0
                End If
            Next
            EventA1.SelectedIndex = EEPROM(0)
            EventA2.SelectedIndex = EEPROM(1)
            EventA3.SelectedIndex = EEPROM(2)
            EventA4.SelectedIndex = EEPROM(3)

            EventB1.SelectedIndex = EEPROM(4)
            EventB2.SelectedIndex = EEPROM(5)
            EventB3.SelectedIndex = EEPROM(6)
            EventB4.SelectedIndex = EEPROM(7)

            EventC1.SelectedIndex = EEPROM(8)
            EventC2.SelectedIndex = EEPROM(9)
            EventC3.SelectedIndex = EEPROM(10)
            EventC4.SelectedIndex = EEPROM(11)
        End If

        'Read Limits 3 to 7 and Event Column H
        Address = &HA58 + Index
        ' Asks for the block at &HA58 + slot, address low byte first. The 17 bytes read back are
        ' the 16 data bytes and one trailing byte.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 3, NCDLib.Math.GetLSB(Address), NCDLib.Math.GetMSB(Address)})
        Dim EEPROM2 As Array = NCDLib.ReadBytesAPI(NCDComponent1, True, 17)
        ' If nothing comes back, or bytes 15 and 16 match the unwritten marker, Limits 3 to 7 and
        ' column H keep their designer values (125, 155, 185, 205, 230 and "Do Nothing").
        If Not EEPROM2 Is Nothing Then
            'Make sure EEPROM2 is not uninitialized (ex: &HF0 &HFF)
            If Not (EEPROM2(16) = &HF0 AndAlso EEPROM2(15) = &HFF) Then
                'Protect Values from being wrongly entered into the EEPROM by setting out of bound numbers to "Do Nothing" (0)
                Dim Index2 As Integer
                For Index2 = 10 To 13
                    If EEPROM2(Index2) > NCDLib.ReactorV2.MasterEventList.EventListSize_All Then
                        EEPROM2(Index2) = 0
                    End If
                Next

                ' Each limit is rebuilt high byte first; bytes 1 and 44 give 300.
                Dim Value3 As Integer = (EEPROM2(0) * 256) + EEPROM2(1)
                Dim Value4 As Integer = (EEPROM2(2) * 256) + EEPROM2(3)
                Dim Value5 As Integer = (EEPROM2(4) * 256) + EEPROM2(5)
                Dim Value6 As Integer = (EEPROM2(6) * 256) + EEPROM2(7)
                Dim Value7 As Integer = (EEPROM2(8) * 256) + EEPROM2(9)

                'Keep the stored values within the allowed range
                If Value3 <= Limit3.Maximum Then
                    ' NumericUpDown throws on a value above Maximum, hence the clamp. During load
                    ' Maximum is still the designer value of 1023, because LimitRules only runs
                    ' after all reads.
                    Limit3.Value = Value3
                Else
                    Limit3.Value = Limit3.Maximum
                End If
                If Value4 <= Limit3.Maximum Then
                    Limit4.Value = Value4
                Else
                    Limit4.Value = Limit4.Maximum
                End If
                If Value5 <= Limit3.Maximum Then
                    Limit5.Value = Value5
                Else
                    Limit5.Value = Limit5.Maximum
                End If
                If Value6 <= Limit3.Maximum Then
                    Limit6.Value = Value6
                Else
                    Limit6.Value = Limit6.Maximum
                End If
                If Value7 <= Limit3.Maximum Then
                    Limit7.Value = Value7
                Else
                    Limit7.Value = Limit7.Maximum
                End If

                EventH1.SelectedIndex = EEPROM2(10)
                EventH2.SelectedIndex = EEPROM2(11)
                EventH3.SelectedIndex = EEPROM2(12)
                EventH4.SelectedIndex = EEPROM2(13)
            End If
        End If
        'Read Event Columns D to G
        Address = &HA68 + Index
        ' The block at &HA68 + slot holds columns D to G in order, four bytes per column, D1 first
        ' and G4 last.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 3, NCDLib.Math.GetLSB(Address), NCDLib.Math.GetMSB(Address)})
        Dim EEPROM3 As Array = NCDLib.ReadBytesAPI(NCDComponent1, True, 17)

        If Not EEPROM3 Is Nothing Then
            If Not (EEPROM3(16) = &HF0 AndAlso EEPROM3(15) = &HFF) Then
                'Protect Values from being wrongly entered into the EEPROM by setting out of bound numbers to "Do Nothing" (0)
                Dim Index2 As Integer
                For Index2 = 0 To 15
                    If EEPROM3(Index2) > NCDLib.ReactorV2.MasterEventList.EventListSize_All Then
                        EEPROM3(Index2) = 0
                    End If
                Next
                EventD1.SelectedIndex = EEPROM3(0)
                EventD2.SelectedIndex = EEPROM3(1)
                EventD3.SelectedIndex = EEPROM3(2)
                EventD4.SelectedIndex = EEPROM3(3)

                EventE1.SelectedIndex = EEPROM3(4)
                EventE2.SelectedIndex = EEPROM3(5)
                EventE3.SelectedIndex = EEPROM3(6)
                EventE4.SelectedIndex = EEPROM3(7)

                EventF1.SelectedIndex = EEPROM3(8)
                EventF2.SelectedIndex = EEPROM3(9)
                EventF3.SelectedIndex = EEPROM3(10)
                EventF4.SelectedIndex = EEPROM3(11)

                EventG1.SelectedIndex = EEPROM3(12)
                EventG2.SelectedIndex = EEPROM3(13)
                EventG3.SelectedIndex = EEPROM3(14)
                EventG4.SelectedIndex = EEPROM3(15)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes every event choice and Limits 3 to 7 to three separate areas. Columns A to C go to 12
    ''' bytes of extended EEPROM at 315 + 32 * slot. Limits 3 to 7 and column H go to the block at
    ''' &amp;HA58 + slot, and columns D to G to the block at &amp;HA68 + slot. Each value must fit
    ''' in a byte, since the arrays are converted to Byte.
    ''' </summary>
    Public Sub WriteDrops(ByVal Index As Integer)


        'STORE EACH SELECTION ON THE COMPUTER
        Dim Temp(12) As Integer
        Dim CheckSum As Integer
        Dim Address As Integer

        'STORE EACH SELECTION ON THE CPU

        'WRITE ALL OF THE EXTENDED EEPROM FOR THIS SLOT
        Dim StartAddress As Integer = 315 + (32 * (Index))
        Temp(0) = EventA1.SelectedIndex
        Temp(1) = EventA2.SelectedIndex
        Temp(2) = EventA3.SelectedIndex
        Temp(3) = EventA4.SelectedIndex
        Temp(4) = EventB1.SelectedIndex
        Temp(5) = EventB2.SelectedIndex
        Temp(6) = EventB3.SelectedIndex
        Temp(7) = EventB4.SelectedIndex
        Temp(8) = EventC1.SelectedIndex
        Temp(9) = EventC2.SelectedIndex
        Temp(10) = EventC3.SelectedIndex
        Temp(11) = EventC4.SelectedIndex

        'Prevent Unsupported Values From Being Written (These values would later be read out as "Do Nothing")
        Dim Index2 As Integer
        For Index2 = 0 To 11
            ' A SelectedIndex of -1, meaning no selection, is stored as 0 so it fits in a byte.
            If Temp(Index2) < 0 Then Temp(Index2) = 0
        Next

        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, StartAddress, New Byte() {Temp(0), Temp(1), Temp(2), Temp(3), Temp(4), Temp(5), Temp(6), Temp(7), Temp(8), Temp(9), Temp(10), Temp(11)})

        'STORE EACH SELECTION ON THE COMPUTER
        Dim Temp2(16) As Integer
        'STORE EACH SELECTION ON THE CPU
        Temp2(0) = NCDLib.Math.GetMSB(Limit3.Value)
        Temp2(1) = NCDLib.Math.GetLSB(Limit3.Value)
        Temp2(2) = NCDLib.Math.GetMSB(Limit4.Value)
        Temp2(3) = NCDLib.Math.GetLSB(Limit4.Value)
        Temp2(4) = NCDLib.Math.GetMSB(Limit5.Value)
        Temp2(5) = NCDLib.Math.GetLSB(Limit5.Value)
        Temp2(6) = NCDLib.Math.GetMSB(Limit6.Value)
        Temp2(7) = NCDLib.Math.GetLSB(Limit6.Value)
        Temp2(8) = NCDLib.Math.GetMSB(Limit7.Value)
        Temp2(9) = NCDLib.Math.GetLSB(Limit7.Value)

        ' Bytes 10 to 13 hold column H. Bytes 14 and 15 are never assigned and go out as 0. Bytes
        ' 0 to 9 are Limits 3 to 7, high byte first, the order ReadDrops rebuilds with byte * 256
        ' + next byte.
        Temp2(10) = EventH1.SelectedIndex
        Temp2(11) = EventH2.SelectedIndex
        Temp2(12) = EventH3.SelectedIndex
        Temp2(13) = EventH4.SelectedIndex

        'Prevent Unsupported Values From Being Written (These values would later be read out as "Do Nothing")
        For Index2 = 0 To 15
            If Temp2(Index2) < 0 Then Temp2(Index2) = 0
        Next

        ' The checksum is the sum of the 16 data bytes cut to its low byte. Bytes that add up to
        ' 300 (&H12C) give 44 (&H2C), sent as the 21st byte of the command.
        CheckSum = 0
        For Index2 = 0 To 15
            CheckSum += Temp2(Index2)
        Next
        CheckSum = CheckSum And &HFF 'Set only the last two digits of the check sum

        Address = &HA58 + Index
        ' The command is 0, 4, the address low byte then high byte, 16 data bytes and the
        ' checksum. ReadDrops reads the same block back with 0, 3 and the same address.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 4, NCDLib.Math.GetLSB(Address), NCDLib.Math.GetMSB(Address), Temp2(0), Temp2(1), Temp2(2), Temp2(3), Temp2(4), Temp2(5), Temp2(6), Temp2(7), Temp2(8), Temp2(9), Temp2(10), Temp2(11), Temp2(12), Temp2(13), Temp2(14), Temp2(15), CheckSum}) 'Write 16 bytes
        ' Reads the one-byte reply so it is not left waiting in front of the next read.
        Dim Reply As Byte() = NCDLib.ReadBytesAPI(NCDComponent1, True, 1)


        'STORE EACH SELECTION ON THE COMPUTER
        'STORE EACH SELECTION ON THE CPU
        Temp2(0) = EventD1.SelectedIndex
        Temp2(1) = EventD2.SelectedIndex
        Temp2(2) = EventD3.SelectedIndex
        Temp2(3) = EventD4.SelectedIndex
        Temp2(4) = EventE1.SelectedIndex
        Temp2(5) = EventE2.SelectedIndex
        Temp2(6) = EventE3.SelectedIndex
        Temp2(7) = EventE4.SelectedIndex
        Temp2(8) = EventF1.SelectedIndex
        Temp2(9) = EventF2.SelectedIndex
        Temp2(10) = EventF3.SelectedIndex
        Temp2(11) = EventF4.SelectedIndex
        Temp2(12) = EventG1.SelectedIndex
        Temp2(13) = EventG2.SelectedIndex
        Temp2(14) = EventG3.SelectedIndex
        Temp2(15) = EventG4.SelectedIndex

        'Prevent Unsupported Values From Being Written (These values would later be read out as "Do Nothing")
        For Index2 = 0 To 15
            If Temp2(Index2) < 0 Then Temp2(Index2) = 0
        Next

        ' Temp2 is reused here; all 16 entries were reassigned above, so nothing carries over from
        ' the limits block.
        CheckSum = 0
        For Index2 = 0 To 15
            CheckSum += Temp2(Index2)
        Next
        CheckSum = CheckSum And &HFF 'Set only the last two digits of the check sum

        Address = &HA68 + Index
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 4, NCDLib.Math.GetLSB(Address), NCDLib.Math.GetMSB(Address), Temp2(0), Temp2(1), Temp2(2), Temp2(3), Temp2(4), Temp2(5), Temp2(6), Temp2(7), Temp2(8), Temp2(9), Temp2(10), Temp2(11), Temp2(12), Temp2(13), Temp2(14), Temp2(15), CheckSum}) 'Write 16 bytes
        Dim Reply2 As Byte() = NCDLib.ReadBytesAPI(NCDComponent1, True, 1)
    End Sub

    Public Sub ReadLimit1(ByVal Index As Integer)

        'READ FIRST EXTENDED EEPROM NUMBER (Limit 1)
        Dim StartAddress As Integer = 311 + (32 * (Index))
        Dim EEPROM As Byte() = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, StartAddress, 2)
        If Not EEPROM Is Nothing Then
            Dim MSB As Integer = EEPROM(0)
            Dim LSB As Integer = EEPROM(1)
            Limit1.Value = MSB * 256 + LSB
        End If
    End Sub

    Public Sub WriteLimit1(ByVal Index As Integer)
        Dim StartAddress As Integer
        Dim LSB As Integer
        Dim MSB As Integer

        StartAddress = 311 + (32 * (Index))
        MSB = (Convert.ToInt64(Limit1.Value) And &HFF00) / &H100
        LSB = Convert.ToInt64(Limit1.Value) And &HFF
        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, StartAddress, New Byte() {MSB, LSB})
    End Sub

    Public Sub ReadLimit2(ByVal Index As Integer)

        'READ SECOND EXTENDED EEPROM NUMBER (Limit 2)
        Dim StartAddress As Integer = 313 + (32 * (Index))
        Dim EEPROM As Byte() = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, StartAddress, 2)
        If Not EEPROM Is Nothing Then
            Dim MSB As Integer = EEPROM(0)
            Dim LSB As Integer = EEPROM(1)
            Limit2.Value = MSB * 256 + LSB
        End If

    End Sub

    Public Sub WriteLimit2(ByVal Index As Integer)
        Dim StartAddress As Integer
        Dim LSB As Integer
        Dim MSB As Integer

        StartAddress = 313 + (32 * (Index))
        MSB = (Convert.ToInt64(Limit2.Value) And &HFF00) / &H100
        LSB = Convert.ToInt64(Limit2.Value) And &HFF
        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, StartAddress, New Byte() {MSB, LSB})
    End Sub

    ''' <summary>
    ''' The stored byte must be 0 to 7, the range of Limits, or assigning it throws.
    ''' </summary>
    Public Sub ReadTotalLimits(ByVal Index As Integer)


        'READ TOTAL # LIMITS USED
        Dim StartAddress As Integer = 296 + (32 * (Index))
        Dim EEPROM As Byte() = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, StartAddress, 1)
        If Not EEPROM Is Nothing Then
            Limits.Value = CInt(EEPROM(0))
        End If

    End Sub

    ''' <summary>
    ''' The stored byte must be a valid index into the 18 interpretation methods.
    ''' </summary>
    Public Sub ReadInterpretationMethod(ByVal Index As Integer)

        'READ INTERPRETATION METHOD
        Dim StartAddress As Integer = 297 + (32 * (Index))
        Dim EEPROM As Byte() = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, StartAddress, 1)
        If Not EEPROM Is Nothing Then
            InterpretationMethod.SelectedIndex = EEPROM(0)
        Else
            MsgBox("Error Reading Interpretation Method: frmSetupEvaluationParametersAnalogTLEE.InterpretationMethod")
        End If
    End Sub

    Public Sub WriteTotalLimits(ByVal Index As Integer)
        Dim StartAddress As Integer = 296 + (32 * (Index))
        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, StartAddress, New Byte() {CByte(Limits.Value)})
    End Sub

    ''' <summary>
    ''' The loop includes EventListSize_All, so each combo box holds EventListSize_All + 1 entries.
    ''' The read checks accept stored values up to that number.
    ''' </summary>
    Public Sub AddEventsToAllDropMenus()
        'REFER TO EVENT ARRAY
        Dim EventList(1000) As String
        EventList = NCDLib.ReactorV2.MasterEventList.EventList
        'ADD EVENTS TO EVENT DROP DOWN MENU COLUMB "A"
        For Index As Integer = 0 To NCDLib.ReactorV2.MasterEventList.EventListSize_All
            EventA1.Items.Add(EventList(Index))
            EventA2.Items.Add(EventList(Index))
            EventA3.Items.Add(EventList(Index))
            EventA4.Items.Add(EventList(Index))
            EventB1.Items.Add(EventList(Index))
            EventB2.Items.Add(EventList(Index))
            EventB3.Items.Add(EventList(Index))
            EventB4.Items.Add(EventList(Index))
            EventC1.Items.Add(EventList(Index))
            EventC2.Items.Add(EventList(Index))
            EventC3.Items.Add(EventList(Index))
            EventC4.Items.Add(EventList(Index))
            EventD1.Items.Add(EventList(Index))
            EventD2.Items.Add(EventList(Index))
            EventD3.Items.Add(EventList(Index))
            EventD4.Items.Add(EventList(Index))
            EventE1.Items.Add(EventList(Index))
            EventE2.Items.Add(EventList(Index))
            EventE3.Items.Add(EventList(Index))
            EventE4.Items.Add(EventList(Index))
            EventF1.Items.Add(EventList(Index))
            EventF2.Items.Add(EventList(Index))
            EventF3.Items.Add(EventList(Index))
            EventF4.Items.Add(EventList(Index))
            EventG1.Items.Add(EventList(Index))
            EventG2.Items.Add(EventList(Index))
            EventG3.Items.Add(EventList(Index))
            EventG4.Items.Add(EventList(Index))
            EventH1.Items.Add(EventList(Index))
            EventH2.Items.Add(EventList(Index))
            EventH3.Items.Add(EventList(Index))
            EventH4.Items.Add(EventList(Index))
        Next
    End Sub

    ''' <summary>
    ''' Every event change rewrites all event areas and Limits 3 to 7, then reloads. The FormLoading
    ''' check keeps ReadDrops' assignments during load from being written back.
    ''' </summary>
    Private Sub EventA1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventA1.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    ''' <summary>
    ''' Runs every 500 ms. The slot number is sent one-based, and the two reply bytes are the live
    ''' reading, high byte first.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'Send the Timer Stop request so live data stops getting sent.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H64, Evaluator + 1})
        'Then request the live data from the current slot once
        Dim EEPROM As Byte()
        Dim RawValue As Integer
        Dim Voltage As Integer
        Dim LSB As Integer
        Dim MSB As Integer

        EEPROM = NCDLib.ReadBytesAPI(NCDComponent1, True, 2)
        If Not EEPROM Is Nothing Then
            Voltage = 0
            MSB = EEPROM(0)
            LSB = EEPROM(1)
            RawValue = ConvertWord(MSB, LSB)
            'Send Raw Data to Text Box
            RawSensorValue.Text = RawValue.ToString
            'Send Raw Data to Translator
            TranslatorSensorValue.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, [Int](RawSensorValue.Text), True)
            'Send Raw Data to Progress Bar
            Try
                ' The bar's range is the smallest of 255, 1023, 2047, 4095, 8191 and 65535 that
                ' covers the reading; 300 picks 1023. Maximum is set before Value so the
                ' assignment stays in range.
                If RawValue < 256 Then
                    If ProgressBar2.Maximum <> 255 Then ProgressBar2.Maximum = 255
                ElseIf RawValue < 1024 Then
                    If ProgressBar2.Maximum <> 1023 Then ProgressBar2.Maximum = 1023
                ElseIf RawValue < 2048 Then
                    If ProgressBar2.Maximum <> 2047 Then ProgressBar2.Maximum = 2047
                ElseIf RawValue < 4096 Then
                    If ProgressBar2.Maximum <> 4095 Then ProgressBar2.Maximum = 4095
                ElseIf RawValue < 8192 Then
                    If ProgressBar2.Maximum <> 8191 Then ProgressBar2.Maximum = 8191
                ElseIf RawValue < 65536 Then
                    If ProgressBar2.Maximum <> 65535 Then ProgressBar2.Maximum = 65535
                End If
                ProgressBar2.Value = RawValue
            Catch
            End Try
        End If
        'Update Translated Values
        TranslatorLimit1.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit1.Value), False)
        TranslatorLimit2.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit2.Value), False)
        TranslatorLimit3.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit3.Value), False)
        TranslatorLimit4.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit4.Value), False)
        TranslatorLimit5.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit5.Value), False)
        TranslatorLimit6.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit6.Value), False)
        TranslatorLimit7.Text = NCDLib.ReactorV2.Translate(Translator.SelectedItem, Convert.ToInt32(Limit7.Value), False)

        'Check Active Limit Order
        If CheckLimits() = False Then
            Message.Visible = True
        Else
            Message.Visible = False
        End If
    End Sub

    'This function combines two bytes into a single whole number called a word, for easier usage.
    Function ConvertWord(ByVal MSB, ByVal LSB)
        Dim Value As Object

        Value = MSB * &H100 + LSB

        Return Value
    End Function

    ''' <summary>
    ''' The method is stored at 297 + 32 * slot. LimitRules may then lower limits, and those lowered
    ''' limits get saved through their own ValueChanged handlers.
    ''' </summary>
    Private Sub InterpretationMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterpretationMethod.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 297 + (Evaluator * 32), New Byte() {InterpretationMethod.SelectedIndex})
            LimitRules()
            ReloadLimits()
        End If
    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter
    End Sub

    Private Sub EventA2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventA2.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventA3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventA3.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventA4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventA4.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventB1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventB1.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventB2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventB2.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventB3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventB3.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventB4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventB4.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventC1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventC1.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventC2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventC2.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventC3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventC3.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    Private Sub EventC4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventC4.SelectedIndexChanged
        'If Form is already loaded the program can continue as it is currently running.  But not if form loading process is still running.
        If FormLoading = False Then
            'Read Inputs and Save Information
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    ''' <summary>
    ''' This form does not store the translator choice on the device; at load it is taken from
    ''' DataSourceDescription.
    ''' </summary>
    Private Sub Translator_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Translator.SelectedIndexChanged
        LimitRules()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
    End Sub

    Private Sub Limit3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limit3.ValueChanged
        SaveLimits(3)
    End Sub

    Private Sub Limit4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limit4.ValueChanged
        SaveLimits(4)
    End Sub

    Private Sub Limit5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limit5.ValueChanged
        SaveLimits(5)
    End Sub

    Private Sub Limit6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limit6.ValueChanged
        SaveLimits(6)
    End Sub

    Private Sub Limit7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Limit7.ValueChanged
        SaveLimits(7)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Opens the address with its default handler; any failure is ignored.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

End Class
