<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmACTuning
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Channels = New System.Windows.Forms.NumericUpDown()
        Me.Store = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Size = New System.Drawing.Size(130, 20)
        Me.Label1.Text = "Number of Channels:"
        Me.Channels.Location = New System.Drawing.Point(150, 12)
        Me.Channels.Minimum = 1
        Me.Channels.Maximum = 32
        Me.Channels.Size = New System.Drawing.Size(60, 20)
        Me.Store.Location = New System.Drawing.Point(220, 10)
        Me.Store.Size = New System.Drawing.Size(90, 24)
        Me.Store.Text = "Store"
        Me.CMD_Description.Location = New System.Drawing.Point(8, 18)
        Me.CMD_Transmit.Location = New System.Drawing.Point(8, 44)
        Me.CMD_Receive.Location = New System.Drawing.Point(8, 70)
        Me.CMD_Method.Location = New System.Drawing.Point(8, 96)
        For Each Box As System.Windows.Forms.TextBox In New System.Windows.Forms.TextBox() {Me.CMD_Description, Me.CMD_Transmit, Me.CMD_Receive, Me.CMD_Method}
            Box.Size = New System.Drawing.Size(480, 20)
            Box.ForeColor = System.Drawing.Color.Blue
            Me.GroupBox23.Controls.Add(Box)
        Next
        Me.GroupBox23.Location = New System.Drawing.Point(12, 44)
        Me.GroupBox23.Size = New System.Drawing.Size(496, 126)
        Me.GroupBox23.Text = "Communication Details:"
        Me.ClientSize = New System.Drawing.Size(520, 182)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Channels, Me.Store, Me.GroupBox23})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Text = "Device Parameters"
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Channels As System.Windows.Forms.NumericUpDown
    Friend WithEvents Store As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
End Class
