' A Windows Forms data-collector window that declares text boxes, combo boxes, a timer, a
' background worker, buttons and a link label, together with per-instance state: a byte buffer,
' three ArrayLists and several flags. The constructor builds the controls, and Dispose releases
' the component container before the base form is disposed.
Option Explicit On

Imports System.Timers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDataCollector
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The sensor text boxes are numbered from 3 and the DS combo boxes from 2, so the two sets do
    ''' not share an index range; check the number before changing one.
    ''' </summary>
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
    Friend WithEvents DS16 As System.Windows.Forms.ComboBox
    Friend WithEvents DS15 As System.Windows.Forms.ComboBox
    Friend WithEvents DS14 As System.Windows.Forms.ComboBox
    Friend WithEvents DS13 As System.Windows.Forms.ComboBox
    Friend WithEvents DS12 As System.Windows.Forms.ComboBox
    Friend WithEvents DS11 As System.Windows.Forms.ComboBox
    Friend WithEvents DS10 As System.Windows.Forms.ComboBox
    Friend WithEvents DS9 As System.Windows.Forms.ComboBox
    Friend WithEvents DS8 As System.Windows.Forms.ComboBox
    Friend WithEvents DS7 As System.Windows.Forms.ComboBox
    Friend WithEvents DS6 As System.Windows.Forms.ComboBox
    Friend WithEvents DS5 As System.Windows.Forms.ComboBox
    Friend WithEvents DS4 As System.Windows.Forms.ComboBox
    Friend WithEvents DS3 As System.Windows.Forms.ComboBox
    Friend WithEvents DS2 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Timer1 ticks on the UI thread, while BackgroundWorker1 runs DoWork on a pool thread, so any
    ''' control access from DoWork must be marshalled back to the form.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' The initializer reads frmBASE.APISupport once, when the form is created, so later changes to
    ''' that value do not reach an existing form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public EvaluationParametersButton As Integer

    ''' <summary>
    ''' VB gives the upper bound, so B holds 13 bytes, indexed 0 through 12.
    ''' </summary>
    Public B(12) As Byte
    Public ExtractionMethod As Integer

    ''' <summary>
    ''' Each form gets its own untyped lists, so items read from them must be cast.
    ''' </summary>
    Private SetupEvaluation As New ArrayList
    Private SensorSummary As New ArrayList
    Private DataSources As New ArrayList

    Private LoadingForm As Boolean = True
    Private PuaseUpdateFalg As Boolean

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is disposed only on an explicit Dispose, not during finalization, and Finally
        ' makes sure the base form is still disposed if that call throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
