' Declares the state of a partial Windows Form: menu items and a progress bar wired through
' WithEvents, a public NCD component with integer and Boolean settings, and private lists plus a
' byte array. Only RelayArray is created at declaration.
Imports NCD
Imports StartCommOp
Imports Microsoft.VisualBasic
Imports System.Threading
Imports System.ComponentModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFusionCounters
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clauses bound to them follow the field:
    ''' assigning a new menu item moves those handlers to it.
    ''' </summary>
    Friend WithEvents GiveAllRelaysToIxbelioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioANReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioORReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    ''' <summary>
    ''' Not declared WithEvents, so this component's events cannot use Handles and need AddHandler.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean
    ''' <summary>
    ''' No type is given, so this field is Object. It starts True, so the designer and Load fill
    ''' the controls without writing them back; Load clears it.
    ''' </summary>
    Public FormLoading = True
    ''' <summary>
    ''' These Integer settings start at 0 until assigned.
    ''' </summary>
    Public EvaluationParametersButton As Integer
    Public ExtractionMethod As Integer
    Public DataSource As Integer

    ''' <summary>
    ''' Declared without New, so each list is Nothing until assigned. Entries are stored as Object
    ''' and need converting when read.
    ''' </summary>
    Private TestCounterValueArray As ArrayList
    Private TestCounterUpArray As ArrayList
    Private TestCounterDownArray As ArrayList
    Private MinArray As ArrayList
    Private MaxArray As ArrayList
    Private PowerUpArray As ArrayList
    Private CounterTypeArray As ArrayList


    ''' <summary>
    ''' The sixteen numbered lists are likewise Nothing until created.
    ''' </summary>
    Private BinByteArray1 As ArrayList
    Private BinByteArray2 As ArrayList
    Private BinByteArray3 As ArrayList
    Private BinByteArray4 As ArrayList
    Private BinByteArray5 As ArrayList
    Private BinByteArray6 As ArrayList
    Private BinByteArray7 As ArrayList
    Private BinByteArray8 As ArrayList
    Private BinByteArray9 As ArrayList
    Private BinByteArray10 As ArrayList
    Private BinByteArray11 As ArrayList
    Private BinByteArray12 As ArrayList
    Private BinByteArray13 As ArrayList
    Private BinByteArray14 As ArrayList
    Private BinByteArray15 As ArrayList
    Private BinByteArray16 As ArrayList

    Private BinaryArray As ArrayList
    ''' <summary>
    ''' Created here, so items can be added without a prior New.
    ''' </summary>
    Private RelayArray As New ArrayList
    ''' <summary>
    ''' Has no bounds, so it is Nothing until ReDim or assignment. After that its indexes start at
    ''' 0.
    ''' </summary>
    Private RelayStat() As Byte


End Class
