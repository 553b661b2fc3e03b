' Declares the controls and shared state of a Windows Form, split as a partial class so the
' designer-managed half lives here. The constructor builds the UI through InitializeComponent, and
' Dispose tears down the component container and then the base form. Public fields hold a device
' component and flags that other code can read or set. Private fields keep a per-form collection
' of frame data and the id of the currently chosen event.
Imports NCDLib
Imports ConfigurationUtility.DataFrames
Imports ConfigurationUtility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIxbelioII
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The control fields have no initializer, so they stay Nothing until InitializeComponent
    ''' assigns them; any code that touches a control must run after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), and the
            ' check skips it when it was never created.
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
    ''' WithEvents lets Handles clauses in the rest of the partial class bind event handlers to
    ''' these controls.
    ''' </summary>
    Friend WithEvents chkMonth As System.Windows.Forms.CheckBox
    Friend WithEvents chkSecond As System.Windows.Forms.CheckBox
    Friend WithEvents chkMinute As System.Windows.Forms.CheckBox
    Friend WithEvents chkHour As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxReboot As System.Windows.Forms.CheckBox
    Friend WithEvents SaveBar As System.Windows.Forms.ProgressBar
    Friend WithEvents MoveToTop As System.Windows.Forms.Button
    Friend WithEvents MoveToBottom As System.Windows.Forms.Button
    Friend WithEvents btnMoveDown As System.Windows.Forms.Button
    Friend WithEvents btnMoveUp As System.Windows.Forms.Button
    Friend WithEvents btnTimeCompensation As System.Windows.Forms.Button
    Friend WithEvents btnMidnightBackupBuffer As System.Windows.Forms.Button
    Friend WithEvents timerUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnTestEvent As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BatteryCharger As System.Windows.Forms.GroupBox
    Friend WithEvents ChargeLevel As System.Windows.Forms.ComboBox
    Friend WithEvents RebootNow As System.Windows.Forms.Button
    Friend WithEvents ShowStatus As System.Windows.Forms.Button
    Friend WithEvents EraseEvents As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents Warning As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MORE As System.Windows.Forms.Button

    ''' <summary>
    ''' Has no initializer, so it is Nothing until some other code assigns it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    Public CancelTestClick As Boolean = False
    Public ReSync As Boolean = False
    ''' <summary>
    ''' The field initializer reads frmBASE.APISupport once per instance, before the constructor
    ''' body runs, so later changes to APISupport do not reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Each form instance gets its own new collection.
    ''' </summary>
    Private timerEvents As New ConfigurationUtility.FrameDataCollection
    Private currentSelectedEventId As Integer = -1

    Private Const DST_FORWARD As Integer = 8
    Private Const DST_BACKWARD As Integer = 9
End Class
