' Declares the controls of a Windows Forms window: status labels, menu items, a button, a group
' box of labels and two progress bars, plus a public NCD component field and a private byte array.
' Every control field is WithEvents, so handler methods in this class can bind to their events
' with Handles clauses; the NCD field and the array are not.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components that need disposing with the form; it is Nothing until code assigns a
    ''' container.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Override31 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Override16 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Override32 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents ProXROn As System.Windows.Forms.Label
    Friend WithEvents ReactorOn As System.Windows.Forms.Label
    Friend WithEvents IxbelioOn As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MaskOR_On As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend scope lets other code in the same assembly reach these menu items directly, not only
    ''' through the form.
    ''' </summary>
    Friend WithEvents IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaskAND_On As System.Windows.Forms.Label
    Friend WithEvents MaskOR_Off As System.Windows.Forms.Label
    Friend WithEvents MaskAND_Off As System.Windows.Forms.Label
    Friend WithEvents OverrideController As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GiveAllRelaysToProXRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioANReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioORReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Flag1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Flag2 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Flag3 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Flag6 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Flag5 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Flag4 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Flag8 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Flag7 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ProgressBar throws ArgumentOutOfRangeException if Value is set outside Minimum to Maximum,
    ''' so any signal reading must be clamped to that range before it is assigned.
    ''' </summary>
    Friend WithEvents RSSI As System.Windows.Forms.ProgressBar
    Friend WithEvents RSSI_Text As System.Windows.Forms.Label

    ''' <summary>
    ''' Not WithEvents, so its events need AddHandler rather than Handles; being Public, code
    ''' outside the form can also replace the instance.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Dim at class level makes this Private; it has no size, so it stays Nothing until an array is
    ''' assigned, and indexing it before then throws NullReferenceException.
    ''' </summary>
    Dim RelayStat() As Byte
End Class
