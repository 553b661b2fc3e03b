' A Windows Forms dialog laid out by the designer, whose fields are the controls for ten numbered
' readouts (33 to 42), mode check boxes, six resolution buttons and a panel of command text boxes.
' It also keeps three public values for the program: an NCD component reference, a checksum and a
' flag copied from frmBASE.APISupport. Construction runs InitializeComponent, and Dispose releases
' the components container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAD1216
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each readout has three fields: a text box and a progress bar that share the same number
    ''' (ADT42 and AD42), and a label whose number runs the other way (Label39 through Label48).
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
    ''' Check boxes MD0 to MD2 sit beside a separate chkLoop box.
    ''' </summary>
    Friend WithEvents MD0 As System.Windows.Forms.CheckBox
    Friend WithEvents MD1 As System.Windows.Forms.CheckBox
    Friend WithEvents MD2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' There are six buttons, one 8-bit and one 12-bit for each of the suffixes A, B and C.
    ''' </summary>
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
    ''' <summary>
    ''' Four labels, Label51 to Label54, sit beside the four CMD_ text boxes.
    ''' </summary>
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
    ''' Declared without New, so this field holds Nothing until another part of the program assigns
    ''' it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Starts at 0 for each new form.
    ''' </summary>
    Public Checksum As Integer
    ''' <summary>
    ''' The initializer runs while the form is being constructed and copies the Boolean. A later
    ''' change to frmBASE.APISupport does not reach an existing form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent has run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's cleanup run even if disposing the container
        ' throws.
        Try
            ' When disposing is False, managed objects are left alone. The Nothing check covers a
            ' form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
