<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAPICodec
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
        Me.Tx8 = New System.Windows.Forms.TextBox()
        Me.Tx7 = New System.Windows.Forms.TextBox()
        Me.Tx6 = New System.Windows.Forms.TextBox()
        Me.Tx5 = New System.Windows.Forms.TextBox()
        Me.Tx4 = New System.Windows.Forms.TextBox()
        Me.Tx3 = New System.Windows.Forms.TextBox()
        Me.Tx2 = New System.Windows.Forms.TextBox()
        Me.Tx1 = New System.Windows.Forms.TextBox()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CommandBytes = New System.Windows.Forms.HScrollBar()
        Me.TxAPI1 = New System.Windows.Forms.TextBox()
        Me.APIEncode = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RxAPI1 = New System.Windows.Forms.TextBox()
        Me.Rx1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Tx24 = New System.Windows.Forms.TextBox()
        Me.Tx23 = New System.Windows.Forms.TextBox()
        Me.Tx22 = New System.Windows.Forms.TextBox()
        Me.Tx21 = New System.Windows.Forms.TextBox()
        Me.Tx20 = New System.Windows.Forms.TextBox()
        Me.Tx19 = New System.Windows.Forms.TextBox()
        Me.Tx18 = New System.Windows.Forms.TextBox()
        Me.Tx17 = New System.Windows.Forms.TextBox()
        Me.Tx16 = New System.Windows.Forms.TextBox()
        Me.Tx15 = New System.Windows.Forms.TextBox()
        Me.Tx14 = New System.Windows.Forms.TextBox()
        Me.Tx13 = New System.Windows.Forms.TextBox()
        Me.Tx12 = New System.Windows.Forms.TextBox()
        Me.Tx11 = New System.Windows.Forms.TextBox()
        Me.Tx10 = New System.Windows.Forms.TextBox()
        Me.Tx9 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.AD10x8 = New System.Windows.Forms.Button()
        Me.AD8x8 = New System.Windows.Forms.Button()
        Me.R4Off = New System.Windows.Forms.Button()
        Me.R4On = New System.Windows.Forms.Button()
        Me.R3Off = New System.Windows.Forms.Button()
        Me.R3On = New System.Windows.Forms.Button()
        Me.R2Off = New System.Windows.Forms.Button()
        Me.R2On = New System.Windows.Forms.Button()
        Me.R1Off = New System.Windows.Forms.Button()
        Me.R1On = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tx8
        '
        Me.Tx8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx8.Location = New System.Drawing.Point(632, 23)
        Me.Tx8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx8.MaxLength = 3
        Me.Tx8.Name = "Tx8"
        Me.Tx8.Size = New System.Drawing.Size(79, 37)
        Me.Tx8.TabIndex = 10
        Me.Tx8.Text = "0"
        Me.Tx8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx8.Visible = False
        '
        'Tx7
        '
        Me.Tx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx7.Location = New System.Drawing.Point(544, 23)
        Me.Tx7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx7.MaxLength = 3
        Me.Tx7.Name = "Tx7"
        Me.Tx7.Size = New System.Drawing.Size(79, 37)
        Me.Tx7.TabIndex = 8
        Me.Tx7.Text = "0"
        Me.Tx7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx7.Visible = False
        '
        'Tx6
        '
        Me.Tx6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx6.Location = New System.Drawing.Point(456, 23)
        Me.Tx6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx6.MaxLength = 3
        Me.Tx6.Name = "Tx6"
        Me.Tx6.Size = New System.Drawing.Size(79, 37)
        Me.Tx6.TabIndex = 7
        Me.Tx6.Text = "0"
        Me.Tx6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx6.Visible = False
        '
        'Tx5
        '
        Me.Tx5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx5.Location = New System.Drawing.Point(368, 23)
        Me.Tx5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx5.MaxLength = 3
        Me.Tx5.Name = "Tx5"
        Me.Tx5.Size = New System.Drawing.Size(79, 37)
        Me.Tx5.TabIndex = 6
        Me.Tx5.Text = "0"
        Me.Tx5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx5.Visible = False
        '
        'Tx4
        '
        Me.Tx4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx4.Location = New System.Drawing.Point(280, 23)
        Me.Tx4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx4.MaxLength = 3
        Me.Tx4.Name = "Tx4"
        Me.Tx4.Size = New System.Drawing.Size(79, 37)
        Me.Tx4.TabIndex = 5
        Me.Tx4.Text = "0"
        Me.Tx4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx4.Visible = False
        '
        'Tx3
        '
        Me.Tx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx3.Location = New System.Drawing.Point(192, 23)
        Me.Tx3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx3.MaxLength = 3
        Me.Tx3.Name = "Tx3"
        Me.Tx3.Size = New System.Drawing.Size(79, 37)
        Me.Tx3.TabIndex = 4
        Me.Tx3.Text = "0"
        Me.Tx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx3.Visible = False
        '
        'Tx2
        '
        Me.Tx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx2.Location = New System.Drawing.Point(104, 23)
        Me.Tx2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx2.MaxLength = 3
        Me.Tx2.Name = "Tx2"
        Me.Tx2.Size = New System.Drawing.Size(79, 37)
        Me.Tx2.TabIndex = 3
        Me.Tx2.Text = "33"
        Me.Tx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tx1
        '
        Me.Tx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx1.Location = New System.Drawing.Point(16, 23)
        Me.Tx1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx1.MaxLength = 3
        Me.Tx1.Name = "Tx1"
        Me.Tx1.Size = New System.Drawing.Size(79, 37)
        Me.Tx1.TabIndex = 2
        Me.Tx1.Text = "254"
        Me.Tx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(812, 15)
        Me.btnChangeMode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(285, 57)
        Me.btnChangeMode.TabIndex = 75
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.CommandBytes)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 128)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(1081, 82)
        Me.GroupBox2.TabIndex = 76
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "How Many Bytes are in the Command you Want to Send?"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(31, 33)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TextBox1.MaxLength = 3
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(97, 30)
        Me.TextBox1.TabIndex = 78
        Me.TextBox1.Text = "2"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CommandBytes
        '
        Me.CommandBytes.LargeChange = 1
        Me.CommandBytes.Location = New System.Drawing.Point(137, 31)
        Me.CommandBytes.Maximum = 24
        Me.CommandBytes.Minimum = 2
        Me.CommandBytes.Name = "CommandBytes"
        Me.CommandBytes.Size = New System.Drawing.Size(927, 28)
        Me.CommandBytes.TabIndex = 77
        Me.CommandBytes.Value = 2
        '
        'TxAPI1
        '
        Me.TxAPI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxAPI1.Location = New System.Drawing.Point(13, 23)
        Me.TxAPI1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TxAPI1.MaxLength = 3
        Me.TxAPI1.Name = "TxAPI1"
        Me.TxAPI1.Size = New System.Drawing.Size(1049, 34)
        Me.TxAPI1.TabIndex = 79
        '
        'APIEncode
        '
        Me.APIEncode.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.APIEncode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.APIEncode.Location = New System.Drawing.Point(16, 114)
        Me.APIEncode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.APIEncode.Name = "APIEncode"
        Me.APIEncode.Size = New System.Drawing.Size(1048, 44)
        Me.APIEncode.TabIndex = 77
        Me.APIEncode.Text = "Encode Command into API Format and Send to Controller"
        Me.APIEncode.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxAPI1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 401)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(1081, 64)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "API Encoded Bytes Sent to the Controller"
        Me.GroupBox1.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RxAPI1)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 473)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(1083, 68)
        Me.GroupBox3.TabIndex = 91
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "API Bytes Received from the Controller"
        Me.GroupBox3.Visible = False
        '
        'RxAPI1
        '
        Me.RxAPI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RxAPI1.Location = New System.Drawing.Point(13, 23)
        Me.RxAPI1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.RxAPI1.MaxLength = 3
        Me.RxAPI1.Name = "RxAPI1"
        Me.RxAPI1.Size = New System.Drawing.Size(1051, 34)
        Me.RxAPI1.TabIndex = 79
        '
        'Rx1
        '
        Me.Rx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rx1.Location = New System.Drawing.Point(17, 34)
        Me.Rx1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Rx1.MaxLength = 3
        Me.Rx1.Name = "Rx1"
        Me.Rx1.Size = New System.Drawing.Size(1047, 34)
        Me.Rx1.TabIndex = 92
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Rx1)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 548)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(1083, 85)
        Me.GroupBox4.TabIndex = 100
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Bytes Received from the Controller After API Decoding"
        Me.GroupBox4.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Tx24)
        Me.GroupBox5.Controls.Add(Me.Tx23)
        Me.GroupBox5.Controls.Add(Me.Tx22)
        Me.GroupBox5.Controls.Add(Me.Tx21)
        Me.GroupBox5.Controls.Add(Me.Tx20)
        Me.GroupBox5.Controls.Add(Me.Tx19)
        Me.GroupBox5.Controls.Add(Me.Tx18)
        Me.GroupBox5.Controls.Add(Me.Tx17)
        Me.GroupBox5.Controls.Add(Me.Tx16)
        Me.GroupBox5.Controls.Add(Me.Tx15)
        Me.GroupBox5.Controls.Add(Me.Tx14)
        Me.GroupBox5.Controls.Add(Me.Tx13)
        Me.GroupBox5.Controls.Add(Me.Tx12)
        Me.GroupBox5.Controls.Add(Me.Tx11)
        Me.GroupBox5.Controls.Add(Me.Tx10)
        Me.GroupBox5.Controls.Add(Me.Tx9)
        Me.GroupBox5.Controls.Add(Me.Tx1)
        Me.GroupBox5.Controls.Add(Me.APIEncode)
        Me.GroupBox5.Controls.Add(Me.Tx8)
        Me.GroupBox5.Controls.Add(Me.Tx2)
        Me.GroupBox5.Controls.Add(Me.Tx7)
        Me.GroupBox5.Controls.Add(Me.Tx3)
        Me.GroupBox5.Controls.Add(Me.Tx6)
        Me.GroupBox5.Controls.Add(Me.Tx5)
        Me.GroupBox5.Controls.Add(Me.Tx4)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 218)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(1081, 176)
        Me.GroupBox5.TabIndex = 101
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Standard Command as Found in Device Manuals"
        '
        'Tx24
        '
        Me.Tx24.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx24.Location = New System.Drawing.Point(984, 69)
        Me.Tx24.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx24.MaxLength = 3
        Me.Tx24.Name = "Tx24"
        Me.Tx24.Size = New System.Drawing.Size(79, 37)
        Me.Tx24.TabIndex = 93
        Me.Tx24.Text = "0"
        Me.Tx24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx24.Visible = False
        '
        'Tx23
        '
        Me.Tx23.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx23.Location = New System.Drawing.Point(896, 69)
        Me.Tx23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx23.MaxLength = 3
        Me.Tx23.Name = "Tx23"
        Me.Tx23.Size = New System.Drawing.Size(79, 37)
        Me.Tx23.TabIndex = 92
        Me.Tx23.Text = "0"
        Me.Tx23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx23.Visible = False
        '
        'Tx22
        '
        Me.Tx22.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx22.Location = New System.Drawing.Point(808, 69)
        Me.Tx22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx22.MaxLength = 3
        Me.Tx22.Name = "Tx22"
        Me.Tx22.Size = New System.Drawing.Size(79, 37)
        Me.Tx22.TabIndex = 91
        Me.Tx22.Text = "0"
        Me.Tx22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx22.Visible = False
        '
        'Tx21
        '
        Me.Tx21.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx21.Location = New System.Drawing.Point(720, 69)
        Me.Tx21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx21.MaxLength = 3
        Me.Tx21.Name = "Tx21"
        Me.Tx21.Size = New System.Drawing.Size(79, 37)
        Me.Tx21.TabIndex = 90
        Me.Tx21.Text = "0"
        Me.Tx21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx21.Visible = False
        '
        'Tx20
        '
        Me.Tx20.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx20.Location = New System.Drawing.Point(632, 69)
        Me.Tx20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx20.MaxLength = 3
        Me.Tx20.Name = "Tx20"
        Me.Tx20.Size = New System.Drawing.Size(79, 37)
        Me.Tx20.TabIndex = 89
        Me.Tx20.Text = "0"
        Me.Tx20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx20.Visible = False
        '
        'Tx19
        '
        Me.Tx19.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx19.Location = New System.Drawing.Point(544, 69)
        Me.Tx19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx19.MaxLength = 3
        Me.Tx19.Name = "Tx19"
        Me.Tx19.Size = New System.Drawing.Size(79, 37)
        Me.Tx19.TabIndex = 88
        Me.Tx19.Text = "0"
        Me.Tx19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx19.Visible = False
        '
        'Tx18
        '
        Me.Tx18.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx18.Location = New System.Drawing.Point(456, 69)
        Me.Tx18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx18.MaxLength = 3
        Me.Tx18.Name = "Tx18"
        Me.Tx18.Size = New System.Drawing.Size(79, 37)
        Me.Tx18.TabIndex = 87
        Me.Tx18.Text = "0"
        Me.Tx18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx18.Visible = False
        '
        'Tx17
        '
        Me.Tx17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx17.Location = New System.Drawing.Point(368, 69)
        Me.Tx17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx17.MaxLength = 3
        Me.Tx17.Name = "Tx17"
        Me.Tx17.Size = New System.Drawing.Size(79, 37)
        Me.Tx17.TabIndex = 86
        Me.Tx17.Text = "0"
        Me.Tx17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx17.Visible = False
        '
        'Tx16
        '
        Me.Tx16.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx16.Location = New System.Drawing.Point(280, 69)
        Me.Tx16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx16.MaxLength = 3
        Me.Tx16.Name = "Tx16"
        Me.Tx16.Size = New System.Drawing.Size(79, 37)
        Me.Tx16.TabIndex = 85
        Me.Tx16.Text = "0"
        Me.Tx16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx16.Visible = False
        '
        'Tx15
        '
        Me.Tx15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx15.Location = New System.Drawing.Point(192, 69)
        Me.Tx15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx15.MaxLength = 3
        Me.Tx15.Name = "Tx15"
        Me.Tx15.Size = New System.Drawing.Size(79, 37)
        Me.Tx15.TabIndex = 84
        Me.Tx15.Text = "0"
        Me.Tx15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx15.Visible = False
        '
        'Tx14
        '
        Me.Tx14.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx14.Location = New System.Drawing.Point(104, 69)
        Me.Tx14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx14.MaxLength = 3
        Me.Tx14.Name = "Tx14"
        Me.Tx14.Size = New System.Drawing.Size(79, 37)
        Me.Tx14.TabIndex = 83
        Me.Tx14.Text = "0"
        Me.Tx14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx14.Visible = False
        '
        'Tx13
        '
        Me.Tx13.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx13.Location = New System.Drawing.Point(16, 69)
        Me.Tx13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx13.MaxLength = 3
        Me.Tx13.Name = "Tx13"
        Me.Tx13.Size = New System.Drawing.Size(79, 37)
        Me.Tx13.TabIndex = 82
        Me.Tx13.Text = "0"
        Me.Tx13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx13.Visible = False
        '
        'Tx12
        '
        Me.Tx12.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx12.Location = New System.Drawing.Point(984, 23)
        Me.Tx12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx12.MaxLength = 3
        Me.Tx12.Name = "Tx12"
        Me.Tx12.Size = New System.Drawing.Size(79, 37)
        Me.Tx12.TabIndex = 81
        Me.Tx12.Text = "0"
        Me.Tx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx12.Visible = False
        '
        'Tx11
        '
        Me.Tx11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx11.Location = New System.Drawing.Point(896, 23)
        Me.Tx11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx11.MaxLength = 3
        Me.Tx11.Name = "Tx11"
        Me.Tx11.Size = New System.Drawing.Size(79, 37)
        Me.Tx11.TabIndex = 80
        Me.Tx11.Text = "0"
        Me.Tx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx11.Visible = False
        '
        'Tx10
        '
        Me.Tx10.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx10.Location = New System.Drawing.Point(808, 23)
        Me.Tx10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx10.MaxLength = 3
        Me.Tx10.Name = "Tx10"
        Me.Tx10.Size = New System.Drawing.Size(79, 37)
        Me.Tx10.TabIndex = 79
        Me.Tx10.Text = "0"
        Me.Tx10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx10.Visible = False
        '
        'Tx9
        '
        Me.Tx9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tx9.Location = New System.Drawing.Point(720, 23)
        Me.Tx9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Tx9.MaxLength = 3
        Me.Tx9.Name = "Tx9"
        Me.Tx9.Size = New System.Drawing.Size(79, 37)
        Me.Tx9.TabIndex = 78
        Me.Tx9.Text = "0"
        Me.Tx9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tx9.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.AD10x8)
        Me.GroupBox6.Controls.Add(Me.AD8x8)
        Me.GroupBox6.Controls.Add(Me.R4Off)
        Me.GroupBox6.Controls.Add(Me.R4On)
        Me.GroupBox6.Controls.Add(Me.R3Off)
        Me.GroupBox6.Controls.Add(Me.R3On)
        Me.GroupBox6.Controls.Add(Me.R2Off)
        Me.GroupBox6.Controls.Add(Me.R2On)
        Me.GroupBox6.Controls.Add(Me.R1Off)
        Me.GroupBox6.Controls.Add(Me.R1On)
        Me.GroupBox6.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(577, 106)
        Me.GroupBox6.TabIndex = 102
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "API Sample Commands"
        '
        'AD10x8
        '
        Me.AD10x8.Location = New System.Drawing.Point(449, 59)
        Me.AD10x8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AD10x8.Name = "AD10x8"
        Me.AD10x8.Size = New System.Drawing.Size(111, 28)
        Me.AD10x8.TabIndex = 112
        Me.AD10x8.Text = "10-Bit AD x 8"
        Me.AD10x8.UseVisualStyleBackColor = True
        '
        'AD8x8
        '
        Me.AD8x8.Location = New System.Drawing.Point(449, 23)
        Me.AD8x8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AD8x8.Name = "AD8x8"
        Me.AD8x8.Size = New System.Drawing.Size(111, 28)
        Me.AD8x8.TabIndex = 111
        Me.AD8x8.Text = "8-Bit AD x 8"
        Me.AD8x8.UseVisualStyleBackColor = True
        '
        'R4Off
        '
        Me.R4Off.Location = New System.Drawing.Point(341, 59)
        Me.R4Off.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.R4Off.Name = "R4Off"
        Me.R4Off.Size = New System.Drawing.Size(100, 28)
        Me.R4Off.TabIndex = 110
        Me.R4Off.Text = "R4 Off"
        Me.R4Off.UseVisualStyleBackColor = True
        '
        'R4On
        '
        Me.R4On.Location = New System.Drawing.Point(341, 23)
        Me.R4On.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.R4On.Name = "R4On"
        Me.R4On.Size = New System.Drawing.Size(100, 28)
        Me.R4On.TabIndex = 109
        Me.R4On.Text = "R4 On"
        Me.R4On.UseVisualStyleBackColor = True
        '
        'R3Off
        '
        Me.R3Off.Location = New System.Drawing.Point(233, 59)
        Me.R3Off.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.R3Off.Name = "R3Off"
        Me.R3Off.Size = New System.Drawing.Size(100, 28)
        Me.R3Off.TabIndex = 108
        Me.R3Off.Text = "R3 Off"
        Me.R3Off.UseVisualStyleBackColor = True
        '
        'R3On
        '
        Me.R3On.Location = New System.Drawing.Point(233, 23)
        Me.R3On.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.R3On.Name = "R3On"
        Me.R3On.Size = New System.Drawing.Size(100, 28)
        Me.R3On.TabIndex = 107
        Me.R3On.Text = "R3 On"
        Me.R3On.UseVisualStyleBackColor = True
        '
        'R2Off
        '
        Me.R2Off.Location = New System.Drawing.Point(124, 59)
        Me.R2Off.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.R2Off.Name = "R2Off"
        Me.R2Off.Size = New System.Drawing.Size(100, 28)
        Me.R2Off.TabIndex = 106
        Me.R2Off.Text = "R2 Off"
        Me.R2Off.UseVisualStyleBackColor = True
        '
        'R2On
        '
        Me.R2On.Location = New System.Drawing.Point(124, 23)
        Me.R2On.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.R2On.Name = "R2On"
        Me.R2On.Size = New System.Drawing.Size(100, 28)
        Me.R2On.TabIndex = 105
        Me.R2On.Text = "R2 On"
        Me.R2On.UseVisualStyleBackColor = True
        '
        'R1Off
        '
        Me.R1Off.Location = New System.Drawing.Point(16, 59)
        Me.R1Off.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.R1Off.Name = "R1Off"
        Me.R1Off.Size = New System.Drawing.Size(100, 28)
        Me.R1Off.TabIndex = 104
        Me.R1Off.Text = "R1 Off"
        Me.R1Off.UseVisualStyleBackColor = True
        '
        'R1On
        '
        Me.R1On.Location = New System.Drawing.Point(16, 23)
        Me.R1On.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.R1On.Name = "R1On"
        Me.R1On.Size = New System.Drawing.Size(100, 28)
        Me.R1On.TabIndex = 103
        Me.R1On.Text = "R1 On"
        Me.R1On.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 638)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(189, 17)
        Me.LinkLabel1.TabIndex = 458
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "API Codec Quick Start Guide"
        '
        'frmAPICodec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1112, 665)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmAPICodec"
        Me.Text = "API Codec"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tx8 As System.Windows.Forms.TextBox
    Friend WithEvents Tx7 As System.Windows.Forms.TextBox
    Friend WithEvents Tx6 As System.Windows.Forms.TextBox
    Friend WithEvents Tx5 As System.Windows.Forms.TextBox
    Friend WithEvents Tx4 As System.Windows.Forms.TextBox
    Friend WithEvents Tx3 As System.Windows.Forms.TextBox
    Friend WithEvents Tx2 As System.Windows.Forms.TextBox
    Friend WithEvents Tx1 As System.Windows.Forms.TextBox
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxAPI1 As System.Windows.Forms.TextBox
    Friend WithEvents APIEncode As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CommandBytes As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RxAPI1 As System.Windows.Forms.TextBox
    Friend WithEvents Rx1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Tx16 As System.Windows.Forms.TextBox
    Friend WithEvents Tx15 As System.Windows.Forms.TextBox
    Friend WithEvents Tx14 As System.Windows.Forms.TextBox
    Friend WithEvents Tx13 As System.Windows.Forms.TextBox
    Friend WithEvents Tx12 As System.Windows.Forms.TextBox
    Friend WithEvents Tx11 As System.Windows.Forms.TextBox
    Friend WithEvents Tx10 As System.Windows.Forms.TextBox
    Friend WithEvents Tx9 As System.Windows.Forms.TextBox
    Friend WithEvents Tx23 As System.Windows.Forms.TextBox
    Friend WithEvents Tx22 As System.Windows.Forms.TextBox
    Friend WithEvents Tx21 As System.Windows.Forms.TextBox
    Friend WithEvents Tx20 As System.Windows.Forms.TextBox
    Friend WithEvents Tx19 As System.Windows.Forms.TextBox
    Friend WithEvents Tx18 As System.Windows.Forms.TextBox
    Friend WithEvents Tx17 As System.Windows.Forms.TextBox
    Friend WithEvents Tx24 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents R1Off As System.Windows.Forms.Button
    Friend WithEvents R1On As System.Windows.Forms.Button
    Friend WithEvents AD10x8 As System.Windows.Forms.Button
    Friend WithEvents AD8x8 As System.Windows.Forms.Button
    Friend WithEvents R4Off As System.Windows.Forms.Button
    Friend WithEvents R4On As System.Windows.Forms.Button
    Friend WithEvents R3Off As System.Windows.Forms.Button
    Friend WithEvents R3On As System.Windows.Forms.Button
    Friend WithEvents R2Off As System.Windows.Forms.Button
    Friend WithEvents R2On As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
