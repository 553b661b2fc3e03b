' Declares this form's designer-held controls, two menu items and a progress bar, plus a public
' component field and a byte array, without any methods.
Imports NCD.NCDComponent

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFusionTimersTLEE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioORReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar

    ''' <summary>
    ''' Not declared WithEvents, so Handles clauses cannot bind to its events.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until an array is assigned.
    ''' </summary>
    Private RelayStat() As Byte
End Class
