<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputRuleMaker
    Inherits System.Windows.Forms.Form

    'NOTE: THE FOLLOWING PROCEDURE IS REQUIRED BY THE WINDOWS FORM DESIGNER
    'IT CAN BE MODIFIED USING THE WINDOWS FORM DESIGNER.  
    'DO NOT MODIFY IT USING THE CODE EDITOR.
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
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MORE = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LoadLimiters = New System.Windows.Forms.Button()
        Me.SaveLimiters = New System.Windows.Forms.Button()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.AD2 = New System.Windows.Forms.ProgressBar()
        Me.ADT2 = New System.Windows.Forms.TextBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.AD3 = New System.Windows.Forms.ProgressBar()
        Me.ADT3 = New System.Windows.Forms.TextBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.AD4 = New System.Windows.Forms.ProgressBar()
        Me.ADT4 = New System.Windows.Forms.TextBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.ComboBox29 = New System.Windows.Forms.ComboBox()
        Me.ComboBox30 = New System.Windows.Forms.ComboBox()
        Me.ComboBox31 = New System.Windows.Forms.ComboBox()
        Me.AD8 = New System.Windows.Forms.ProgressBar()
        Me.ADT8 = New System.Windows.Forms.TextBox()
        Me.ComboBox32 = New System.Windows.Forms.ComboBox()
        Me.ComboBox33 = New System.Windows.Forms.ComboBox()
        Me.ComboBox34 = New System.Windows.Forms.ComboBox()
        Me.ComboBox35 = New System.Windows.Forms.ComboBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ComboBox36 = New System.Windows.Forms.ComboBox()
        Me.ComboBox37 = New System.Windows.Forms.ComboBox()
        Me.ComboBox38 = New System.Windows.Forms.ComboBox()
        Me.AD7 = New System.Windows.Forms.ProgressBar()
        Me.ADT7 = New System.Windows.Forms.TextBox()
        Me.ComboBox39 = New System.Windows.Forms.ComboBox()
        Me.ComboBox40 = New System.Windows.Forms.ComboBox()
        Me.ComboBox41 = New System.Windows.Forms.ComboBox()
        Me.ComboBox42 = New System.Windows.Forms.ComboBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ComboBox43 = New System.Windows.Forms.ComboBox()
        Me.ComboBox44 = New System.Windows.Forms.ComboBox()
        Me.ComboBox45 = New System.Windows.Forms.ComboBox()
        Me.AD6 = New System.Windows.Forms.ProgressBar()
        Me.ADT6 = New System.Windows.Forms.TextBox()
        Me.ComboBox46 = New System.Windows.Forms.ComboBox()
        Me.ComboBox47 = New System.Windows.Forms.ComboBox()
        Me.ComboBox48 = New System.Windows.Forms.ComboBox()
        Me.ComboBox49 = New System.Windows.Forms.ComboBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ComboBox50 = New System.Windows.Forms.ComboBox()
        Me.ComboBox51 = New System.Windows.Forms.ComboBox()
        Me.ComboBox52 = New System.Windows.Forms.ComboBox()
        Me.AD5 = New System.Windows.Forms.ProgressBar()
        Me.ADT5 = New System.Windows.Forms.TextBox()
        Me.ComboBox53 = New System.Windows.Forms.ComboBox()
        Me.ComboBox54 = New System.Windows.Forms.ComboBox()
        Me.ComboBox55 = New System.Windows.Forms.ComboBox()
        Me.ComboBox56 = New System.Windows.Forms.ComboBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Res.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'AD1
        '
        Me.AD1.Location = New System.Drawing.Point(128, 21)
        Me.AD1.Maximum = 255
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(270, 20)
        Me.AD1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD1.TabIndex = 0
        '
        'ADT1
        '
        Me.ADT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT1.Location = New System.Drawing.Point(404, 24)
        Me.ADT1.Name = "ADT1"
        Me.ADT1.Size = New System.Drawing.Size(83, 20)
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
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 578)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(187, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "AD8 Simple Limiters Quick Start Guide"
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
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox1.Location = New System.Drawing.Point(11, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox1.TabIndex = 483
        Me.ComboBox1.Text = "Limiter is Inactive"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox2.Location = New System.Drawing.Point(11, 74)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox2.TabIndex = 484
        Me.ComboBox2.Text = "Below Lower Limit Function"
        '
        'ComboBox3
        '
        Me.ComboBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox3.Location = New System.Drawing.Point(176, 73)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox3.TabIndex = 485
        Me.ComboBox3.Text = "Dead Zone Limit Function"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox4.Location = New System.Drawing.Point(327, 74)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox4.TabIndex = 486
        Me.ComboBox4.Text = "Above Upper Limit Function"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(102, 48)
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
        Me.TextBox2.Location = New System.Drawing.Point(253, 48)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(69, 20)
        Me.TextBox2.TabIndex = 488
        Me.TextBox2.Text = "255-255"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(425, 48)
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
        Me.Label9.Location = New System.Drawing.Point(36, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 15)
        Me.Label9.TabIndex = 490
        Me.Label9.Text = "Low Limit"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(179, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 15)
        Me.Label10.TabIndex = 491
        Me.Label10.Text = "Dead Zone"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(348, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 15)
        Me.Label11.TabIndex = 492
        Me.Label11.Text = "Upper Limit"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox7)
        Me.GroupBox1.Controls.Add(Me.ComboBox6)
        Me.GroupBox1.Controls.Add(Me.ComboBox5)
        Me.GroupBox1.Controls.Add(Me.AD1)
        Me.GroupBox1.Controls.Add(Me.ADT1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.ComboBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 133)
        Me.GroupBox1.TabIndex = 504
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Analog Input 1 Limiter"
        '
        'LoadLimiters
        '
        Me.LoadLimiters.Location = New System.Drawing.Point(666, 568)
        Me.LoadLimiters.Name = "LoadLimiters"
        Me.LoadLimiters.Size = New System.Drawing.Size(173, 23)
        Me.LoadLimiters.TabIndex = 510
        Me.LoadLimiters.Text = "Load Limiter Settings"
        Me.LoadLimiters.UseVisualStyleBackColor = True
        '
        'SaveLimiters
        '
        Me.SaveLimiters.Location = New System.Drawing.Point(845, 568)
        Me.SaveLimiters.Name = "SaveLimiters"
        Me.SaveLimiters.Size = New System.Drawing.Size(173, 23)
        Me.SaveLimiters.TabIndex = 511
        Me.SaveLimiters.Text = "Save Limiter Settings"
        Me.SaveLimiters.UseVisualStyleBackColor = True
        '
        'ComboBox5
        '
        Me.ComboBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox5.Location = New System.Drawing.Point(11, 101)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox5.TabIndex = 493
        Me.ComboBox5.Text = "Below Lower Limit Function"
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox6.Location = New System.Drawing.Point(176, 100)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox6.TabIndex = 494
        Me.ComboBox6.Text = "Dead Zone Limit Function"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox7.Location = New System.Drawing.Point(327, 100)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox7.TabIndex = 495
        Me.ComboBox7.Text = "Above Upper Limit Function"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox8)
        Me.GroupBox2.Controls.Add(Me.ComboBox9)
        Me.GroupBox2.Controls.Add(Me.ComboBox10)
        Me.GroupBox2.Controls.Add(Me.AD2)
        Me.GroupBox2.Controls.Add(Me.ADT2)
        Me.GroupBox2.Controls.Add(Me.ComboBox11)
        Me.GroupBox2.Controls.Add(Me.ComboBox12)
        Me.GroupBox2.Controls.Add(Me.ComboBox13)
        Me.GroupBox2.Controls.Add(Me.ComboBox14)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 151)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(500, 133)
        Me.GroupBox2.TabIndex = 505
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Analog Input 2 Limiter"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox8.Location = New System.Drawing.Point(327, 100)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox8.TabIndex = 495
        Me.ComboBox8.Text = "Above Upper Limit Function"
        '
        'ComboBox9
        '
        Me.ComboBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox9.Location = New System.Drawing.Point(176, 100)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox9.TabIndex = 494
        Me.ComboBox9.Text = "Dead Zone Limit Function"
        '
        'ComboBox10
        '
        Me.ComboBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox10.Location = New System.Drawing.Point(11, 101)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox10.TabIndex = 493
        Me.ComboBox10.Text = "Below Lower Limit Function"
        '
        'AD2
        '
        Me.AD2.Location = New System.Drawing.Point(128, 21)
        Me.AD2.Maximum = 255
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(270, 20)
        Me.AD2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD2.TabIndex = 0
        '
        'ADT2
        '
        Me.ADT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT2.Location = New System.Drawing.Point(404, 24)
        Me.ADT2.Name = "ADT2"
        Me.ADT2.Size = New System.Drawing.Size(83, 20)
        Me.ADT2.TabIndex = 271
        Me.ADT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox11
        '
        Me.ComboBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox11.Location = New System.Drawing.Point(11, 20)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox11.TabIndex = 483
        Me.ComboBox11.Text = "Limiter is Inactive"
        '
        'ComboBox12
        '
        Me.ComboBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox12.FormattingEnabled = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

    Friend WithEvents AD1 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD2 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD3 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD4 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD7 As System.Windows.Forms.ProgressBar
    Friend WithEvents AD8 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT1 As System.Windows.Forms.TextBox
    Friend WithEvents ADT2 As System.Windows.Forms.TextBox
    Friend WithEvents ADT3 As System.Windows.Forms.TextBox
    Friend WithEvents ADT4 As System.Windows.Forms.TextBox
    Friend WithEvents ADT8 As System.Windows.Forms.TextBox
    Friend WithEvents BIT8 As System.Windows.Forms.RadioButton
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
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
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LoadLimiters As System.Windows.Forms.Button
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents Res As System.Windows.Forms.GroupBox
    Friend WithEvents SaveLimiters As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents btnRead8 As System.Windows.Forms.Button
    Friend WithEvents btnReadOneInput As System.Windows.Forms.Button
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
End Class
