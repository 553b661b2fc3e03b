<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSCANEnhanced
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Dat2 = New System.Windows.Forms.TextBox()
        Me.StartBank = New System.Windows.Forms.HScrollBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Read48x2 = New System.Windows.Forms.Button()
        Me.Read16x3 = New System.Windows.Forms.Button()
        Me.DataTable = New System.Windows.Forms.DataGridView()
        Me.Bank1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bank3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dec3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Binary3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReadOne = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Dat2)
        Me.GroupBox2.Controls.Add(Me.StartBank)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 52)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "What is the Beginning Bank Number?"
        '
        'Dat2
        '
        Me.Dat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat2.Location = New System.Drawing.Point(229, 14)
        Me.Dat2.Name = "Dat2"
        Me.Dat2.Size = New System.Drawing.Size(73, 26)
        Me.Dat2.TabIndex = 51
        Me.Dat2.Text = "0"
        Me.Dat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StartBank
        '
        Me.StartBank.LargeChange = 1
        Me.StartBank.Location = New System.Drawing.Point(14, 16)
        Me.StartBank.Maximum = 208
        Me.StartBank.Name = "StartBank"
        Me.StartBank.Size = New System.Drawing.Size(209, 24)
        Me.StartBank.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Read48x2)
        Me.GroupBox3.Controls.Add(Me.Read16x3)
        Me.GroupBox3.Controls.Add(Me.DataTable)
        Me.GroupBox3.Controls.Add(Me.ReadOne)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 70)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(560, 435)
        Me.GroupBox3.TabIndex = 53
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Scan Inputs"
        '
        'Read48x2
        '
        Me.Read48x2.Location = New System.Drawing.Point(361, 402)
        Me.Read48x2.Name = "Read48x2"
        Me.Read48x2.Size = New System.Drawing.Size(184, 23)
        Me.Read48x2.TabIndex = 158
        Me.Read48x2.Text = "Read 48 Banks in 2 Requests"
        Me.Read48x2.UseVisualStyleBackColor = True
        '
        'Read16x3
        '
        Me.Read16x3.Location = New System.Drawing.Point(164, 402)
        Me.Read16x3.Name = "Read16x3"
        Me.Read16x3.Size = New System.Drawing.Size(184, 23)
        Me.Read16x3.TabIndex = 157
        Me.Read16x3.Text = "Read 48 Banks in 3 Requests"
        Me.Read16x3.UseVisualStyleBackColor = True
        '
        'DataTable
        '
        Me.DataTable.AllowUserToAddRows = False
        Me.DataTable.AllowUserToDeleteRows = False
        Me.DataTable.AllowUserToResizeColumns = False
        Me.DataTable.AllowUserToResizeRows = False
        Me.DataTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Bank1, Me.Dec1, Me.Binary1, Me.Bank2, Me.Dec2, Me.Binary2, Me.Bank3, Me.Dec3, Me.Binary3})
        Me.DataTable.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataTable.Location = New System.Drawing.Point(17, 19)
        Me.DataTable.MultiSelect = False
        Me.DataTable.Name = "DataTable"
        Me.DataTable.ReadOnly = True
        Me.DataTable.RowHeadersVisible = False
        Me.DataTable.RowHeadersWidth = 100
        Me.DataTable.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataTable.ShowCellErrors = False
        Me.DataTable.ShowCellToolTips = False
        Me.DataTable.ShowEditingIcon = False
        Me.DataTable.ShowRowErrors = False
        Me.DataTable.Size = New System.Drawing.Size(528, 377)
        Me.DataTable.TabIndex = 156
        '
        'Bank1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Bank1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Bank1.FillWeight = 35.0!
        Me.Bank1.HeaderText = "Bank"
        Me.Bank1.Name = "Bank1"
        Me.Bank1.ReadOnly = True
        Me.Bank1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Bank1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank1.Width = 35
        '
        'Dec1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dec1.FillWeight = 40.0!
        Me.Dec1.HeaderText = "Dec"
        Me.Dec1.Name = "Dec1"
        Me.Dec1.ReadOnly = True
        Me.Dec1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec1.Width = 40
        '
        'Binary1
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Binary1.HeaderText = "Binary"
        Me.Binary1.Name = "Binary1"
        Me.Binary1.ReadOnly = True
        Me.Binary1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bank2
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bank2.DefaultCellStyle = DataGridViewCellStyle4
        Me.Bank2.FillWeight = 35.0!
        Me.Bank2.HeaderText = "Bank"
        Me.Bank2.Name = "Bank2"
        Me.Bank2.ReadOnly = True
        Me.Bank2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank2.Width = 35
        '
        'Dec2
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec2.DefaultCellStyle = DataGridViewCellStyle5
        Me.Dec2.FillWeight = 40.0!
        Me.Dec2.HeaderText = "Dec"
        Me.Dec2.Name = "Dec2"
        Me.Dec2.ReadOnly = True
        Me.Dec2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec2.Width = 40
        '
        'Binary2
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Binary2.HeaderText = "Binary"
        Me.Binary2.Name = "Binary2"
        Me.Binary2.ReadOnly = True
        Me.Binary2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Bank3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Bank3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Bank3.FillWeight = 35.0!
        Me.Bank3.HeaderText = "Bank"
        Me.Bank3.Name = "Bank3"
        Me.Bank3.ReadOnly = True
        Me.Bank3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Bank3.Width = 35
        '
        'Dec3
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Dec3.DefaultCellStyle = DataGridViewCellStyle8
        Me.Dec3.FillWeight = 40.0!
        Me.Dec3.HeaderText = "Dec"
        Me.Dec3.Name = "Dec3"
        Me.Dec3.ReadOnly = True
        Me.Dec3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Dec3.Width = 40
        '
        'Binary3
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Binary3.DefaultCellStyle = DataGridViewCellStyle9
        Me.Binary3.HeaderText = "Binary"
        Me.Binary3.Name = "Binary3"
        Me.Binary3.ReadOnly = True
        Me.Binary3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ReadOne
        '
        Me.ReadOne.Location = New System.Drawing.Point(17, 402)
        Me.ReadOne.Name = "ReadOne"
        Me.ReadOne.Size = New System.Drawing.Size(141, 23)
        Me.ReadOne.TabIndex = 151
        Me.ReadOne.Text = "Read Individual Banks"
        Me.ReadOne.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(49, 711)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(560, 168)
        Me.GroupBox4.TabIndex = 54
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Click on an Input Bank Above to See a Detailed Interpretation of Received Data"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(17, 37)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(99, 26)
        Me.TextBox1.TabIndex = 52
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 620)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(155, 13)
        Me.LinkLabel1.TabIndex = 461
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "SCAN Series Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label15)
        Me.GroupBox23.Controls.Add(Me.Label16)
        Me.GroupBox23.Controls.Add(Me.Label17)
        Me.GroupBox23.Controls.Add(Me.Label18)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(9, 511)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(560, 106)
        Me.GroupBox23.TabIndex = 460
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(81, 15)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(464, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 15)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "Method"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 15)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Description"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(24, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 15)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "Receive"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 15)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(464, 21)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(81, 36)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(464, 21)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(81, 57)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(464, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(501, 5)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmSCANEnhanced
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 511)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "frmSCANEnhanced"
        Me.Text = "ProXR Enhanced SCAN Series Contact Closure Input Monitoring"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.DataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Dat2 As System.Windows.Forms.TextBox
    Friend WithEvents StartBank As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ReadOne As System.Windows.Forms.Button
    Friend WithEvents DataTable As System.Windows.Forms.DataGridView
    Friend WithEvents Read16x3 As System.Windows.Forms.Button
    Friend WithEvents Read48x2 As System.Windows.Forms.Button
    Friend WithEvents Bank1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Binary1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Binary2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bank3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dec3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Binary3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
End Class
