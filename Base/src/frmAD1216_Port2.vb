' A Windows Forms window whose control fields lay out ten numbered channels, 33 through 42, each
' with a text box, a label and a progress bar. The fields also cover three MD check boxes, a loop
' check box, paired 8 and 12 bit buttons, and text boxes for a command's description, method,
' transmit and receive data. The constructor builds the controls. Dispose releases the designer's
' component container before the base form tears down its handles.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAD1216_Port2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Label numbers run upward while channel numbers run downward, so Label39 belongs with channel
    ''' 42 and Label48 with channel 33.
    ''' </summary>
    Friend WithEvents ADT42 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents AD42 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT41 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents AD41 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT40 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents AD40 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT39 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents AD39 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT38 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents AD38 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT37 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents AD37 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT36 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents AD36 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT35 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents AD35 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT34 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents AD34 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT33 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents AD33 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' WithEvents lets methods with Handles clauses subscribe to these controls' events
    ''' automatically whenever the field is assigned.
    ''' </summary>
    Friend WithEvents MD0 As System.Windows.Forms.CheckBox
    Friend WithEvents MD1 As System.Windows.Forms.CheckBox
    Friend WithEvents MD2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents BIT8A As System.Windows.Forms.Button
    Friend WithEvents BIT12A As System.Windows.Forms.Button
    Friend WithEvents BIT8B As System.Windows.Forms.Button
    Friend WithEvents BIT12B As System.Windows.Forms.Button
    Friend WithEvents BIT12C As System.Windows.Forms.Button
    Friend WithEvents BIT8C As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button

    ''' <summary>
    ''' Public and never assigned in this class, so it remains Nothing until a caller sets it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Starts at zero and nothing in this class changes it.
    ''' </summary>
    Public Checksum As Integer
    ''' <summary>
    ''' Field initializers run when each instance is created, so this copies frmBASE.APISupport
    ''' once; later changes to that value are not reflected here.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' InitializeComponent must run first, since every control field is Nothing until it does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' When disposing is False, other managed objects are left alone; components is Nothing
            ' when the designer registered none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
