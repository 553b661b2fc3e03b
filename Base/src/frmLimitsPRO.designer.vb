<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLimitsPRO
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AD1 = New System.Windows.Forms.ProgressBar()
        Me.ADT1 = New System.Windows.Forms.TextBox()
        Me.Res = New System.Windows.Forms.GroupBox()
        Me.BIT8 = New System.Windows.Forms.RadioButton()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.btnReadOneInput = New System.Windows.Forms.Button()
        Me.btnRead8 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.MORE = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.LoadLimiters = New System.Windows.Forms.Button()
        Me.SaveLimiters = New System.Windows.Forms.Button()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.ComboBox31 = New System.Windows.Forms.ComboBox()
        Me.ComboBox32 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ComboBox35 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBox37 = New System.Windows.Forms.ComboBox()
        Me.ComboBox39 = New System.Windows.Forms.ComboBox()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.ComboBox41 = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.ComboBox33 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ComboBox34 = New System.Windows.Forms.ComboBox()
        Me.ComboBox36 = New System.Windows.Forms.ComboBox()
        Me.ComboBox38 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.ComboBox42 = New System.Windows.Forms.ComboBox()
        Me.ComboBox43 = New System.Windows.Forms.ComboBox()
        Me.ComboBox44 = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ComboBox45 = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ComboBox46 = New System.Windows.Forms.ComboBox()
        Me.ComboBox47 = New System.Windows.Forms.ComboBox()
        Me.ComboBox48 = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.ComboBox49 = New System.Windows.Forms.ComboBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Res.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'AD1
        '
        Me.AD1.Location = New System.Drawing.Point(126, 21)
        Me.AD1.Maximum = 255
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(729, 20)
        Me.AD1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD1.TabIndex = 0
        '
        'ADT1
        '
        Me.ADT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT1.Location = New System.Drawing.Point(861, 21)
        Me.ADT1.Name = "ADT1"
        Me.ADT1.Size = New System.Drawing.Size(50, 20)
        Me.ADT1.TabIndex = 271
        Me.ADT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res
        '
        Me.Res.Controls.Add(Me.BIT8)
        Me.Res.Controls.Add(Me.chkLoop)
        Me.Res.Location = New System.Drawing.Point(523, 63)
        Me.Res.Name = "Res"
        Me.Res.Size = New System.Drawing.Size(164, 44)
        Me.Res.TabIndex = 417
        Me.Res.TabStop = False
        Me.Res.Text = "Resolution:"
        '
        'BIT8
        '
        Me.BIT8.AutoSize = True
        Me.BIT8.Checked = True
        Me.BIT8.Location = New System.Drawing.Point(7, 19)
        Me.BIT8.Name = "BIT8"
        Me.BIT8.Size = New System.Drawing.Size(46, 17)
        Me.BIT8.TabIndex = 418
        Me.BIT8.TabStop = True
        Me.BIT8.Text = "8-Bit"
        Me.BIT8.UseVisualStyleBackColor = True
        '
        'chkLoop
        '
        Me.chkLoop.AutoSize = True
        Me.chkLoop.Location = New System.Drawing.Point(108, 19)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.Size = New System.Drawing.Size(50, 17)
        Me.chkLoop.TabIndex = 421
        Me.chkLoop.Text = "Loop"
        Me.chkLoop.UseVisualStyleBackColor = True
        '
        'btnReadOneInput
        '
        Me.btnReadOneInput.Location = New System.Drawing.Point(258, 15)
        Me.btnReadOneInput.Name = "btnReadOneInput"
        Me.btnReadOneInput.Size = New System.Drawing.Size(170, 25)
        Me.btnReadOneInput.TabIndex = 419
        Me.btnReadOneInput.Text = "Read One Input at a Time"
        Me.btnReadOneInput.UseVisualStyleBackColor = True
        '
        'btnRead8
        '
        Me.btnRead8.Location = New System.Drawing.Point(434, 8)
        Me.btnRead8.Name = "btnRead8"
        Me.btnRead8.Size = New System.Drawing.Size(170, 25)
        Me.btnRead8.TabIndex = 420
        Me.btnRead8.Text = "Read 8 Inputs at a Time"
        Me.btnRead8.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label15)
        Me.GroupBox23.Controls.Add(Me.Label16)
        Me.GroupBox23.Controls.Add(Me.MORE)
        Me.GroupBox23.Controls.Add(Me.Label17)
        Me.GroupBox23.Controls.Add(Me.Label18)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.btnReadOneInput)
        Me.GroupBox23.Controls.Add(Me.btnRead8)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Controls.Add(Me.Res)
        Me.GroupBox23.Location = New System.Drawing.Point(12, 755)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(690, 106)
        Me.GroupBox23.TabIndex = 458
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
        Me.CMD_Description.Size = New System.Drawing.Size(603, 21)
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
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(0, 84)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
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
        Me.CMD_Method.Size = New System.Drawing.Size(603, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(603, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(603, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(18, 678)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(187, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "AD8 Simple Limiters Quick Start Guide"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox1.Location = New System.Drawing.Point(9, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox1.TabIndex = 483
        Me.ComboBox1.Text = "Limiter is Inactive"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox2.Location = New System.Drawing.Point(133, 50)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox2.TabIndex = 484
        Me.ComboBox2.Text = "Do Nothing"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(128, 82)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(68, 20)
        Me.TextBox1.TabIndex = 487
        Me.TextBox1.Text = "255"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(432, 83)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(69, 20)
        Me.TextBox2.TabIndex = 488
        Me.TextBox2.Text = "255-255"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(739, 82)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(62, 20)
        Me.TextBox3.TabIndex = 489
        Me.TextBox3.Text = "255"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(62, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 15)
        Me.Label9.TabIndex = 490
        Me.Label9.Text = "Low Limit"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(358, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 15)
        Me.Label10.TabIndex = 491
        Me.Label10.Text = "Dead Zone"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(662, 83)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 15)
        Me.Label11.TabIndex = 492
        Me.Label11.Text = "Upper Limit"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.SaveLimiters)
        Me.GroupBox1.Controls.Add(Me.LoadLimiters)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.AD1)
        Me.GroupBox1.Controls.Add(Me.ADT1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(925, 663)
        Me.GroupBox1.TabIndex = 504
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Analog Input 1 Limiter"
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox5.Location = New System.Drawing.Point(133, 77)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox5.TabIndex = 493
        Me.ComboBox5.Text = "Do Nothing"
        '
        'LoadLimiters
        '
        Me.LoadLimiters.Location = New System.Drawing.Point(560, 599)
        Me.LoadLimiters.Name = "LoadLimiters"
        Me.LoadLimiters.Size = New System.Drawing.Size(173, 23)
        Me.LoadLimiters.TabIndex = 510
        Me.LoadLimiters.Text = "Load Limiter Settings"
        Me.LoadLimiters.UseVisualStyleBackColor = True
        '
        'SaveLimiters
        '
        Me.SaveLimiters.Location = New System.Drawing.Point(746, 599)
        Me.SaveLimiters.Name = "SaveLimiters"
        Me.SaveLimiters.Size = New System.Drawing.Size(173, 23)
        Me.SaveLimiters.TabIndex = 511
        Me.SaveLimiters.Text = "Save Limiter Settings"
        Me.SaveLimiters.UseVisualStyleBackColor = True
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox8.Location = New System.Drawing.Point(133, 158)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox8.TabIndex = 496
        Me.ComboBox8.Text = "Do Nothing"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 15)
        Me.Label1.TabIndex = 497
        Me.Label1.Text = "Control a Relay"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 15)
        Me.Label2.TabIndex = 498
        Me.Label2.Text = "Control a Relay"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 164)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 15)
        Me.Label3.TabIndex = 499
        Me.Label3.Text = "Control a Counter"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 15)
        Me.Label4.TabIndex = 500
        Me.Label4.Text = "Control a Counter"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(23, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 15)
        Me.Label5.TabIndex = 501
        Me.Label5.Text = "Control a Counter"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 15)
        Me.Label6.TabIndex = 502
        Me.Label6.Text = "Control a Counter"
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox9.Location = New System.Drawing.Point(133, 183)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox9.TabIndex = 503
        Me.ComboBox9.Text = "Do Nothing"
        '
        'ComboBox10
        '
        Me.ComboBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox10.Location = New System.Drawing.Point(133, 210)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox10.TabIndex = 504
        Me.ComboBox10.Text = "Do Nothing"
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox11.Location = New System.Drawing.Point(133, 237)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox11.TabIndex = 505
        Me.ComboBox11.Text = "Do Nothing"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.ComboBox38)
        Me.GroupBox2.Controls.Add(Me.ComboBox36)
        Me.GroupBox2.Controls.Add(Me.ComboBox34)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.ComboBox33)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.ComboBox17)
        Me.GroupBox2.Controls.Add(Me.ComboBox16)
        Me.GroupBox2.Controls.Add(Me.ComboBox15)
        Me.GroupBox2.Controls.Add(Me.ComboBox13)
        Me.GroupBox2.Controls.Add(Me.ComboBox14)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ComboBox12)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.ComboBox11)
        Me.GroupBox2.Controls.Add(Me.ComboBox5)
        Me.GroupBox2.Controls.Add(Me.ComboBox10)
        Me.GroupBox2.Controls.Add(Me.ComboBox8)
        Me.GroupBox2.Controls.Add(Me.ComboBox9)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 109)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(298, 484)
        Me.GroupBox2.TabIndex = 506
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "When Input is Below Lower Limit:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(34, 269)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 15)
        Me.Label7.TabIndex = 506
        Me.Label7.Text = "Control a Timer"
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox12.Location = New System.Drawing.Point(133, 263)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox12.TabIndex = 507
        Me.ComboBox12.Text = "Do Nothing"
        '
        'ComboBox13
        '
        Me.ComboBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox13.Location = New System.Drawing.Point(133, 104)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox13.TabIndex = 508
        Me.ComboBox13.Text = "Do Nothing"
        '
        'ComboBox14
        '
        Me.ComboBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox14.Location = New System.Drawing.Point(133, 131)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox14.TabIndex = 509
        Me.ComboBox14.Text = "Do Nothing"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(35, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 15)
        Me.Label8.TabIndex = 510
        Me.Label8.Text = "Control a Relay"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(37, 137)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 15)
        Me.Label12.TabIndex = 511
        Me.Label12.Text = "Control a Relay"
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox15.Location = New System.Drawing.Point(133, 290)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox15.TabIndex = 512
        Me.ComboBox15.Text = "Do Nothing"
        '
        'ComboBox16
        '
        Me.ComboBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox16.Location = New System.Drawing.Point(133, 317)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox16.TabIndex = 513
        Me.ComboBox16.Text = "Do Nothing"
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox17.Location = New System.Drawing.Point(133, 344)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox17.TabIndex = 514
        Me.ComboBox17.Text = "Do Nothing"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(34, 296)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 15)
        Me.Label13.TabIndex = 515
        Me.Label13.Text = "Control a Timer"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(36, 323)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 15)
        Me.Label14.TabIndex = 516
        Me.Label14.Text = "Control a Timer"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(34, 350)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 15)
        Me.Label19.TabIndex = 517
        Me.Label19.Text = "Control a Timer"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label50)
        Me.GroupBox3.Controls.Add(Me.ComboBox42)
        Me.GroupBox3.Controls.Add(Me.ComboBox43)
        Me.GroupBox3.Controls.Add(Me.ComboBox44)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.ComboBox45)
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Controls.Add(Me.ComboBox4)
        Me.GroupBox3.Controls.Add(Me.ComboBox6)
        Me.GroupBox3.Controls.Add(Me.ComboBox7)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.ComboBox18)
        Me.GroupBox3.Controls.Add(Me.ComboBox19)
        Me.GroupBox3.Controls.Add(Me.ComboBox20)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.ComboBox23)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.ComboBox25)
        Me.GroupBox3.Controls.Add(Me.ComboBox27)
        Me.GroupBox3.Controls.Add(Me.ComboBox28)
        Me.GroupBox3.Controls.Add(Me.ComboBox29)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Location = New System.Drawing.Point(313, 109)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(291, 484)
        Me.GroupBox3.TabIndex = 518
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "When Input is Between Set Limits:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(22, 350)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 15)
        Me.Label20.TabIndex = 517
        Me.Label20.Text = "Control a Timer"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(24, 323)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(91, 15)
        Me.Label21.TabIndex = 516
        Me.Label21.Text = "Control a Timer"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 296)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(91, 15)
        Me.Label22.TabIndex = 515
        Me.Label22.Text = "Control a Timer"
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox18.Location = New System.Drawing.Point(121, 344)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox18.TabIndex = 514
        Me.ComboBox18.Text = "Do Nothing"
        '
        'ComboBox19
        '
        Me.ComboBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox19.Location = New System.Drawing.Point(121, 317)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox19.TabIndex = 513
        Me.ComboBox19.Text = "Do Nothing"
        '
        'ComboBox20
        '
        Me.ComboBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox20.Location = New System.Drawing.Point(121, 290)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox20.TabIndex = 512
        Me.ComboBox20.Text = "Do Nothing"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(23, 110)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(90, 15)
        Me.Label23.TabIndex = 510
        Me.Label23.Text = "Control a Relay"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(25, 137)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(90, 15)
        Me.Label24.TabIndex = 511
        Me.Label24.Text = "Control a Relay"
        '
        'ComboBox23
        '
        Me.ComboBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox23.Location = New System.Drawing.Point(121, 263)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox23.TabIndex = 507
        Me.ComboBox23.Text = "Do Nothing"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(22, 269)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 15)
        Me.Label25.TabIndex = 506
        Me.Label25.Text = "Control a Timer"
        '
        'ComboBox25
        '
        Me.ComboBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox25.Location = New System.Drawing.Point(121, 237)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox25.TabIndex = 505
        Me.ComboBox25.Text = "Do Nothing"
        '
        'ComboBox27
        '
        Me.ComboBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox27.Location = New System.Drawing.Point(121, 210)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox27.TabIndex = 504
        Me.ComboBox27.Text = "Do Nothing"
        '
        'ComboBox28
        '
        Me.ComboBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox28.Location = New System.Drawing.Point(121, 158)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox28.TabIndex = 496
        Me.ComboBox28.Text = "Do Nothing"
        '
        'ComboBox29
        '
        Me.ComboBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox29.Location = New System.Drawing.Point(121, 183)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox29.TabIndex = 503
        Me.ComboBox29.Text = "Do Nothing"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(23, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 15)
        Me.Label26.TabIndex = 497
        Me.Label26.Text = "Control a Relay"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(23, 83)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(90, 15)
        Me.Label27.TabIndex = 498
        Me.Label27.Text = "Control a Relay"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(11, 164)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(102, 15)
        Me.Label28.TabIndex = 499
        Me.Label28.Text = "Control a Counter"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(11, 243)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(102, 15)
        Me.Label29.TabIndex = 502
        Me.Label29.Text = "Control a Counter"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(11, 189)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(102, 15)
        Me.Label30.TabIndex = 500
        Me.Label30.Text = "Control a Counter"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(11, 216)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(102, 15)
        Me.Label31.TabIndex = 501
        Me.Label31.Text = "Control a Counter"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.ComboBox46)
        Me.GroupBox4.Controls.Add(Me.ComboBox47)
        Me.GroupBox4.Controls.Add(Me.ComboBox48)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.ComboBox49)
        Me.GroupBox4.Controls.Add(Me.ComboBox21)
        Me.GroupBox4.Controls.Add(Me.ComboBox22)
        Me.GroupBox4.Controls.Add(Me.ComboBox24)
        Me.GroupBox4.Controls.Add(Me.ComboBox26)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.ComboBox30)
        Me.GroupBox4.Controls.Add(Me.ComboBox31)
        Me.GroupBox4.Controls.Add(Me.ComboBox32)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.ComboBox35)
        Me.GroupBox4.Controls.Add(Me.Label37)
        Me.GroupBox4.Controls.Add(Me.ComboBox37)
        Me.GroupBox4.Controls.Add(Me.ComboBox39)
        Me.GroupBox4.Controls.Add(Me.ComboBox40)
        Me.GroupBox4.Controls.Add(Me.ComboBox41)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.Label39)
        Me.GroupBox4.Controls.Add(Me.Label40)
        Me.GroupBox4.Controls.Add(Me.Label41)
        Me.GroupBox4.Controls.Add(Me.Label42)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Location = New System.Drawing.Point(620, 109)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(291, 484)
        Me.GroupBox4.TabIndex = 519
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "When Input is Above Upper Limit:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(27, 350)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(91, 15)
        Me.Label32.TabIndex = 517
        Me.Label32.Text = "Control a Timer"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(29, 323)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(91, 15)
        Me.Label33.TabIndex = 516
        Me.Label33.Text = "Control a Timer"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(27, 296)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(91, 15)
        Me.Label34.TabIndex = 515
        Me.Label34.Text = "Control a Timer"
        '
        'ComboBox30
        '
        Me.ComboBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox30.Location = New System.Drawing.Point(126, 344)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox30.TabIndex = 514
        Me.ComboBox30.Text = "Do Nothing"
        '
        'ComboBox31
        '
        Me.ComboBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox31.Location = New System.Drawing.Point(126, 317)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox31.TabIndex = 513
        Me.ComboBox31.Text = "Do Nothing"
        '
        'ComboBox32
        '
        Me.ComboBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox32.Location = New System.Drawing.Point(126, 290)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox32.TabIndex = 512
        Me.ComboBox32.Text = "Do Nothing"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(28, 110)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(90, 15)
        Me.Label35.TabIndex = 510
        Me.Label35.Text = "Control a Relay"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(30, 137)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(90, 15)
        Me.Label36.TabIndex = 511
        Me.Label36.Text = "Control a Relay"
        '
        'ComboBox35
        '
        Me.ComboBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"Do Nothing", "Reset Timer A", "Reset Timer B", "Reset Timer C", "Reset Timer D", "Reset Timer E", "Reset Timer F", "Reset Timer G", "Reset Timer H", "Trigger Timer A", "Trigger Timer B", "Trigger Timer C", "Trigger Timer D", "Trigger Timer E", "Trigger Timer F", "Trigger Timer G", "Trigger Timer H"})
        Me.ComboBox35.Location = New System.Drawing.Point(126, 263)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox35.TabIndex = 507
        Me.ComboBox35.Text = "Do Nothing"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(27, 269)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(91, 15)
        Me.Label37.TabIndex = 506
        Me.Label37.Text = "Control a Timer"
        '
        'ComboBox37
        '
        Me.ComboBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox37.Location = New System.Drawing.Point(126, 237)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox37.TabIndex = 505
        Me.ComboBox37.Text = "Do Nothing"
        '
        'ComboBox39
        '
        Me.ComboBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox39.Location = New System.Drawing.Point(126, 210)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox39.TabIndex = 504
        Me.ComboBox39.Text = "Do Nothing"
        '
        'ComboBox40
        '
        Me.ComboBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox40.Location = New System.Drawing.Point(126, 158)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox40.TabIndex = 496
        Me.ComboBox40.Text = "Do Nothing"
        '
        'ComboBox41
        '
        Me.ComboBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"Do Nothing", "Reset Counter A", "Reset Counter B", "Reset Counter C", "Reset Counter D", "Reset Counter E", "Reset Counter F", "Reset Counter G", "Reset Counter H", "Increase Counter A", "Increase Counter B", "Increase Counter C", "Increase Counter D", "Increase Counter E", "Increase Counter F", "Increase Counter G", "Increase Counter H", "Decrease Counter A", "Decrease Counter B", "Decrease Counter C", "Decrease Counter D", "Decrease Counter E", "Decrease Counter F", "Decrease Counter G", "Decrease Counter H"})
        Me.ComboBox41.Location = New System.Drawing.Point(126, 183)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox41.TabIndex = 503
        Me.ComboBox41.Text = "Do Nothing"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(28, 56)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 15)
        Me.Label38.TabIndex = 497
        Me.Label38.Text = "Control a Relay"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(28, 83)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(90, 15)
        Me.Label39.TabIndex = 498
        Me.Label39.Text = "Control a Relay"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(16, 164)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(102, 15)
        Me.Label40.TabIndex = 499
        Me.Label40.Text = "Control a Counter"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(16, 243)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(102, 15)
        Me.Label41.TabIndex = 502
        Me.Label41.Text = "Control a Counter"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(16, 189)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(102, 15)
        Me.Label42.TabIndex = 500
        Me.Label42.Text = "Control a Counter"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(16, 216)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(102, 15)
        Me.Label43.TabIndex = 501
        Me.Label43.Text = "Control a Counter"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(9, 599)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(169, 23)
        Me.Button1.TabIndex = 505
        Me.Button1.Text = "Counter Setup"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(184, 599)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(169, 23)
        Me.Button2.TabIndex = 520
        Me.Button2.Text = "Timer Setup"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox3.Location = New System.Drawing.Point(121, 104)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox3.TabIndex = 520
        Me.ComboBox3.Text = "Do Nothing"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox4.Location = New System.Drawing.Point(121, 131)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox4.TabIndex = 521
        Me.ComboBox4.Text = "Do Nothing"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox6.Location = New System.Drawing.Point(121, 50)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox6.TabIndex = 518
        Me.ComboBox6.Text = "Do Nothing"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox7.Location = New System.Drawing.Point(121, 77)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox7.TabIndex = 519
        Me.ComboBox7.Text = "Do Nothing"
        '
        'ComboBox21
        '
        Me.ComboBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox21.Location = New System.Drawing.Point(126, 104)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox21.TabIndex = 520
        Me.ComboBox21.Text = "Do Nothing"
        '
        'ComboBox22
        '
        Me.ComboBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox22.Location = New System.Drawing.Point(126, 131)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox22.TabIndex = 521
        Me.ComboBox22.Text = "Do Nothing"
        '
        'ComboBox24
        '
        Me.ComboBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox24.Location = New System.Drawing.Point(126, 50)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox24.TabIndex = 518
        Me.ComboBox24.Text = "Do Nothing"
        '
        'ComboBox26
        '
        Me.ComboBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"Do Nothing", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Activate Relay 33", "Activate Relay 34", "Activate Relay 35", "Activate Relay 36", "Activate Relay 37", "Activate Relay 38", "Activate Relay 39", "Activate Relay 40", "Activate Relay 41", "Activate Relay 42", "Activate Relay 43", "Activate Relay 44", "Activate Relay 45", "Activate Relay 46", "Activate Relay 47", "Activate Relay 48", "Activate Relay 49", "Activate Relay 50", "Activate Relay 51", "Activate Relay 52", "Activate Relay 53", "Activate Relay 54", "Activate Relay 55", "Activate Relay 56", "Activate Relay 57", "Activate Relay 58", "Activate Relay 59", "Activate Relay 60", "Activate Relay 61", "Activate Relay 62", "Activate Relay 63", "Activate Relay 64", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32", "Deactivate Relay 33", "Deactivate Relay 34", "Deactivate Relay 35", "Deactivate Relay 36", "Deactivate Relay 37", "Deactivate Relay 38", "Deactivate Relay 39", "Deactivate Relay 40", "Deactivate Relay 41", "Deactivate Relay 42", "Deactivate Relay 43", "Deactivate Relay 44", "Deactivate Relay 45", "Deactivate Relay 46", "Deactivate Relay 47", "Deactivate Relay 48", "Deactivate Relay 49", "Deactivate Relay 50", "Deactivate Relay 51", "Deactivate Relay 52", "Deactivate Relay 53", "Deactivate Relay 54", "Deactivate Relay 55", "Deactivate Relay 56", "Deactivate Relay 57", "Deactivate Relay 58", "Deactivate Relay 59", "Deactivate Relay 60", "Deactivate Relay 61", "Deactivate Relay 62", "Deactivate Relay 63", "Deactivate Relay 64"})
        Me.ComboBox26.Location = New System.Drawing.Point(126, 77)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox26.TabIndex = 519
        Me.ComboBox26.Text = "Do Nothing"
        '
        'ComboBox33
        '
        Me.ComboBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox33.Location = New System.Drawing.Point(133, 371)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox33.TabIndex = 518
        Me.ComboBox33.Text = "Do Nothing"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(13, 377)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(112, 15)
        Me.Label44.TabIndex = 519
        Me.Label44.Text = "Execute Command"
        '
        'ComboBox34
        '
        Me.ComboBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox34.Location = New System.Drawing.Point(133, 398)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox34.TabIndex = 520
        Me.ComboBox34.Text = "Do Nothing"
        '
        'ComboBox36
        '
        Me.ComboBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox36.Location = New System.Drawing.Point(133, 425)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox36.TabIndex = 521
        Me.ComboBox36.Text = "Do Nothing"
        '
        'ComboBox38
        '
        Me.ComboBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox38.Location = New System.Drawing.Point(133, 452)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox38.TabIndex = 522
        Me.ComboBox38.Text = "Do Nothing"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(13, 404)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(112, 15)
        Me.Label45.TabIndex = 523
        Me.Label45.Text = "Execute Command"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(13, 431)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(112, 15)
        Me.Label46.TabIndex = 524
        Me.Label46.Text = "Execute Command"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(13, 458)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(112, 15)
        Me.Label47.TabIndex = 525
        Me.Label47.Text = "Execute Command"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(361, 599)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(169, 23)
        Me.Button3.TabIndex = 521
        Me.Button3.Text = "Command Setup"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(3, 458)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(112, 15)
        Me.Label48.TabIndex = 533
        Me.Label48.Text = "Execute Command"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(3, 431)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(112, 15)
        Me.Label49.TabIndex = 532
        Me.Label49.Text = "Execute Command"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(3, 404)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(112, 15)
        Me.Label50.TabIndex = 531
        Me.Label50.Text = "Execute Command"
        '
        'ComboBox42
        '
        Me.ComboBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox42.Location = New System.Drawing.Point(123, 452)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox42.TabIndex = 530
        Me.ComboBox42.Text = "Do Nothing"
        '
        'ComboBox43
        '
        Me.ComboBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox43.Location = New System.Drawing.Point(123, 425)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox43.TabIndex = 529
        Me.ComboBox43.Text = "Do Nothing"
        '
        'ComboBox44
        '
        Me.ComboBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox44.Location = New System.Drawing.Point(123, 398)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox44.TabIndex = 528
        Me.ComboBox44.Text = "Do Nothing"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(3, 377)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(112, 15)
        Me.Label51.TabIndex = 527
        Me.Label51.Text = "Execute Command"
        '
        'ComboBox45
        '
        Me.ComboBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox45.Location = New System.Drawing.Point(123, 371)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox45.TabIndex = 526
        Me.ComboBox45.Text = "Do Nothing"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(6, 458)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(112, 15)
        Me.Label52.TabIndex = 533
        Me.Label52.Text = "Execute Command"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(6, 431)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(112, 15)
        Me.Label53.TabIndex = 532
        Me.Label53.Text = "Execute Command"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(6, 404)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(112, 15)
        Me.Label54.TabIndex = 531
        Me.Label54.Text = "Execute Command"
        '
        'ComboBox46
        '
        Me.ComboBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox46.Location = New System.Drawing.Point(126, 452)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox46.TabIndex = 530
        Me.ComboBox46.Text = "Do Nothing"
        '
        'ComboBox47
        '
        Me.ComboBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox47.Location = New System.Drawing.Point(126, 425)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox47.TabIndex = 529
        Me.ComboBox47.Text = "Do Nothing"
        '
        'ComboBox48
        '
        Me.ComboBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox48.Location = New System.Drawing.Point(126, 398)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox48.TabIndex = 528
        Me.ComboBox48.Text = "Do Nothing"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(6, 377)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(112, 15)
        Me.Label55.TabIndex = 527
        Me.Label55.Text = "Execute Command"
        '
        'ComboBox49
        '
        Me.ComboBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"Do Nothing", "Execute Local Command A", "Execute Local Command B", "Execute Local Command C", "Execute Local Command D", "Execute Local Command E", "Execute Local Command F", "Execute Local Command G", "Execute Local Command H", "Execute Local Command I", "Execute Local Command J", "Execute Local Command K", "Execute Local Command L", "Execute Local Command M", "Execute Local Command N", "Execute Local Command O", "Execute Local Command P", "Execute Remote Command A", "Execute Remote Command B", "Execute Remote Command C", "Execute Remote Command D", "Execute Remote Command E", "Execute Remote Command F", "Execute Remote Command G", "Execute Remote Command H", "Execute Remote Command I", "Execute Remote Command J", "Execute Remote Command K", "Execute Remote Command L", "Execute Remote Command M", "Execute Remote Command N", "Execute Remote Command O", "Execute Remote Command P"})
        Me.ComboBox49.Location = New System.Drawing.Point(126, 371)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox49.TabIndex = 526
        Me.ComboBox49.Text = "Do Nothing"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(14, 21)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(278, 23)
        Me.Button4.TabIndex = 505
        Me.Button4.Text = "Test Lower Limit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(6, 19)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(278, 23)
        Me.Button5.TabIndex = 526
        Me.Button5.Text = "Test Dead Zone"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 19)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(278, 23)
        Me.Button6.TabIndex = 534
        Me.Button6.Text = "Test Upper Limit"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(9, 628)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(521, 23)
        Me.Button7.TabIndex = 522
        Me.Button7.Text = "Relay Linker (Connecting Relays to Timers and Counters)"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'frmLimitsPRO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 702)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Name = "frmLimitsPRO"
        Me.Text = "AD8 Simple Limiters Control Panel"
        Me.Res.ResumeLayout(False)
        Me.Res.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LoadLimiters As System.Windows.Forms.Button
    Friend WithEvents Res As System.Windows.Forms.GroupBox
    Friend WithEvents SaveLimiters As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
End Class
