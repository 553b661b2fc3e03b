Partial Public Class frmDataCollector_Remote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ADT1 = New System.Windows.Forms.TextBox()
        Me.ADT2 = New System.Windows.Forms.TextBox()
        Me.ADT3 = New System.Windows.Forms.TextBox()
        Me.ADT4 = New System.Windows.Forms.TextBox()
        Me.ADT8 = New System.Windows.Forms.TextBox()
        Me.ADT7 = New System.Windows.Forms.TextBox()
        Me.ADT6 = New System.Windows.Forms.TextBox()
        Me.ADT5 = New System.Windows.Forms.TextBox()
        Me.Res = New System.Windows.Forms.GroupBox()
        Me.BIT10 = New System.Windows.Forms.RadioButton()
        Me.BIT8 = New System.Windows.Forms.RadioButton()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.btnRead8 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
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
        Me.DS1 = New System.Windows.Forms.ComboBox()
        Me.SetupEval1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SetupEval2 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.SetupEval3 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SetupEval4 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SetupEval5 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.SetupEval6 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SetupEval7 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SetupEval8 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SetupEval9 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.SetupEval10 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.SetupEval11 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SetupEval12 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SetupEval13 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.SetupEval14 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.SetupEval15 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.SetupEval16 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Sensor1 = New System.Windows.Forms.TextBox()
        Me.Sensor2 = New System.Windows.Forms.TextBox()
        Me.Sensor3 = New System.Windows.Forms.TextBox()
        Me.Sensor4 = New System.Windows.Forms.TextBox()
        Me.Sensor5 = New System.Windows.Forms.TextBox()
        Me.Sensor6 = New System.Windows.Forms.TextBox()
        Me.Sensor7 = New System.Windows.Forms.TextBox()
        Me.Sensor8 = New System.Windows.Forms.TextBox()
        Me.Sensor9 = New System.Windows.Forms.TextBox()
        Me.Sensor10 = New System.Windows.Forms.TextBox()
        Me.Sensor11 = New System.Windows.Forms.TextBox()
        Me.Sensor12 = New System.Windows.Forms.TextBox()
        Me.Sensor13 = New System.Windows.Forms.TextBox()
        Me.Sensor14 = New System.Windows.Forms.TextBox()
        Me.Sensor15 = New System.Windows.Forms.TextBox()
        Me.Sensor16 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SensorTimeout16 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout15 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout14 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout13 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout12 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout11 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout10 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout9 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout8 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout7 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout6 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout5 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout4 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout3 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout2 = New System.Windows.Forms.NumericUpDown()
        Me.SensorTimeout1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LocalRemote16 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote15 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote14 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote13 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote12 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote11 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote10 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote9 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote8 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote7 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote6 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote5 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote4 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote3 = New System.Windows.Forms.ComboBox()
        Me.LocalRemote2 = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.LocalRemote1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DS16 = New System.Windows.Forms.ComboBox()
        Me.DS15 = New System.Windows.Forms.ComboBox()
        Me.DS14 = New System.Windows.Forms.ComboBox()
        Me.DS13 = New System.Windows.Forms.ComboBox()
        Me.DS12 = New System.Windows.Forms.ComboBox()
        Me.DS11 = New System.Windows.Forms.ComboBox()
        Me.DS10 = New System.Windows.Forms.ComboBox()
        Me.DS9 = New System.Windows.Forms.ComboBox()
        Me.DS8 = New System.Windows.Forms.ComboBox()
        Me.DS7 = New System.Windows.Forms.ComboBox()
        Me.DS6 = New System.Windows.Forms.ComboBox()
        Me.DS5 = New System.Windows.Forms.ComboBox()
        Me.DS4 = New System.Windows.Forms.ComboBox()
        Me.DS3 = New System.Windows.Forms.ComboBox()
        Me.DS2 = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Res.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SensorTimeout16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SensorTimeout1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ADT1
        '
        Me.ADT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT1.Location = New System.Drawing.Point(1274, 87)
        Me.ADT1.Name = "ADT1"
        Me.ADT1.Size = New System.Drawing.Size(83, 20)
        Me.ADT1.TabIndex = 271
        Me.ADT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT2
        '
        Me.ADT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT2.Location = New System.Drawing.Point(1274, 113)
        Me.ADT2.Name = "ADT2"
        Me.ADT2.Size = New System.Drawing.Size(83, 20)
        Me.ADT2.TabIndex = 274
        Me.ADT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT3
        '
        Me.ADT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT3.Location = New System.Drawing.Point(1274, 139)
        Me.ADT3.Name = "ADT3"
        Me.ADT3.Size = New System.Drawing.Size(83, 20)
        Me.ADT3.TabIndex = 277
        Me.ADT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT4
        '
        Me.ADT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT4.Location = New System.Drawing.Point(1274, 165)
        Me.ADT4.Name = "ADT4"
        Me.ADT4.Size = New System.Drawing.Size(83, 20)
        Me.ADT4.TabIndex = 280
        Me.ADT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT8
        '
        Me.ADT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT8.Location = New System.Drawing.Point(1274, 269)
        Me.ADT8.Name = "ADT8"
        Me.ADT8.Size = New System.Drawing.Size(83, 20)
        Me.ADT8.TabIndex = 292
        Me.ADT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT7
        '
        Me.ADT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT7.Location = New System.Drawing.Point(1274, 243)
        Me.ADT7.Name = "ADT7"
        Me.ADT7.Size = New System.Drawing.Size(83, 20)
        Me.ADT7.TabIndex = 289
        Me.ADT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT6
        '
        Me.ADT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT6.Location = New System.Drawing.Point(1274, 217)
        Me.ADT6.Name = "ADT6"
        Me.ADT6.Size = New System.Drawing.Size(83, 20)
        Me.ADT6.TabIndex = 286
        Me.ADT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT5
        '
        Me.ADT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT5.Location = New System.Drawing.Point(1274, 191)
        Me.ADT5.Name = "ADT5"
        Me.ADT5.Size = New System.Drawing.Size(83, 20)
        Me.ADT5.TabIndex = 283
        Me.ADT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res
        '
        Me.Res.Controls.Add(Me.BIT10)
        Me.Res.Controls.Add(Me.BIT8)
        Me.Res.Controls.Add(Me.chkLoop)
        Me.Res.Location = New System.Drawing.Point(1274, 292)
        Me.Res.Name = "Res"
        Me.Res.Size = New System.Drawing.Size(164, 44)
        Me.Res.TabIndex = 417
        Me.Res.TabStop = False
        Me.Res.Text = "Resolution:"
        '
        'BIT10
        '
        Me.BIT10.AutoSize = True
        Me.BIT10.Location = New System.Drawing.Point(50, 19)
        Me.BIT10.Name = "BIT10"
        Me.BIT10.Size = New System.Drawing.Size(39, 14)
        Me.BIT10.TabIndex = 419
        Me.BIT10.TabStop = True
        Me.BIT10.Text = "10-Bit"
        Me.BIT10.UseVisualStyleBackColor = True
        '
        'BIT8
        '
        Me.BIT8.AutoSize = True
        Me.BIT8.Checked = True
        Me.BIT8.Location = New System.Drawing.Point(7, 19)
        Me.BIT8.Name = "BIT8"
        Me.BIT8.Size = New System.Drawing.Size(34, 14)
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
        Me.chkLoop.Size = New System.Drawing.Size(38, 14)
        Me.chkLoop.TabIndex = 421
        Me.chkLoop.Text = "Loop"
        Me.chkLoop.UseVisualStyleBackColor = True
        '
        'btnRead8
        '
        Me.btnRead8.Location = New System.Drawing.Point(1098, 303)
        Me.btnRead8.Name = "btnRead8"
        Me.btnRead8.Size = New System.Drawing.Size(170, 25)
        Me.btnRead8.TabIndex = 420
        Me.btnRead8.Text = "Read 8 Inputs at a Time"
        Me.btnRead8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1363, 84)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 422
        Me.Button1.Text = "Read"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1363, 111)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 423
        Me.Button2.Text = "Read"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(1363, 137)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 424
        Me.Button3.Text = "Read"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(1363, 163)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 425
        Me.Button4.Text = "Read"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(1363, 189)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 426
        Me.Button5.Text = "Read"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1363, 215)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 427
        Me.Button6.Text = "Read"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(1363, 241)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 428
        Me.Button7.Text = "Read"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(1363, 267)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 429
        Me.Button8.Text = "Read"
        Me.Button8.UseVisualStyleBackColor = True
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
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 864)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(161, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Data Collector Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(597, 867)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'DS1
        '
        Me.DS1.DropDownWidth = 450
        Me.DS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS1.FormattingEnabled = True
        Me.DS1.Location = New System.Drawing.Point(202, 46)
        Me.DS1.Name = "DS1"
        Me.DS1.Size = New System.Drawing.Size(341, 23)
        Me.DS1.TabIndex = 484
        Me.DS1.Tag = "0"
        Me.DS1.Text = "No Data Source Defined"
        '
        'SetupEval1
        '
        Me.SetupEval1.Location = New System.Drawing.Point(549, 46)
        Me.SetupEval1.Name = "SetupEval1"
        Me.SetupEval1.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval1.TabIndex = 485
        Me.SetupEval1.Tag = "0"
        Me.SetupEval1.Text = "Set Sensor Limits and Events"
        Me.SetupEval1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(7, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 486
        Me.Label9.Text = "1"
        '
        'SetupEval2
        '
        Me.SetupEval2.Location = New System.Drawing.Point(549, 74)
        Me.SetupEval2.Name = "SetupEval2"
        Me.SetupEval2.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval2.TabIndex = 489
        Me.SetupEval2.Tag = "1"
        Me.SetupEval2.Text = "Set Sensor Limits and Events"
        Me.SetupEval2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(7, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 490
        Me.Label11.Text = "2"
        '
        'SetupEval3
        '
        Me.SetupEval3.Location = New System.Drawing.Point(549, 103)
        Me.SetupEval3.Name = "SetupEval3"
        Me.SetupEval3.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval3.TabIndex = 492
        Me.SetupEval3.Tag = "2"
        Me.SetupEval3.Text = "Set Sensor Limits and Events"
        Me.SetupEval3.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(7, 107)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 13)
        Me.Label12.TabIndex = 493
        Me.Label12.Text = "3"
        '
        'SetupEval4
        '
        Me.SetupEval4.Location = New System.Drawing.Point(549, 132)
        Me.SetupEval4.Name = "SetupEval4"
        Me.SetupEval4.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval4.TabIndex = 495
        Me.SetupEval4.Tag = "3"
        Me.SetupEval4.Text = "Set Sensor Limits and Events"
        Me.SetupEval4.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(7, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(19, 13)
        Me.Label13.TabIndex = 496
        Me.Label13.Text = "4"
        '
        'SetupEval5
        '
        Me.SetupEval5.Location = New System.Drawing.Point(549, 161)
        Me.SetupEval5.Name = "SetupEval5"
        Me.SetupEval5.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval5.TabIndex = 498
        Me.SetupEval5.Tag = "4"
        Me.SetupEval5.Text = "Set Sensor Limits and Events"
        Me.SetupEval5.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(7, 165)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 13)
        Me.Label21.TabIndex = 499
        Me.Label21.Text = "5"
        '
        'SetupEval6
        '
        Me.SetupEval6.Location = New System.Drawing.Point(549, 190)
        Me.SetupEval6.Name = "SetupEval6"
        Me.SetupEval6.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval6.TabIndex = 501
        Me.SetupEval6.Tag = "5"
        Me.SetupEval6.Text = "Set Sensor Limits and Events"
        Me.SetupEval6.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(7, 194)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 502
        Me.Label20.Text = "6"
        '
        'SetupEval7
        '
        Me.SetupEval7.Location = New System.Drawing.Point(549, 219)
        Me.SetupEval7.Name = "SetupEval7"
        Me.SetupEval7.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval7.TabIndex = 504
        Me.SetupEval7.Tag = "6"
        Me.SetupEval7.Text = "Set Sensor Limits and Events"
        Me.SetupEval7.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(7, 223)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 13)
        Me.Label19.TabIndex = 505
        Me.Label19.Text = "7"
        '
        'SetupEval8
        '
        Me.SetupEval8.Location = New System.Drawing.Point(549, 248)
        Me.SetupEval8.Name = "SetupEval8"
        Me.SetupEval8.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval8.TabIndex = 507
        Me.SetupEval8.Tag = "7"
        Me.SetupEval8.Text = "Set Sensor Limits and Events"
        Me.SetupEval8.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(7, 252)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 13)
        Me.Label14.TabIndex = 508
        Me.Label14.Text = "8"
        '
        'SetupEval9
        '
        Me.SetupEval9.Location = New System.Drawing.Point(549, 277)
        Me.SetupEval9.Name = "SetupEval9"
        Me.SetupEval9.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval9.TabIndex = 510
        Me.SetupEval9.Tag = "8"
        Me.SetupEval9.Text = "Set Sensor Limits and Events"
        Me.SetupEval9.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(7, 281)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 13)
        Me.Label25.TabIndex = 511
        Me.Label25.Text = "9"
        '
        'SetupEval10
        '
        Me.SetupEval10.Location = New System.Drawing.Point(549, 306)
        Me.SetupEval10.Name = "SetupEval10"
        Me.SetupEval10.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval10.TabIndex = 513
        Me.SetupEval10.Tag = "9"
        Me.SetupEval10.Text = "Set Sensor Limits and Events"
        Me.SetupEval10.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(7, 310)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 514
        Me.Label24.Text = "10"
        '
        'SetupEval11
        '
        Me.SetupEval11.Location = New System.Drawing.Point(549, 335)
        Me.SetupEval11.Name = "SetupEval11"
        Me.SetupEval11.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval11.TabIndex = 516
        Me.SetupEval11.Tag = "10"
        Me.SetupEval11.Text = "Set Sensor Limits and Events"
        Me.SetupEval11.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(7, 339)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 517
        Me.Label23.Text = "11"
        '
        'SetupEval12
        '
        Me.SetupEval12.Location = New System.Drawing.Point(549, 364)
        Me.SetupEval12.Name = "SetupEval12"
        Me.SetupEval12.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval12.TabIndex = 519
        Me.SetupEval12.Tag = "11"
        Me.SetupEval12.Text = "Set Sensor Limits and Events"
        Me.SetupEval12.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(7, 368)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 520
        Me.Label22.Text = "12"
        '
        'SetupEval13
        '
        Me.SetupEval13.Location = New System.Drawing.Point(549, 393)
        Me.SetupEval13.Name = "SetupEval13"
        Me.SetupEval13.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval13.TabIndex = 522
        Me.SetupEval13.Tag = "12"
        Me.SetupEval13.Text = "Set Sensor Limits and Events"
        Me.SetupEval13.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(7, 397)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 523
        Me.Label29.Text = "13"
        '
        'SetupEval14
        '
        Me.SetupEval14.Location = New System.Drawing.Point(549, 422)
        Me.SetupEval14.Name = "SetupEval14"
        Me.SetupEval14.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval14.TabIndex = 525
        Me.SetupEval14.Tag = "13"
        Me.SetupEval14.Text = "Set Sensor Limits and Events"
        Me.SetupEval14.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(7, 426)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 526
        Me.Label28.Text = "14"
        '
        'SetupEval15
        '
        Me.SetupEval15.Location = New System.Drawing.Point(549, 451)
        Me.SetupEval15.Name = "SetupEval15"
        Me.SetupEval15.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval15.TabIndex = 528
        Me.SetupEval15.Tag = "14"
        Me.SetupEval15.Text = "Set Sensor Limits and Events"
        Me.SetupEval15.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(7, 455)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 529
        Me.Label27.Text = "15"
        '
        'SetupEval16
        '
        Me.SetupEval16.Location = New System.Drawing.Point(549, 480)
        Me.SetupEval16.Name = "SetupEval16"
        Me.SetupEval16.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval16.TabIndex = 531
        Me.SetupEval16.Tag = "15"
        Me.SetupEval16.Text = "Set Sensor Limits and Events"
        Me.SetupEval16.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(7, 484)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 532
        Me.Label26.Text = "16"
        '
        'Sensor1
        '
        Me.Sensor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor1.Location = New System.Drawing.Point(745, 45)
        Me.Sensor1.Name = "Sensor1"
        Me.Sensor1.Size = New System.Drawing.Size(71, 22)
        Me.Sensor1.TabIndex = 533
        Me.Sensor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor2
        '
        Me.Sensor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor2.Location = New System.Drawing.Point(745, 74)
        Me.Sensor2.Name = "Sensor2"
        Me.Sensor2.Size = New System.Drawing.Size(71, 22)
        Me.Sensor2.TabIndex = 534
        Me.Sensor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor3
        '
        Me.Sensor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor3.Location = New System.Drawing.Point(745, 103)
        Me.Sensor3.Name = "Sensor3"
        Me.Sensor3.Size = New System.Drawing.Size(71, 22)
        Me.Sensor3.TabIndex = 535
        Me.Sensor3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor4
        '
        Me.Sensor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor4.Location = New System.Drawing.Point(745, 132)
        Me.Sensor4.Name = "Sensor4"
        Me.Sensor4.Size = New System.Drawing.Size(71, 22)
        Me.Sensor4.TabIndex = 536
        Me.Sensor4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor5
        '
        Me.Sensor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor5.Location = New System.Drawing.Point(745, 161)
        Me.Sensor5.Name = "Sensor5"
        Me.Sensor5.Size = New System.Drawing.Size(71, 22)
        Me.Sensor5.TabIndex = 537
        Me.Sensor5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor6
        '
        Me.Sensor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor6.Location = New System.Drawing.Point(745, 190)
        Me.Sensor6.Name = "Sensor6"
        Me.Sensor6.Size = New System.Drawing.Size(71, 22)
        Me.Sensor6.TabIndex = 538
        Me.Sensor6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor7
        '
        Me.Sensor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor7.Location = New System.Drawing.Point(745, 219)
        Me.Sensor7.Name = "Sensor7"
        Me.Sensor7.Size = New System.Drawing.Size(71, 22)
        Me.Sensor7.TabIndex = 539
        Me.Sensor7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor8
        '
        Me.Sensor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor8.Location = New System.Drawing.Point(745, 248)
        Me.Sensor8.Name = "Sensor8"
        Me.Sensor8.Size = New System.Drawing.Size(71, 22)
        Me.Sensor8.TabIndex = 540
        Me.Sensor8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor9
        '
        Me.Sensor9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor9.Location = New System.Drawing.Point(745, 277)
        Me.Sensor9.Name = "Sensor9"
        Me.Sensor9.Size = New System.Drawing.Size(71, 22)
        Me.Sensor9.TabIndex = 541
        Me.Sensor9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor10
        '
        Me.Sensor10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor10.Location = New System.Drawing.Point(745, 305)
        Me.Sensor10.Name = "Sensor10"
        Me.Sensor10.Size = New System.Drawing.Size(71, 22)
        Me.Sensor10.TabIndex = 542
        Me.Sensor10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor11
        '
        Me.Sensor11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor11.Location = New System.Drawing.Point(745, 335)
        Me.Sensor11.Name = "Sensor11"
        Me.Sensor11.Size = New System.Drawing.Size(71, 22)
        Me.Sensor11.TabIndex = 543
        Me.Sensor11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor12
        '
        Me.Sensor12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor12.Location = New System.Drawing.Point(745, 364)
        Me.Sensor12.Name = "Sensor12"
        Me.Sensor12.Size = New System.Drawing.Size(71, 22)
        Me.Sensor12.TabIndex = 544
        Me.Sensor12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor13
        '
        Me.Sensor13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor13.Location = New System.Drawing.Point(745, 393)
        Me.Sensor13.Name = "Sensor13"
        Me.Sensor13.Size = New System.Drawing.Size(71, 22)
        Me.Sensor13.TabIndex = 545
        Me.Sensor13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor14
        '
        Me.Sensor14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor14.Location = New System.Drawing.Point(745, 422)
        Me.Sensor14.Name = "Sensor14"
        Me.Sensor14.Size = New System.Drawing.Size(71, 22)
        Me.Sensor14.TabIndex = 546
        Me.Sensor14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor15
        '
        Me.Sensor15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor15.Location = New System.Drawing.Point(745, 451)
        Me.Sensor15.Name = "Sensor15"
        Me.Sensor15.Size = New System.Drawing.Size(71, 22)
        Me.Sensor15.TabIndex = 547
        Me.Sensor15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor16
        '
        Me.Sensor16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor16.Location = New System.Drawing.Point(745, 480)
        Me.Sensor16.Name = "Sensor16"
        Me.Sensor16.Size = New System.Drawing.Size(71, 22)
        Me.Sensor16.TabIndex = 548
        Me.Sensor16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SensorTimeout16)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout15)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout14)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout13)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout12)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout11)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout10)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout9)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout8)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout7)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout6)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout5)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout4)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout3)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout2)
        Me.GroupBox1.Controls.Add(Me.SensorTimeout1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.LocalRemote16)
        Me.GroupBox1.Controls.Add(Me.LocalRemote15)
        Me.GroupBox1.Controls.Add(Me.LocalRemote14)
        Me.GroupBox1.Controls.Add(Me.LocalRemote13)
        Me.GroupBox1.Controls.Add(Me.LocalRemote12)
        Me.GroupBox1.Controls.Add(Me.LocalRemote11)
        Me.GroupBox1.Controls.Add(Me.LocalRemote10)
        Me.GroupBox1.Controls.Add(Me.LocalRemote9)
        Me.GroupBox1.Controls.Add(Me.LocalRemote8)
        Me.GroupBox1.Controls.Add(Me.LocalRemote7)
        Me.GroupBox1.Controls.Add(Me.LocalRemote6)
        Me.GroupBox1.Controls.Add(Me.LocalRemote5)
        Me.GroupBox1.Controls.Add(Me.LocalRemote4)
        Me.GroupBox1.Controls.Add(Me.LocalRemote3)
        Me.GroupBox1.Controls.Add(Me.LocalRemote2)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.LocalRemote1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DS16)
        Me.GroupBox1.Controls.Add(Me.DS15)
        Me.GroupBox1.Controls.Add(Me.DS14)
        Me.GroupBox1.Controls.Add(Me.DS13)
        Me.GroupBox1.Controls.Add(Me.DS12)
        Me.GroupBox1.Controls.Add(Me.DS11)
        Me.GroupBox1.Controls.Add(Me.DS10)
        Me.GroupBox1.Controls.Add(Me.DS9)
        Me.GroupBox1.Controls.Add(Me.DS8)
        Me.GroupBox1.Controls.Add(Me.DS7)
        Me.GroupBox1.Controls.Add(Me.DS6)
        Me.GroupBox1.Controls.Add(Me.DS5)
        Me.GroupBox1.Controls.Add(Me.DS4)
        Me.GroupBox1.Controls.Add(Me.DS3)
        Me.GroupBox1.Controls.Add(Me.DS2)
        Me.GroupBox1.Controls.Add(Me.Sensor16)
        Me.GroupBox1.Controls.Add(Me.Sensor15)
        Me.GroupBox1.Controls.Add(Me.Sensor14)
        Me.GroupBox1.Controls.Add(Me.Sensor13)
        Me.GroupBox1.Controls.Add(Me.Sensor12)
        Me.GroupBox1.Controls.Add(Me.Sensor11)
        Me.GroupBox1.Controls.Add(Me.Sensor10)
        Me.GroupBox1.Controls.Add(Me.Sensor9)
        Me.GroupBox1.Controls.Add(Me.Sensor8)
        Me.GroupBox1.Controls.Add(Me.Sensor7)
        Me.GroupBox1.Controls.Add(Me.Sensor6)
        Me.GroupBox1.Controls.Add(Me.Sensor5)
        Me.GroupBox1.Controls.Add(Me.Sensor4)
        Me.GroupBox1.Controls.Add(Me.Sensor3)
        Me.GroupBox1.Controls.Add(Me.Sensor2)
        Me.GroupBox1.Controls.Add(Me.Sensor1)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.SetupEval16)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.SetupEval15)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.SetupEval14)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.SetupEval13)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.SetupEval12)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.SetupEval11)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.SetupEval10)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.SetupEval9)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.SetupEval8)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.SetupEval7)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.SetupEval6)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.SetupEval5)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.SetupEval4)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.SetupEval3)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.SetupEval2)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.SetupEval1)
        Me.GroupBox1.Controls.Add(Me.DS1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(973, 518)
        Me.GroupBox1.TabIndex = 483
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Collect Data and Make Decisions Automatically:"
        '
        'SensorTimeout16
        '
        Me.SensorTimeout16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout16.Location = New System.Drawing.Point(841, 480)
        Me.SensorTimeout16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout16.Name = "SensorTimeout16"
        Me.SensorTimeout16.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout16.TabIndex = 633
        Me.SensorTimeout16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout15
        '
        Me.SensorTimeout15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout15.Location = New System.Drawing.Point(841, 451)
        Me.SensorTimeout15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout15.Name = "SensorTimeout15"
        Me.SensorTimeout15.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout15.TabIndex = 632
        Me.SensorTimeout15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout14
        '
        Me.SensorTimeout14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout14.Location = New System.Drawing.Point(841, 422)
        Me.SensorTimeout14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout14.Name = "SensorTimeout14"
        Me.SensorTimeout14.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout14.TabIndex = 631
        Me.SensorTimeout14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout13
        '
        Me.SensorTimeout13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout13.Location = New System.Drawing.Point(841, 393)
        Me.SensorTimeout13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout13.Name = "SensorTimeout13"
        Me.SensorTimeout13.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout13.TabIndex = 630
        Me.SensorTimeout13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout12
        '
        Me.SensorTimeout12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout12.Location = New System.Drawing.Point(841, 364)
        Me.SensorTimeout12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout12.Name = "SensorTimeout12"
        Me.SensorTimeout12.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout12.TabIndex = 629
        Me.SensorTimeout12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout11
        '
        Me.SensorTimeout11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout11.Location = New System.Drawing.Point(841, 335)
        Me.SensorTimeout11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout11.Name = "SensorTimeout11"
        Me.SensorTimeout11.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout11.TabIndex = 628
        Me.SensorTimeout11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout10
        '
        Me.SensorTimeout10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout10.Location = New System.Drawing.Point(841, 305)
        Me.SensorTimeout10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout10.Name = "SensorTimeout10"
        Me.SensorTimeout10.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout10.TabIndex = 627
        Me.SensorTimeout10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout9
        '
        Me.SensorTimeout9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout9.Location = New System.Drawing.Point(841, 277)
        Me.SensorTimeout9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout9.Name = "SensorTimeout9"
        Me.SensorTimeout9.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout9.TabIndex = 626
        Me.SensorTimeout9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout8
        '
        Me.SensorTimeout8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout8.Location = New System.Drawing.Point(841, 248)
        Me.SensorTimeout8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout8.Name = "SensorTimeout8"
        Me.SensorTimeout8.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout8.TabIndex = 625
        Me.SensorTimeout8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout7
        '
        Me.SensorTimeout7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout7.Location = New System.Drawing.Point(841, 219)
        Me.SensorTimeout7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout7.Name = "SensorTimeout7"
        Me.SensorTimeout7.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout7.TabIndex = 624
        Me.SensorTimeout7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout6
        '
        Me.SensorTimeout6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout6.Location = New System.Drawing.Point(841, 190)
        Me.SensorTimeout6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout6.Name = "SensorTimeout6"
        Me.SensorTimeout6.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout6.TabIndex = 623
        Me.SensorTimeout6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout5
        '
        Me.SensorTimeout5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout5.Location = New System.Drawing.Point(841, 161)
        Me.SensorTimeout5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout5.Name = "SensorTimeout5"
        Me.SensorTimeout5.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout5.TabIndex = 622
        Me.SensorTimeout5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout4
        '
        Me.SensorTimeout4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout4.Location = New System.Drawing.Point(841, 132)
        Me.SensorTimeout4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout4.Name = "SensorTimeout4"
        Me.SensorTimeout4.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout4.TabIndex = 621
        Me.SensorTimeout4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout3
        '
        Me.SensorTimeout3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout3.Location = New System.Drawing.Point(841, 103)
        Me.SensorTimeout3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout3.Name = "SensorTimeout3"
        Me.SensorTimeout3.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout3.TabIndex = 620
        Me.SensorTimeout3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout2
        '
        Me.SensorTimeout2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout2.Location = New System.Drawing.Point(842, 74)
        Me.SensorTimeout2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout2.Name = "SensorTimeout2"
        Me.SensorTimeout2.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout2.TabIndex = 619
        Me.SensorTimeout2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SensorTimeout1
        '
        Me.SensorTimeout1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SensorTimeout1.Location = New System.Drawing.Point(841, 45)
        Me.SensorTimeout1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SensorTimeout1.Name = "SensorTimeout1"
        Me.SensorTimeout1.Size = New System.Drawing.Size(120, 22)
        Me.SensorTimeout1.TabIndex = 485
        Me.SensorTimeout1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(838, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 13)
        Me.Label1.TabIndex = 618
        Me.Label1.Text = "Remote Sensor Timeout:"
        '
        'LocalRemote16
        '
        Me.LocalRemote16.DropDownWidth = 162
        Me.LocalRemote16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote16.FormattingEnabled = True
        Me.LocalRemote16.Location = New System.Drawing.Point(32, 480)
        Me.LocalRemote16.Name = "LocalRemote16"
        Me.LocalRemote16.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote16.TabIndex = 617
        Me.LocalRemote16.Tag = "16"
        Me.LocalRemote16.Text = "Read Local Sensor"
        '
        'LocalRemote15
        '
        Me.LocalRemote15.DropDownWidth = 162
        Me.LocalRemote15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote15.FormattingEnabled = True
        Me.LocalRemote15.Location = New System.Drawing.Point(32, 452)
        Me.LocalRemote15.Name = "LocalRemote15"
        Me.LocalRemote15.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote15.TabIndex = 616
        Me.LocalRemote15.Tag = "15"
        Me.LocalRemote15.Text = "Read Local Sensor"
        '
        'LocalRemote14
        '
        Me.LocalRemote14.DropDownWidth = 162
        Me.LocalRemote14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote14.FormattingEnabled = True
        Me.LocalRemote14.Location = New System.Drawing.Point(32, 424)
        Me.LocalRemote14.Name = "LocalRemote14"
        Me.LocalRemote14.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote14.TabIndex = 615
        Me.LocalRemote14.Tag = "14"
        Me.LocalRemote14.Text = "Read Local Sensor"
        '
        'LocalRemote13
        '
        Me.LocalRemote13.DropDownWidth = 162
        Me.LocalRemote13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote13.FormattingEnabled = True
        Me.LocalRemote13.Location = New System.Drawing.Point(32, 395)
        Me.LocalRemote13.Name = "LocalRemote13"
        Me.LocalRemote13.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote13.TabIndex = 614
        Me.LocalRemote13.Tag = "13"
        Me.LocalRemote13.Text = "Read Local Sensor"
        '
        'LocalRemote12
        '
        Me.LocalRemote12.DropDownWidth = 162
        Me.LocalRemote12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote12.FormattingEnabled = True
        Me.LocalRemote12.Location = New System.Drawing.Point(32, 364)
        Me.LocalRemote12.Name = "LocalRemote12"
        Me.LocalRemote12.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote12.TabIndex = 613
        Me.LocalRemote12.Tag = "12"
        Me.LocalRemote12.Text = "Read Local Sensor"
        '
        'LocalRemote11
        '
        Me.LocalRemote11.DropDownWidth = 162
        Me.LocalRemote11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote11.FormattingEnabled = True
        Me.LocalRemote11.Location = New System.Drawing.Point(32, 336)
        Me.LocalRemote11.Name = "LocalRemote11"
        Me.LocalRemote11.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote11.TabIndex = 612
        Me.LocalRemote11.Tag = "11"
        Me.LocalRemote11.Text = "Read Local Sensor"
        '
        'LocalRemote10
        '
        Me.LocalRemote10.DropDownWidth = 162
        Me.LocalRemote10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote10.FormattingEnabled = True
        Me.LocalRemote10.Location = New System.Drawing.Point(32, 306)
        Me.LocalRemote10.Name = "LocalRemote10"
        Me.LocalRemote10.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote10.TabIndex = 611
        Me.LocalRemote10.Tag = "10"
        Me.LocalRemote10.Text = "Read Local Sensor"
        '
        'LocalRemote9
        '
        Me.LocalRemote9.DropDownWidth = 162
        Me.LocalRemote9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote9.FormattingEnabled = True
        Me.LocalRemote9.Location = New System.Drawing.Point(32, 278)
        Me.LocalRemote9.Name = "LocalRemote9"
        Me.LocalRemote9.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote9.TabIndex = 610
        Me.LocalRemote9.Tag = "9"
        Me.LocalRemote9.Text = "Read Local Sensor"
        '
        'LocalRemote8
        '
        Me.LocalRemote8.DropDownWidth = 162
        Me.LocalRemote8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote8.FormattingEnabled = True
        Me.LocalRemote8.Location = New System.Drawing.Point(32, 249)
        Me.LocalRemote8.Name = "LocalRemote8"
        Me.LocalRemote8.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote8.TabIndex = 609
        Me.LocalRemote8.Tag = "8"
        Me.LocalRemote8.Text = "Read Local Sensor"
        '
        'LocalRemote7
        '
        Me.LocalRemote7.DropDownWidth = 162
        Me.LocalRemote7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote7.FormattingEnabled = True
        Me.LocalRemote7.Location = New System.Drawing.Point(32, 218)
        Me.LocalRemote7.Name = "LocalRemote7"
        Me.LocalRemote7.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote7.TabIndex = 608
        Me.LocalRemote7.Tag = "7"
        Me.LocalRemote7.Text = "Read Local Sensor"
        '
        'LocalRemote6
        '
        Me.LocalRemote6.DropDownWidth = 162
        Me.LocalRemote6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote6.FormattingEnabled = True
        Me.LocalRemote6.Location = New System.Drawing.Point(32, 190)
        Me.LocalRemote6.Name = "LocalRemote6"
        Me.LocalRemote6.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote6.TabIndex = 607
        Me.LocalRemote6.Tag = "6"
        Me.LocalRemote6.Text = "Read Local Sensor"
        '
        'LocalRemote5
        '
        Me.LocalRemote5.DropDownWidth = 162
        Me.LocalRemote5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote5.FormattingEnabled = True
        Me.LocalRemote5.Location = New System.Drawing.Point(32, 161)
        Me.LocalRemote5.Name = "LocalRemote5"
        Me.LocalRemote5.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote5.TabIndex = 606
        Me.LocalRemote5.Tag = "5"
        Me.LocalRemote5.Text = "Read Local Sensor"
        '
        'LocalRemote4
        '
        Me.LocalRemote4.DropDownWidth = 162
        Me.LocalRemote4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote4.FormattingEnabled = True
        Me.LocalRemote4.Location = New System.Drawing.Point(32, 133)
        Me.LocalRemote4.Name = "LocalRemote4"
        Me.LocalRemote4.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote4.TabIndex = 605
        Me.LocalRemote4.Tag = "4"
        Me.LocalRemote4.Text = "Read Local Sensor"
        '
        'LocalRemote3
        '
        Me.LocalRemote3.DropDownWidth = 162
        Me.LocalRemote3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote3.FormattingEnabled = True
        Me.LocalRemote3.Location = New System.Drawing.Point(32, 104)
        Me.LocalRemote3.Name = "LocalRemote3"
        Me.LocalRemote3.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote3.TabIndex = 604
        Me.LocalRemote3.Tag = "3"
        Me.LocalRemote3.Text = "Read Local Sensor"
        '
        'LocalRemote2
        '
        Me.LocalRemote2.DropDownWidth = 162
        Me.LocalRemote2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote2.FormattingEnabled = True
        Me.LocalRemote2.Location = New System.Drawing.Point(32, 73)
        Me.LocalRemote2.Name = "LocalRemote2"
        Me.LocalRemote2.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote2.TabIndex = 603
        Me.LocalRemote2.Tag = "2"
        Me.LocalRemote2.Text = "Read Local Sensor"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(203, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(99, 13)
        Me.Label42.TabIndex = 602
        Me.Label42.Text = "Read Data Source:"
        '
        'LocalRemote1
        '
        Me.LocalRemote1.DropDownWidth = 162
        Me.LocalRemote1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote1.FormattingEnabled = True
        Me.LocalRemote1.Location = New System.Drawing.Point(32, 45)
        Me.LocalRemote1.Name = "LocalRemote1"
        Me.LocalRemote1.Size = New System.Drawing.Size(162, 23)
        Me.LocalRemote1.TabIndex = 584
        Me.LocalRemote1.Tag = "1"
        Me.LocalRemote1.Text = "Read Local Sensor"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(819, 485)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 583
        Me.Label5.Text = "16"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(819, 456)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 582
        Me.Label6.Text = "15"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(819, 427)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 581
        Me.Label7.Text = "14"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(819, 398)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 580
        Me.Label8.Text = "13"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(819, 369)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 579
        Me.Label10.Text = "12"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(819, 340)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 578
        Me.Label30.Text = "11"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(819, 311)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 577
        Me.Label31.Text = "10"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(819, 282)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 576
        Me.Label32.Text = "9"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(819, 253)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 575
        Me.Label33.Text = "8"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(819, 224)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(19, 13)
        Me.Label34.TabIndex = 574
        Me.Label34.Text = "7"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(819, 195)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(19, 13)
        Me.Label35.TabIndex = 573
        Me.Label35.Text = "6"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(819, 166)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 572
        Me.Label36.Text = "5"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(819, 137)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 571
        Me.Label37.Text = "4"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(819, 108)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 13)
        Me.Label38.TabIndex = 570
        Me.Label38.Text = "3"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(819, 79)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(19, 13)
        Me.Label39.TabIndex = 569
        Me.Label39.Text = "2"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(819, 50)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(19, 13)
        Me.Label40.TabIndex = 568
        Me.Label40.Text = "1"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(740, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 567
        Me.Label4.Text = "Sensor Values:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(590, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 566
        Me.Label3.Text = "Setup Sensor Limits:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 13)
        Me.Label2.TabIndex = 565
        Me.Label2.Text = "Read Sensor Local/Remote:"
        '
        'DS16
        '
        Me.DS16.DropDownWidth = 450
        Me.DS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS16.FormattingEnabled = True
        Me.DS16.Location = New System.Drawing.Point(202, 480)
        Me.DS16.Name = "DS16"
        Me.DS16.Size = New System.Drawing.Size(341, 23)
        Me.DS16.TabIndex = 563
        Me.DS16.Tag = "15"
        Me.DS16.Text = "No Data Source Defined"
        '
        'DS15
        '
        Me.DS15.DropDownWidth = 450
        Me.DS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS15.FormattingEnabled = True
        Me.DS15.Location = New System.Drawing.Point(202, 452)
        Me.DS15.Name = "DS15"
        Me.DS15.Size = New System.Drawing.Size(341, 23)
        Me.DS15.TabIndex = 562
        Me.DS15.Tag = "14"
        Me.DS15.Text = "No Data Source Defined"
        '
        'DS14
        '
        Me.DS14.DropDownWidth = 450
        Me.DS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS14.FormattingEnabled = True
        Me.DS14.Location = New System.Drawing.Point(202, 423)
        Me.DS14.Name = "DS14"
        Me.DS14.Size = New System.Drawing.Size(341, 23)
        Me.DS14.TabIndex = 561
        Me.DS14.Tag = "13"
        Me.DS14.Text = "No Data Source Defined"
        '
        'DS13
        '
        Me.DS13.DropDownWidth = 450
        Me.DS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS13.FormattingEnabled = True
        Me.DS13.Location = New System.Drawing.Point(202, 394)
        Me.DS13.Name = "DS13"
        Me.DS13.Size = New System.Drawing.Size(341, 23)
        Me.DS13.TabIndex = 560
        Me.DS13.Tag = "12"
        Me.DS13.Text = "No Data Source Defined"
        '
        'DS12
        '
        Me.DS12.DropDownWidth = 450
        Me.DS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS12.FormattingEnabled = True
        Me.DS12.Location = New System.Drawing.Point(202, 365)
        Me.DS12.Name = "DS12"
        Me.DS12.Size = New System.Drawing.Size(341, 23)
        Me.DS12.TabIndex = 559
        Me.DS12.Tag = "11"
        Me.DS12.Text = "No Data Source Defined"
        '
        'DS11
        '
        Me.DS11.DropDownWidth = 450
        Me.DS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS11.FormattingEnabled = True
        Me.DS11.Location = New System.Drawing.Point(202, 336)
        Me.DS11.Name = "DS11"
        Me.DS11.Size = New System.Drawing.Size(341, 23)
        Me.DS11.TabIndex = 558
        Me.DS11.Tag = "10"
        Me.DS11.Text = "No Data Source Defined"
        '
        'DS10
        '
        Me.DS10.DropDownWidth = 450
        Me.DS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS10.FormattingEnabled = True
        Me.DS10.Location = New System.Drawing.Point(202, 307)
        Me.DS10.Name = "DS10"
        Me.DS10.Size = New System.Drawing.Size(341, 23)
        Me.DS10.TabIndex = 557
        Me.DS10.Tag = "9"
        Me.DS10.Text = "No Data Source Defined"
        '
        'DS9
        '
        Me.DS9.DropDownWidth = 450
        Me.DS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS9.FormattingEnabled = True
        Me.DS9.Location = New System.Drawing.Point(202, 278)
        Me.DS9.Name = "DS9"
        Me.DS9.Size = New System.Drawing.Size(341, 23)
        Me.DS9.TabIndex = 556
        Me.DS9.Tag = "8"
        Me.DS9.Text = "No Data Source Defined"
        '
        'DS8
        '
        Me.DS8.DropDownWidth = 450
        Me.DS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS8.FormattingEnabled = True
        Me.DS8.Location = New System.Drawing.Point(202, 249)
        Me.DS8.Name = "DS8"
        Me.DS8.Size = New System.Drawing.Size(341, 23)
        Me.DS8.TabIndex = 555
        Me.DS8.Tag = "7"
        Me.DS8.Text = "No Data Source Defined"
        '
        'DS7
        '
        Me.DS7.DropDownWidth = 450
        Me.DS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS7.FormattingEnabled = True
        Me.DS7.Location = New System.Drawing.Point(202, 220)
        Me.DS7.Name = "DS7"
        Me.DS7.Size = New System.Drawing.Size(341, 23)
        Me.DS7.TabIndex = 554
        Me.DS7.Tag = "6"
        Me.DS7.Text = "No Data Source Defined"
        '
        'DS6
        '
        Me.DS6.DropDownWidth = 450
        Me.DS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS6.FormattingEnabled = True
        Me.DS6.Location = New System.Drawing.Point(202, 190)
        Me.DS6.Name = "DS6"
        Me.DS6.Size = New System.Drawing.Size(341, 23)
        Me.DS6.TabIndex = 553
        Me.DS6.Tag = "5"
        Me.DS6.Text = "No Data Source Defined"
        '
        'DS5
        '
        Me.DS5.DropDownWidth = 450
        Me.DS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS5.FormattingEnabled = True
        Me.DS5.Location = New System.Drawing.Point(202, 161)
        Me.DS5.Name = "DS5"
        Me.DS5.Size = New System.Drawing.Size(341, 23)
        Me.DS5.TabIndex = 552
        Me.DS5.Tag = "4"
        Me.DS5.Text = "No Data Source Defined"
        '
        'DS4
        '
        Me.DS4.DropDownWidth = 450
        Me.DS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS4.FormattingEnabled = True
        Me.DS4.Location = New System.Drawing.Point(202, 133)
        Me.DS4.Name = "DS4"
        Me.DS4.Size = New System.Drawing.Size(341, 23)
        Me.DS4.TabIndex = 551
        Me.DS4.Tag = "3"
        Me.DS4.Text = "No Data Source Defined"
        '
        'DS3
        '
        Me.DS3.DropDownWidth = 450
        Me.DS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS3.FormattingEnabled = True
        Me.DS3.Location = New System.Drawing.Point(202, 104)
        Me.DS3.Name = "DS3"
        Me.DS3.Size = New System.Drawing.Size(341, 23)
        Me.DS3.TabIndex = 550
        Me.DS3.Tag = "2"
        Me.DS3.Text = "No Data Source Defined"
        '
        'DS2
        '
        Me.DS2.DropDownWidth = 450
        Me.DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS2.FormattingEnabled = True
        Me.DS2.Location = New System.Drawing.Point(202, 75)
        Me.DS2.Name = "DS2"
        Me.DS2.Size = New System.Drawing.Size(341, 23)
        Me.DS2.TabIndex = 549
        Me.DS2.Tag = "1"
        Me.DS2.Text = "No Data Source Defined"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(10, 516)
        Me.ProgressBar1.Maximum = 15
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(971, 12)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 484
        Me.ProgressBar1.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(10, 531)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel2.TabIndex = 485
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Fusion Reactor Quick Start Guide"
        '
        'frmDataCollector_Remote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(991, 552)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnRead8)
        Me.Controls.Add(Me.Res)
        Me.Controls.Add(Me.ADT8)
        Me.Controls.Add(Me.ADT7)
        Me.Controls.Add(Me.ADT6)
        Me.Controls.Add(Me.ADT5)
        Me.Controls.Add(Me.ADT4)
        Me.Controls.Add(Me.ADT3)
        Me.Controls.Add(Me.ADT2)
        Me.Controls.Add(Me.ADT1)
        Me.Name = "frmDataCollector_Remote"
        Me.Text = "Fusion Reactor: Local/Remote Data Collector"
        Me.Res.ResumeLayout(False)
        Me.Res.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SensorTimeout16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SensorTimeout1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
