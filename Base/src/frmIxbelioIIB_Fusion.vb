' Partial designer half of a Windows Forms window that builds its controls on construction,
' releases them on disposal, and holds the form's shared state: event-list and relay-control menu
' items, a progress bar, status flags, relay collections, a configuration object and a timer-event
' collection. Any handler touching the WithEvents controls depends on the constructor having run
' InitializeComponent first.
Imports System.Threading
Imports System.EventArgs
Imports System.XML
Imports System.Math
Imports ALDAVO.Base.ALDAVOLib
Imports ALDAVO.Base.ALDAVOLib.Fusion
Imports StartCommOp

Imports System.Runtime.Serialization.Formatters.Binary
Imports ConfigurationUtility

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmIxbelioIIB_Fusion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before any other use of the form, since the WithEvents control
    ''' fields stay Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if releasing the component container throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing is True), and
            ' only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ClearDaylightSavingsTimeEvents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortEvents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopySelectedEvent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UI As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents GiveControl As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GiveControlOfThisRelayToProXRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToProXRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveControlOfThisRelayToReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveControlOfThisRelayToIxbelioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioANReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioORReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Flag3 As System.Windows.Forms.Label

    Public ALDAVOComponent1 As NCD.NCDComponent
    Public CancelTestClick As Boolean = False
    Public ReSync As Boolean = False
    ''' <summary>
    ''' Being a Boolean field initializer, this copies frmBASE.APISupport once per instance at
    ''' construction, so later changes to the shared value are not seen here.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private RelayArray As ArrayList = New ArrayList()
    ''' <summary>
    ''' Stays Nothing until code assigns an array, so readers must check before indexing.
    ''' </summary>
    Private RelayStat() As Byte

    Private config As NcdBaseConfig

    ''' <summary>
    ''' Created inline, so the collection exists before the constructor body runs.
    ''' </summary>
    Private timerEvents As ConfigurationUtility.FrameDataCollection = New ConfigurationUtility.FrameDataCollection()

    Private Const DST_FORWARD As Integer = 8
    Private Const DST_BACKWARD As Integer = 9

End Class
