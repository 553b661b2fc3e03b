' Declares the controls, shared state and disposal for a Windows Forms form that is generated by
' the designer. The form holds check boxes for date and time parts, list-ordering buttons, a
' progress bar, a timer and text boxes for a command's description, method, transmit and receive
' text. The form keeps an event collection and the selected event id as private state.
Imports ConfigurationUtility
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIxbelioIIB
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and each one holds Nothing until it
    ''' is assigned.
    ''' </summary>
    Friend WithEvents chkDay As System.Windows.Forms.CheckBox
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
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so handlers can touch controls directly.
    ''' </summary>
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

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Public flags start False, and any code holding the form can set them.
    ''' </summary>
    Public CancelTestClick As Boolean = False
    Public ReSync As Boolean = False
    ''' <summary>
    ''' The field initializer reads frmBASE.APISupport once, when the form is constructed, so later
    ''' changes to that value do not reach this copy.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private timerEvents As New FrameDataCollection
    ''' <summary>
    ''' Starts at -1, a value that can never be a zero-based list index.
    ''' </summary>
    Private currentSelectedEventId As Integer = -1

    Private Const DST_FORWARD As Integer = &H8
    Private Const DST_BACKWARD As Integer = &H9

    ''' <summary>
    ''' Controls must be created before use, so InitializeComponent runs first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, managed objects must not be touched, and components is
            ' Nothing if no designer components were added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
