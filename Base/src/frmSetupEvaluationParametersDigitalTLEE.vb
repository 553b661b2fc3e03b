' Windows Forms form class holding the controls and settings for one evaluation setup, declared as
' a partial class so the designer-managed layout code and this field list build one type. The
' constructor calls InitializeComponent, which creates and arranges the WithEvents controls; any
' handlers declared with Handles on those fields attach when each field is assigned. The public
' fields after the controls carry the form's working state: an NCD component reference, an
' API-support flag copied at construction, a loading flag, and integer selectors for evaluator,
' extraction method and data source. Dispose releases the designer's component container before
' handing off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSetupEvaluationParametersDigitalTLEE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control below is a WithEvents field, so a sub declared with a Handles clause naming it
    ''' is attached when the field is assigned and detached if the field is reassigned or set to
    ''' Nothing.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GEA1 to GEA4 are four parallel combo boxes; GEA2 to GEA4 are declared further down, so code
    ''' that loops over the set must name all four.
    ''' </summary>
    Friend WithEvents GEA1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents B7 As System.Windows.Forms.Label
    ''' <summary>
    ''' B0L to B7L form an eight-label run, indexed 0 through 7, matching the B0 to B7 suffixes on
    ''' the EventBG combo boxes.
    ''' </summary>
    Friend WithEvents B0L As System.Windows.Forms.Label
    Friend WithEvents B1L As System.Windows.Forms.Label
    Friend WithEvents B2L As System.Windows.Forms.Label
    Friend WithEvents B3L As System.Windows.Forms.Label
    Friend WithEvents B4L As System.Windows.Forms.Label
    Friend WithEvents B5L As System.Windows.Forms.Label
    Friend WithEvents B6L As System.Windows.Forms.Label
    Friend WithEvents B7L As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GEA2 As System.Windows.Forms.ComboBox
    Friend WithEvents GEA3 As System.Windows.Forms.ComboBox
    Friend WithEvents GEA4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' The EventBG1_ON_B0 to B7 boxes pair with the EventBG1_OFF_B0 to B7 boxes below, giving
    ''' sixteen combo boxes for group 1, one ON and one OFF per index.
    ''' </summary>
    Friend WithEvents EventBG1_ON_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch these controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InterpretationMethod As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' EvalON and EvalOFF are radio buttons; sharing a container makes them mutually exclusive, so
    ''' checking one clears the other.
    ''' </summary>
    Friend WithEvents EvalON As System.Windows.Forms.RadioButton
    Friend WithEvents EvalOFF As System.Windows.Forms.RadioButton
    Friend WithEvents Sets As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Translator As System.Windows.Forms.ComboBox
    Friend WithEvents Source As System.Windows.Forms.TextBox
    Friend WithEvents MatchValue4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' GEB1 to GEB4 mirror the GEA1 to GEA4 set, again declared out of numeric order.
    ''' </summary>
    Friend WithEvents GEB1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GEB4 As System.Windows.Forms.ComboBox
    Friend WithEvents GEB3 As System.Windows.Forms.ComboBox
    Friend WithEvents GEB2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG1_OFF_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_OFF_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_OFF_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_OFF_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_OFF_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_OFF_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents EventBG1_OFF_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Sets2 As System.Windows.Forms.GroupBox
    Friend WithEvents Sets3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The EventBG2 ON and OFF boxes repeat the sixteen-box layout of group 1 for group 2,
    ''' interleaved here with their labels.
    ''' </summary>
    Friend WithEvents EventBG2_ON_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_OFF_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_ON_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_OFF_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_ON_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_OFF_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_ON_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_OFF_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_ON_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_ON_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents EventBG2_OFF_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents EventBG2_OFF_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' Bin1 to Bin4 pair by number with MatchValue1 to MatchValue4, four labels beside four numeric
    ''' up-down inputs.
    ''' </summary>
    Friend WithEvents Bin1 As System.Windows.Forms.Label
    Friend WithEvents Bin2 As System.Windows.Forms.Label
    Friend WithEvents Bin3 As System.Windows.Forms.Label
    Friend WithEvents Bin4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown holds a Decimal Value clamped to its Minimum and Maximum, so code storing it
    ''' as an integer needs an explicit conversion.
    ''' </summary>
    Friend WithEvents MatchValue1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MatchValue2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents MatchValue3 As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Not created in this class; it stays Nothing until outside code assigns it, so any use before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' The initializer runs once, while the form is being constructed, so a later change to
    ''' frmBASE.APISupport is not seen by an existing instance.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Declared as Object, not Boolean, and set to True at construction; nothing in this class
    ''' resets it.
    ''' </summary>
    Public FormLoading As Object = True
    ''' <summary>
    ''' These integer selectors start at 0 and the description starts as Nothing until assigned.
    ''' </summary>
    Public Evaluator As Integer
    Public ExtractionMethod As Integer
    Public DataSource As Integer
    Public DataSourceDescription As String

    ''' <summary>
    ''' InitializeComponent must run first so every control field is non-Nothing before any other
    ''' code on the form touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form cleanup runs even if disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects are
            ' left alone; components stays Nothing if no component was ever registered with the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Passing disposing on lets the base Form release its own handle and child controls by
            ' the same rule.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
