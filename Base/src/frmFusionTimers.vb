' Declares the fields of a partial Windows Forms class: labels, a link label, a context menu strip
' with its menu items, a progress bar, a public NCD.NCDComponent and the RelayStat byte array. The
' control fields are Friend WithEvents, so methods of this class can attach to their events with
' Handles clauses. Every field starts as Nothing until it is assigned.
Imports NCD, System.IO
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.Strings

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFusionTimers
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend fields can be read or replaced by any code in the same assembly, not just by this
    ''' form.
    ''' </summary>
    Friend WithEvents ProXROn As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents IxbelioControlled As System.Windows.Forms.Label
    Friend WithEvents ProXRControlled As System.Windows.Forms.Label
    Friend WithEvents ReactorControlled As System.Windows.Forms.Label
    Friend WithEvents MaskAND_On As System.Windows.Forms.Label
    Friend WithEvents MaskOR_On As System.Windows.Forms.Label
    Friend WithEvents MaskOR_Off As System.Windows.Forms.Label
    Friend WithEvents MaskAND_Off As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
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
    ''' <summary>
    ''' A ProgressBar defaults to the range 0 to 100, so values outside that range throw until
    ''' Minimum or Maximum are changed.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    ''' <summary>
    ''' Because this field is not WithEvents, handlers for its events must be attached with
    ''' AddHandler.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' Dim at class level makes this field Private; indexing it before it is sized or assigned
    ''' raises a NullReferenceException.
    ''' </summary>
    Dim RelayStat() As Byte

End Class
