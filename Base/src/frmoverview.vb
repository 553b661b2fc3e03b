' Declares the fields of a Windows Forms window that shows sensor readings and relay states. It
' also holds the controls and lists behind trigger events and relay control. The controls carry
' WithEvents, so handlers elsewhere in the partial class can bind to them with Handles clauses.
' The plain fields after them are per-form state: the device component, options for how counts are
' extracted, and ArrayLists for tolerance, trigger and timer bookkeeping. Those lists only start
' to exist when this form's own code creates them, except those declared with New.
Option Explicit On
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports System.Math


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The relay labels are declared in no numeric order. Code that finds them by number must name
    ''' each field, or look it up through the Controls collection by name.
    ''' </summary>
    Friend WithEvents Relay4 As System.Windows.Forms.Label
    Friend WithEvents Relay19 As System.Windows.Forms.Label
    Friend WithEvents Relay3 As System.Windows.Forms.Label
    Friend WithEvents Relay18 As System.Windows.Forms.Label
    Friend WithEvents Relay2 As System.Windows.Forms.Label
    Friend WithEvents Relay17 As System.Windows.Forms.Label
    Friend WithEvents Relay1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered labels skip 55, 65, 75 and 85. A loop that builds names from a running number
    ''' would not find those four.
    ''' </summary>
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    ''' <summary>
    ''' There are sixteen sensor text boxes, numbered 1 to 16. The sixteen BinByteArray lists
    ''' further down match them in count.
    ''' </summary>
    Friend WithEvents Sensor16 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor15 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor14 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor13 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor12 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor11 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor10 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor9 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor8 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor7 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor6 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor5 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor4 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor3 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor2 As System.Windows.Forms.TextBox
    Friend WithEvents Sensor1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The combo box and the button sit beside each other as the trigger controls. Their WithEvents
    ''' handlers are where a chosen event would be acted on.
    ''' </summary>
    Friend WithEvents TriggerEvent As System.Windows.Forms.ComboBox
    Friend WithEvents TriggerAgain As System.Windows.Forms.Button
    Friend WithEvents DetailMap As System.Windows.Forms.Button
    ''' <summary>
    ''' There are three status labels for the On state and three for the Controlled state, one of
    ''' each for ProXR, Reactor and Ixbelio.
    ''' </summary>
    Friend WithEvents IxbelioOn As System.Windows.Forms.Label
    Friend WithEvents ReactorOn As System.Windows.Forms.Label
    Friend WithEvents ProXROn As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents IxbelioControlled As System.Windows.Forms.Label
    Friend WithEvents ProXRControlled As System.Windows.Forms.Label
    Friend WithEvents ReactorControlled As System.Windows.Forms.Label
    ''' <summary>
    ''' These four mask labels pair an AND and an OR rule with an On and an Off state. They match
    ''' the AND and OR items in the GiveControl menu.
    ''' </summary>
    Friend WithEvents MaskAND_Off As System.Windows.Forms.Label
    Friend WithEvents MaskAND_On As System.Windows.Forms.Label
    Friend WithEvents MaskOR_Off As System.Windows.Forms.Label
    Friend WithEvents MaskOR_On As System.Windows.Forms.Label
    ''' <summary>
    ''' A context menu of relay-control choices. Its items are declared right below it.
    ''' </summary>
    Friend WithEvents GiveControl As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' The ten items below come in pairs, one for the clicked relay and one for all relays.
    ''' Together they cover five choices: ProXR, Reactor, Ixbelio, the AND rule and the OR rule.
    ''' </summary>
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

    ''' <summary>
    ''' These fields are Public, unlike the Dim fields below, so other forms and modules can read or
    ''' set them directly.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean
    ''' <summary>
    ''' FormLoading is declared with no type, so it is an Object. It holds Nothing until it is
    ''' assigned.
    ''' </summary>
    Public FormLoading
    Public EvaluationParametersButton As Integer

    'Select Counting option: 0=Raw; 1=Proximity; 2=Raw + Evaluation Subtract; 3=Proximity + Evaluation Subtract; 4=Raw + Evaluation Number; 5=Prox + Evaluation Number 
    Public ExtractionMethod As Integer
    ''' <summary>
    ''' An Integer with no documented codes, and no default beyond zero.
    ''' </summary>
    Public DataSource As Integer

    '----------------------- Movement Tolerance --------------------------
    Dim TestCounterValueArray As ArrayList  'orig val for each sensor - stored for 10 sec (0.5sec timer tick)
    Dim TestCounterUpArray As ArrayList     'orig val for each sensor - stored for 10 sec (0.5sec timer tick)
    Dim TestCounterDownArray As ArrayList   'orig val for each sensor - stored for 10 sec (0.5sec timer tick)

    ''' <summary>
    ''' The Min and Max lists depend on the power level, which is kept per sensor in PowerUpArray.
    ''' These lists must keep the same index per sensor as that one.
    ''' </summary>
    Dim MinArray As ArrayList               'min detectable value for each sensor according to the power
    Dim MaxArray As ArrayList               'max detectable value for each sensor according to the power
    Dim PowerUpArray As ArrayList           '"True" if power is high, "False" if power is Low
    ''' <summary>
    ''' Like the lists above, this one is Nothing until it is created.
    ''' </summary>
    Dim CounterTypeArray As ArrayList
    '---------------------- Trigger Event --------------------------

    Dim BinByteArray1 As ArrayList
    Dim BinByteArray2 As ArrayList
    Dim BinByteArray3 As ArrayList
    Dim BinByteArray4 As ArrayList
    Dim BinByteArray5 As ArrayList
    Dim BinByteArray6 As ArrayList
    Dim BinByteArray7 As ArrayList
    Dim BinByteArray8 As ArrayList
    Dim BinByteArray9 As ArrayList
    Dim BinByteArray10 As ArrayList
    Dim BinByteArray11 As ArrayList
    Dim BinByteArray12 As ArrayList
    Dim BinByteArray13 As ArrayList
    Dim BinByteArray14 As ArrayList
    Dim BinByteArray15 As ArrayList
    Dim BinByteArray16 As ArrayList
    Dim BinaryArray As ArrayList
    ''' <summary>
    ''' SensorSummary and CurrentTimeArray are created with New here, so they exist as soon as the
    ''' form is built, unlike the BinByteArray lists.
    ''' </summary>
    Dim SensorSummary As New ArrayList      'Recording 0's 1's and 2's
    Dim CurrentTimeArray As New ArrayList

    '---------------------- Trigger Timer --------------------------
    Dim TriggerTimerArray As New ArrayList
    Dim CancelTimerArray As New ArrayList
    Dim RelayArray As New ArrayList

    ''' <summary>
    ''' RelayStat has no size, so it stays Nothing until code gives it one with ReDim or an
    ''' assignment.
    ''' </summary>
    Dim RelayStat() As Byte

End Class
