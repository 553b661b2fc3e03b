Imports NCDL = ConfigurationUtility.NCDLib
''' <summary>
''' Edits one digital evaluation on a controller without the TLEE module, with what its block of
''' extended EEPROM at 296 + 32 * EvaluationParametersButton holds: offset 0 on/off (0 = off), 1 the
''' interpretation method and 19–30 twelve events, the four general events and then the events for
''' bits 0 to 7 turning on (the first twelve of frmSetupEvaluationParametersDigitalTLEE's).
''' </summary>
Public Class frmSetupEvaluationParametersDigital
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' FormLoading is untyped, so it holds an Object. While it is True, the change handlers below
    ''' leave the EEPROM alone, because Load's own selections raise them too.
    ''' </summary>
    Public FormLoading = True
    ''' <summary>
    ''' A zero-based evaluation number. It picks the 32-byte block in every address here, and Timer1
    ''' sends it plus one.
    ''' </summary>
    Public EvaluationParametersButton As Integer
    Public ExtractionMethod As Integer
    Public DataSource As Integer
    Public DataSourceDescription As String

    ''' <summary>
    ''' The array order is the byte order on both read and write: item i sits at block offset 19 +
    ''' i.
    ''' </summary>
    Private Function EventDrops() As ComboBox()
        Return New ComboBox() {GEA1, GEA2, GEA3, GEA4, EventBG1_ON_B0, EventBG1_ON_B1, EventBG1_ON_B2, EventBG1_ON_B3, EventBG1_ON_B4, EventBG1_ON_B5, EventBG1_ON_B6, EventBG1_ON_B7}
    End Function

    Private Sub frmSetupEvaluationParametersDigital_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Source.Text = DataSourceDescription
        ' Reading 31 bytes covers offsets 0 to 30 of the block. Evaluation 2, for example, reads
        ' addresses 360 to 390.
        Dim results() As Byte = NCDL.ReadExtendedEEPROMonCPU(NCDComponent1, 296 + 32 * EvaluationParametersButton, 31)
        For i = 0 To 11
            EventDrops(i).Items.AddRange(NCDL.ReactorV2.MasterEventList.EventList)
            ' An event number past the list falls back to 0, Do Nothing.
            If results IsNot Nothing AndAlso results(19 + i) <= NCDL.ReactorV2.MasterEventList.EventListSize_All Then EventDrops(i).SelectedIndex = results(19 + i) Else EventDrops(i).SelectedIndex = 0
        Next
        If results IsNot Nothing Then
            ' A method byte past the list leaves the combo as the designer set it.
            If results(1) < InterpretationMethod.Items.Count Then InterpretationMethod.SelectedIndex = results(1)
            ' Setting EvalON raises EvalON_CheckedChanged, but FormLoading stops it from storing
            ' anything.
            EvalON.Checked = results(0) <> 0
            EvalOFF.Checked = results(0) = 0
        End If
        ' This repeats the handler's work because the handler does not run when EvalON's state
        ' does not change.
        Sets.Visible = EvalON.Checked
        FormLoading = False
        ' Polling starts only once every control holds its stored value.
        Timer1.Enabled = True
    End Sub

    Private Sub frmSetupEvaluationParametersDigital_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
        ' The twelve events are saved again on close, even if nothing was changed.
        WriteDrops(EvaluationParametersButton)
    End Sub

    Public Sub WriteDrops(ByVal Index As Integer)
        Dim Data(11) As Byte
        For i = 0 To 11
            ' With nothing selected, SelectedIndex is -1, which is stored as 0.
            Data(i) = System.Math.Max(0, EventDrops(i).SelectedIndex)
        Next
        ' Address 315 is block offset 19, so evaluation 1 writes 347 to 358.
        NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, 315 + 32 * Index, Data)
    End Sub

    Public Sub ReloadLimits()
        NCDL.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H68})
    End Sub

    Private Sub EvalON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvalON.CheckedChanged
        Sets.Visible = EvalON.Checked
        If FormLoading = False Then
            ' Choosing OFF unchecks EvalON, so this handler also covers that case and stores 0.
            NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, 296 + 32 * EvaluationParametersButton, New Byte() {If(EvalON.Checked, 1, 0)})
            ReloadLimits()
        End If
    End Sub

    Private Sub InterpretationMethod_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterpretationMethod.SelectedIndexChanged
        ' The raw index goes to offset 1, and Load reads it back from results(1).
        If FormLoading = False Then NCDL.StoreExtendedEEPROMonCPU(NCDComponent1, 297 + 32 * EvaluationParametersButton, New Byte() {InterpretationMethod.SelectedIndex})
    End Sub

    Private Sub DropChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GEA1.SelectedIndexChanged, GEA2.SelectedIndexChanged, GEA3.SelectedIndexChanged, GEA4.SelectedIndexChanged, EventBG1_ON_B0.SelectedIndexChanged, EventBG1_ON_B1.SelectedIndexChanged, EventBG1_ON_B2.SelectedIndexChanged, EventBG1_ON_B3.SelectedIndexChanged, EventBG1_ON_B4.SelectedIndexChanged, EventBG1_ON_B5.SelectedIndexChanged, EventBG1_ON_B6.SelectedIndexChanged, EventBG1_ON_B7.SelectedIndexChanged
        If FormLoading = False Then
            ' A change in any one combo rewrites all twelve bytes.
            WriteDrops(EvaluationParametersButton)
            ReloadLimits()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The device counts evaluations from 1. The second reply byte is the 8-bit value.
        NCDL.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H64, EvaluationParametersButton + 1})
        Dim Reading() As Byte = NCDL.ReadBytesAPI(NCDComponent1, True, 2)
        ' When no reply comes back, the labels keep their last values.
        If IsNothing(Reading) = False Then
            TextBox1.Text = Reading(1).ToString
            Dim Bits() As Label = {B0L, B1L, B2L, B3L, B4L, B5L, B6L, B7L}
            For b = 0 To 7
                ' Bit b drives label BbL. For example, a value of 5 lights B0L and B2L.
                Bits(b).Text = ((Reading(1) >> b) And 1).ToString
                Bits(b).BackColor = If(Bits(b).Text = "1", Color.Yellow, Color.White)
            Next
        End If
    End Sub
End Class
