' A Windows Forms window whose fields hold its controls and the working state its code shares. The
' constructor builds the controls through InitializeComponent. The WithEvents fields let Handles
' clauses attach event handlers to those controls. The ArrayList, flag and number fields start
' with fixed values when the form is constructed. Dispose releases the designer's component
' container before the base form tears down its own handles.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDataCollector_Remote
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form still disposes its window handles even if releasing
        ' the container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so other managed objects
            ' must not be touched. The Nothing check covers a form that never created a components
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These eight text boxes are declared out of numeric order (8 down to 5 after 4). Any code
    ''' that walks them must go by name, not by declaration order.
    ''' </summary>
    Friend WithEvents ADT1 As System.Windows.Forms.TextBox
    Friend WithEvents ADT2 As System.Windows.Forms.TextBox
    Friend WithEvents ADT3 As System.Windows.Forms.TextBox
    Friend WithEvents ADT4 As System.Windows.Forms.TextBox
    Friend WithEvents ADT8 As System.Windows.Forms.TextBox
    Friend WithEvents ADT7 As System.Windows.Forms.TextBox
    Friend WithEvents ADT6 As System.Windows.Forms.TextBox
    Friend WithEvents ADT5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The two radio buttons sit inside this group box. Within one container, Windows Forms lets
    ''' only one of them be checked at a time.
    ''' </summary>
    Friend WithEvents Res As System.Windows.Forms.GroupBox
    Friend WithEvents BIT10 As System.Windows.Forms.RadioButton
    Friend WithEvents BIT8 As System.Windows.Forms.RadioButton
    Friend WithEvents btnRead8 As System.Windows.Forms.Button
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CMD_Description, CMD_Method, CMD_Transmit and CMD_Receive are separate text boxes grouped
    ''' under GroupBox23.
    ''' </summary>
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents DS1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each SetupEvalN button is declared beside a label. The label numbers do not follow the
    ''' button numbers; for example, SetupEval5 pairs with Label21.
    ''' </summary>
    Friend WithEvents SetupEval1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SetupEval2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents SetupEval3 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SetupEval4 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SetupEval5 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SetupEval6 As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SetupEval7 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents SetupEval8 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SetupEval9 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents SetupEval10 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents SetupEval11 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents SetupEval12 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents SetupEval13 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents SetupEval14 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents SetupEval15 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents SetupEval16 As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sixteen numbered text boxes, Sensor1 to Sensor16, matching the sixteen SetupEval buttons.
    ''' </summary>
    Friend WithEvents Sensor1 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor2 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor3 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor4 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor5 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor6 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor7 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor8 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor9 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor10 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor11 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor12 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor13 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor14 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor15 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor16 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Declared from 16 down to 10, separate from DS1. Any code that lists them must go by name.
    ''' </summary>
    Friend WithEvents DS16 As System.Windows.Forms.ComboBox
    Friend WithEvents DS15 As System.Windows.Forms.ComboBox
    Friend WithEvents DS14 As System.Windows.Forms.ComboBox
    Friend WithEvents DS13 As System.Windows.Forms.ComboBox
    Friend WithEvents DS12 As System.Windows.Forms.ComboBox
    Friend WithEvents DS11 As System.Windows.Forms.ComboBox
    Friend WithEvents DS10 As System.Windows.Forms.ComboBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' A field initializer runs once, when the form is constructed, before InitializeComponent. A
    ''' later change to frmBASE.APISupport does not update this copy.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public EvaluationParametersButton As Int32
    ''' <summary>
    ''' VB array bounds are inclusive, so this array holds 13 bytes, indices 0 to 12, all starting
    ''' at zero.
    ''' </summary>
    Public B(12) As Byte
    Public ExtractionMethod As Int32
    ''' <summary>
    ''' Each of these ArrayLists starts empty for every new form instance and holds untyped Object
    ''' items, so readers must cast what they take out.
    ''' </summary>
    Private SetupEvaluation As New ArrayList
    Private SensorSummary As New ArrayList
    Private DataSources As New ArrayList
    ''' <summary>
    ''' Starts True for each new form. Code can read it to tell whether the form is still loading.
    ''' </summary>
    Private LoadingForm As Boolean = True
    Private LocalRemoteArray As New ArrayList
    Private SensorCellArray As New ArrayList
    Private RemoteSensorTimeoutArray As New ArrayList
    ''' <summary>
    ''' A Boolean field with no initializer, so it starts False.
    ''' </summary>
    Private PuaseUpdateFalg As Boolean

    ''' <summary>
    ''' InitializeComponent must run here, before any code touches the control fields, or those
    ''' fields are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
