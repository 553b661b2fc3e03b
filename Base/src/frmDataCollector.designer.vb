Partial Class frmDataCollector
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AD1 = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ADT1 = New System.Windows.Forms.TextBox()
        Me.ADT2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AD2 = New System.Windows.Forms.ProgressBar()
        Me.ADT3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AD3 = New System.Windows.Forms.ProgressBar()
        Me.ADT4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AD4 = New System.Windows.Forms.ProgressBar()
        Me.ADT8 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AD8 = New System.Windows.Forms.ProgressBar()
        Me.ADT7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AD7 = New System.Windows.Forms.ProgressBar()
        Me.ADT6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AD6 = New System.Windows.Forms.ProgressBar()
        Me.ADT5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AD5 = New System.Windows.Forms.ProgressBar()
        Me.Res = New System.Windows.Forms.GroupBox()
        Me.BIT10 = New System.Windows.Forms.RadioButton()
        Me.BIT8 = New System.Windows.Forms.RadioButton()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.btnReadOneInput = New System.Windows.Forms.Button()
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
        Me.Label10 = New System.Windows.Forms.Label()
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
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Res.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AD1
        '
        Me.AD1.Location = New System.Drawing.Point(764, 84)
        Me.AD1.Maximum = 255
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(504, 20)
        Me.AD1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(745, 87)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "1"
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(745, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 273
        Me.Label2.Text = "2"
        '
        'AD2
        '
        Me.AD2.Location = New System.Drawing.Point(764, 110)
        Me.AD2.Maximum = 255
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(504, 20)
        Me.AD2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD2.TabIndex = 272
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(745, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 276
        Me.Label3.Text = "3"
        '
        'AD3
        '
        Me.AD3.Location = New System.Drawing.Point(764, 136)
        Me.AD3.Maximum = 255
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(504, 20)
        Me.AD3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD3.TabIndex = 275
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(745, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 279
        Me.Label4.Text = "4"
        '
        'AD4
        '
        Me.AD4.Location = New System.Drawing.Point(764, 162)
        Me.AD4.Maximum = 255
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(504, 20)
        Me.AD4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD4.TabIndex = 278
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(745, 269)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 291
        Me.Label5.Text = "8"
        '
        'AD8
        '
        Me.AD8.Location = New System.Drawing.Point(764, 266)
        Me.AD8.Maximum = 255
        Me.AD8.Name = "AD8"
        Me.AD8.Size = New System.Drawing.Size(504, 20)
        Me.AD8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD8.TabIndex = 290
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(745, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 288
        Me.Label6.Text = "7"
        '
        'AD7
        '
        Me.AD7.Location = New System.Drawing.Point(764, 240)
        Me.AD7.Maximum = 255
        Me.AD7.Name = "AD7"
        Me.AD7.Size = New System.Drawing.Size(504, 20)
        Me.AD7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD7.TabIndex = 287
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(745, 217)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 285
        Me.Label7.Text = "6"
        '
        'AD6
        '
        Me.AD6.Location = New System.Drawing.Point(764, 214)
        Me.AD6.Maximum = 255
        Me.AD6.Name = "AD6"
        Me.AD6.Size = New System.Drawing.Size(504, 20)
        Me.AD6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD6.TabIndex = 284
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(745, 191)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 282
        Me.Label8.Text = "5"
        '
        'AD5
        '
        Me.AD5.Location = New System.Drawing.Point(764, 188)
        Me.AD5.Maximum = 255
        Me.AD5.Name = "AD5"
        Me.AD5.Size = New System.Drawing.Size(504, 20)
        Me.AD5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD5.TabIndex = 281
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
        'btnReadOneInput
        '
        Me.btnReadOneInput.Location = New System.Drawing.Point(922, 303)
        Me.btnReadOneInput.Name = "btnReadOneInput"
        Me.btnReadOneInput.Size = New System.Drawing.Size(170, 25)
        Me.btnReadOneInput.TabIndex = 419
        Me.btnReadOneInput.Text = "Read One Input at a Time"
        Me.btnReadOneInput.UseVisualStyleBackColor = True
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
        Me.DS1.Location = New System.Drawing.Point(44, 46)
        Me.DS1.Name = "DS1"
        Me.DS1.Size = New System.Drawing.Size(341, 23)
        Me.DS1.TabIndex = 484
        Me.DS1.Tag = "0"
        Me.DS1.Text = "No Data Source Defined"
        '
        'SetupEval1
        '
        Me.SetupEval1.Location = New System.Drawing.Point(391, 46)
        Me.SetupEval1.Name = "SetupEval1"
        Me.SetupEval1.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval1.TabIndex = 485
        Me.SetupEval1.Tag = "0"
        Me.SetupEval1.Text = "Setup Evaluation Parameters"
        Me.SetupEval1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 486
        Me.Label9.Text = "1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(642, 13)
        Me.Label10.TabIndex = 487
        Me.Label10.Text = "Evaluation:       Choose a Data Source:                                                                  Setup Sensor Parameters:            Sensor Input Value:"
        '
        'SetupEval2
        '
        Me.SetupEval2.Location = New System.Drawing.Point(391, 75)
        Me.SetupEval2.Name = "SetupEval2"
        Me.SetupEval2.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval2.TabIndex = 489
        Me.SetupEval2.Tag = "1"
        Me.SetupEval2.Text = "Setup Evaluation Parameters"
        Me.SetupEval2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 490
        Me.Label11.Text = "2"
        '
        'SetupEval3
        '
        Me.SetupEval3.Location = New System.Drawing.Point(391, 104)
        Me.SetupEval3.Name = "SetupEval3"
        Me.SetupEval3.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval3.TabIndex = 492
        Me.SetupEval3.Tag = "2"
        Me.SetupEval3.Text = "Setup Evaluation Parameters"
        Me.SetupEval3.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 493
        Me.Label12.Text = "3"
        '
        'SetupEval4
        '
        Me.SetupEval4.Location = New System.Drawing.Point(391, 133)
        Me.SetupEval4.Name = "SetupEval4"
        Me.SetupEval4.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval4.TabIndex = 495
        Me.SetupEval4.Tag = "3"
        Me.SetupEval4.Text = "Setup Evaluation Parameters"
        Me.SetupEval4.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 138)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 496
        Me.Label13.Text = "4"
        '
        'SetupEval5
        '
        Me.SetupEval5.Location = New System.Drawing.Point(391, 162)
        Me.SetupEval5.Name = "SetupEval5"
        Me.SetupEval5.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval5.TabIndex = 498
        Me.SetupEval5.Tag = "4"
        Me.SetupEval5.Text = "Setup Evaluation Parameters"
        Me.SetupEval5.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 167)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 499
        Me.Label21.Text = "5"
        '
        'SetupEval6
        '
        Me.SetupEval6.Location = New System.Drawing.Point(391, 191)
        Me.SetupEval6.Name = "SetupEval6"
        Me.SetupEval6.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval6.TabIndex = 501
        Me.SetupEval6.Tag = "5"
        Me.SetupEval6.Text = "Setup Evaluation Parameters"
        Me.SetupEval6.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(20, 196)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 502
        Me.Label20.Text = "6"
        '
        'SetupEval7
        '
        Me.SetupEval7.Location = New System.Drawing.Point(391, 220)
        Me.SetupEval7.Name = "SetupEval7"
        Me.SetupEval7.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval7.TabIndex = 504
        Me.SetupEval7.Tag = "6"
        Me.SetupEval7.Text = "Setup Evaluation Parameters"
        Me.SetupEval7.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 225)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 505
        Me.Label19.Text = "7"
        '
        'SetupEval8
        '
        Me.SetupEval8.Location = New System.Drawing.Point(391, 249)
        Me.SetupEval8.Name = "SetupEval8"
        Me.SetupEval8.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval8.TabIndex = 507
        Me.SetupEval8.Tag = "7"
        Me.SetupEval8.Text = "Setup Evaluation Parameters"
        Me.SetupEval8.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 254)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 508
        Me.Label14.Text = "8"
        '
        'SetupEval9
        '
        Me.SetupEval9.Location = New System.Drawing.Point(391, 278)
        Me.SetupEval9.Name = "SetupEval9"
        Me.SetupEval9.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval9.TabIndex = 510
        Me.SetupEval9.Tag = "8"
        Me.SetupEval9.Text = "Setup Evaluation Parameters"
        Me.SetupEval9.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(20, 283)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 511
        Me.Label25.Text = "9"
        '
        'SetupEval10
        '
        Me.SetupEval10.Location = New System.Drawing.Point(391, 307)
        Me.SetupEval10.Name = "SetupEval10"
        Me.SetupEval10.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval10.TabIndex = 513
        Me.SetupEval10.Tag = "9"
        Me.SetupEval10.Text = "Setup Evaluation Parameters"
        Me.SetupEval10.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(20, 312)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 514
        Me.Label24.Text = "10"
        '
        'SetupEval11
        '
        Me.SetupEval11.Location = New System.Drawing.Point(391, 336)
        Me.SetupEval11.Name = "SetupEval11"
        Me.SetupEval11.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval11.TabIndex = 516
        Me.SetupEval11.Tag = "10"
        Me.SetupEval11.Text = "Setup Evaluation Parameters"
        Me.SetupEval11.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(20, 341)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 517
        Me.Label23.Text = "11"
        '
        'SetupEval12
        '
        Me.SetupEval12.Location = New System.Drawing.Point(391, 365)
        Me.SetupEval12.Name = "SetupEval12"
        Me.SetupEval12.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval12.TabIndex = 519
        Me.SetupEval12.Tag = "11"
        Me.SetupEval12.Text = "Setup Evaluation Parameters"
        Me.SetupEval12.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 370)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 520
        Me.Label22.Text = "12"
        '
        'SetupEval13
        '
        Me.SetupEval13.Location = New System.Drawing.Point(391, 394)
        Me.SetupEval13.Name = "SetupEval13"
        Me.SetupEval13.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval13.TabIndex = 522
        Me.SetupEval13.Tag = "12"
        Me.SetupEval13.Text = "Setup Evaluation Parameters"
        Me.SetupEval13.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(20, 399)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 523
        Me.Label29.Text = "13"
        '
        'SetupEval14
        '
        Me.SetupEval14.Location = New System.Drawing.Point(391, 423)
        Me.SetupEval14.Name = "SetupEval14"
        Me.SetupEval14.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval14.TabIndex = 525
        Me.SetupEval14.Tag = "13"
        Me.SetupEval14.Text = "Setup Evaluation Parameters"
        Me.SetupEval14.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(20, 428)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 526
        Me.Label28.Text = "14"
        '
        'SetupEval15
        '
        Me.SetupEval15.Location = New System.Drawing.Point(391, 452)
        Me.SetupEval15.Name = "SetupEval15"
        Me.SetupEval15.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval15.TabIndex = 528
        Me.SetupEval15.Tag = "14"
        Me.SetupEval15.Text = "Setup Evaluation Parameters"
        Me.SetupEval15.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(20, 457)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 529
        Me.Label27.Text = "15"
        '
        'SetupEval16
        '
        Me.SetupEval16.Location = New System.Drawing.Point(391, 481)
        Me.SetupEval16.Name = "SetupEval16"
        Me.SetupEval16.Size = New System.Drawing.Size(187, 23)
        Me.SetupEval16.TabIndex = 531
        Me.SetupEval16.Tag = "15"
        Me.SetupEval16.Text = "Setup Evaluation Parameters"
        Me.SetupEval16.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(20, 486)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 532
        Me.Label26.Text = "16"
        '
        'Sensor1
        '
        Me.Sensor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor1.Location = New System.Drawing.Point(587, 46)
        Me.Sensor1.Name = "Sensor1"
        Me.Sensor1.Size = New System.Drawing.Size(71, 22)
        Me.Sensor1.TabIndex = 533
        Me.Sensor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor2
        '
        Me.Sensor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor2.Location = New System.Drawing.Point(587, 75)
        Me.Sensor2.Name = "Sensor2"
        Me.Sensor2.Size = New System.Drawing.Size(71, 22)
        Me.Sensor2.TabIndex = 534
        Me.Sensor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor3
        '
        Me.Sensor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor3.Location = New System.Drawing.Point(587, 104)
        Me.Sensor3.Name = "Sensor3"
        Me.Sensor3.Size = New System.Drawing.Size(71, 22)
        Me.Sensor3.TabIndex = 535
        Me.Sensor3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor4
        '
        Me.Sensor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor4.Location = New System.Drawing.Point(587, 133)
        Me.Sensor4.Name = "Sensor4"
        Me.Sensor4.Size = New System.Drawing.Size(71, 22)
        Me.Sensor4.TabIndex = 536
        Me.Sensor4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor5
        '
        Me.Sensor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor5.Location = New System.Drawing.Point(587, 162)
        Me.Sensor5.Name = "Sensor5"
        Me.Sensor5.Size = New System.Drawing.Size(71, 22)
        Me.Sensor5.TabIndex = 537
        Me.Sensor5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor6
        '
        Me.Sensor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor6.Location = New System.Drawing.Point(587, 191)
        Me.Sensor6.Name = "Sensor6"
        Me.Sensor6.Size = New System.Drawing.Size(71, 22)
        Me.Sensor6.TabIndex = 538
        Me.Sensor6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor7
        '
        Me.Sensor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor7.Location = New System.Drawing.Point(587, 220)
        Me.Sensor7.Name = "Sensor7"
        Me.Sensor7.Size = New System.Drawing.Size(71, 22)
        Me.Sensor7.TabIndex = 539
        Me.Sensor7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor8
        '
        Me.Sensor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor8.Location = New System.Drawing.Point(587, 249)
        Me.Sensor8.Name = "Sensor8"
        Me.Sensor8.Size = New System.Drawing.Size(71, 22)
        Me.Sensor8.TabIndex = 540
        Me.Sensor8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor9
        '
        Me.Sensor9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor9.Location = New System.Drawing.Point(587, 278)
        Me.Sensor9.Name = "Sensor9"
        Me.Sensor9.Size = New System.Drawing.Size(71, 22)
        Me.Sensor9.TabIndex = 541
        Me.Sensor9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor10
        '
        Me.Sensor10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor10.Location = New System.Drawing.Point(587, 306)
        Me.Sensor10.Name = "Sensor10"
        Me.Sensor10.Size = New System.Drawing.Size(71, 22)
        Me.Sensor10.TabIndex = 542
        Me.Sensor10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor11
        '
        Me.Sensor11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor11.Location = New System.Drawing.Point(587, 336)
        Me.Sensor11.Name = "Sensor11"
        Me.Sensor11.Size = New System.Drawing.Size(71, 22)
        Me.Sensor11.TabIndex = 543
        Me.Sensor11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor12
        '
        Me.Sensor12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor12.Location = New System.Drawing.Point(587, 365)
        Me.Sensor12.Name = "Sensor12"
        Me.Sensor12.Size = New System.Drawing.Size(71, 22)
        Me.Sensor12.TabIndex = 544
        Me.Sensor12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor13
        '
        Me.Sensor13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor13.Location = New System.Drawing.Point(587, 394)
        Me.Sensor13.Name = "Sensor13"
        Me.Sensor13.Size = New System.Drawing.Size(71, 22)
        Me.Sensor13.TabIndex = 545
        Me.Sensor13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor14
        '
        Me.Sensor14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor14.Location = New System.Drawing.Point(587, 423)
        Me.Sensor14.Name = "Sensor14"
        Me.Sensor14.Size = New System.Drawing.Size(71, 22)
        Me.Sensor14.TabIndex = 546
        Me.Sensor14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor15
        '
        Me.Sensor15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor15.Location = New System.Drawing.Point(587, 452)
        Me.Sensor15.Name = "Sensor15"
        Me.Sensor15.Size = New System.Drawing.Size(71, 22)
        Me.Sensor15.TabIndex = 547
        Me.Sensor15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor16
        '
        Me.Sensor16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor16.Location = New System.Drawing.Point(587, 481)
        Me.Sensor16.Name = "Sensor16"
        Me.Sensor16.Size = New System.Drawing.Size(71, 22)
        Me.Sensor16.TabIndex = 548
        Me.Sensor16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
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
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.SetupEval1)
        Me.GroupBox1.Controls.Add(Me.DS1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(671, 518)
        Me.GroupBox1.TabIndex = 483
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Collect Data and Make Decisions Automatically:"
        '
        'DS16
        '
        Me.DS16.DropDownWidth = 450
        Me.DS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS16.FormattingEnabled = True
        Me.DS16.Location = New System.Drawing.Point(44, 481)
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
        Me.DS15.Location = New System.Drawing.Point(44, 453)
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
        Me.DS14.Location = New System.Drawing.Point(44, 424)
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
        Me.DS13.Location = New System.Drawing.Point(44, 395)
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
        Me.DS12.Location = New System.Drawing.Point(44, 366)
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
        Me.DS11.Location = New System.Drawing.Point(44, 337)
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
        Me.DS10.Location = New System.Drawing.Point(44, 308)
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
        Me.DS9.Location = New System.Drawing.Point(44, 279)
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
        Me.DS8.Location = New System.Drawing.Point(44, 250)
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
        Me.DS7.Location = New System.Drawing.Point(44, 221)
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
        Me.DS6.Location = New System.Drawing.Point(44, 191)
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
        Me.DS5.Location = New System.Drawing.Point(44, 162)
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
        Me.DS4.Location = New System.Drawing.Point(44, 134)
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
        Me.DS3.Location = New System.Drawing.Point(44, 105)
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
        Me.DS2.Location = New System.Drawing.Point(44, 76)
        Me.DS2.Name = "DS2"
        Me.DS2.Size = New System.Drawing.Size(341, 23)
        Me.DS2.TabIndex = 549
        Me.DS2.Tag = "1"
        Me.DS2.Text = "No Data Source Defined"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(9, 550)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(253, 23)
        Me.Button9.TabIndex = 484
        Me.Button9.Text = "Include AD1216 8-Bit Data Sources UXP Port 1"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(9, 579)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(253, 23)
        Me.Button10.TabIndex = 485
        Me.Button10.Text = "Include AD1216 12-Bit Data Sources UXP Port 1"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(268, 579)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(253, 23)
        Me.Button15.TabIndex = 491
        Me.Button15.Text = "Include AD1216 12-Bit Data Sources UXP Port 2"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(268, 550)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(253, 23)
        Me.Button16.TabIndex = 490
        Me.Button16.Text = "Include AD1216 8-Bit Data Sources UXP Port 2"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(10, 529)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel2.TabIndex = 492
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Fusion Reactor Quick Start Guide"
        '
        'frmDataCollector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(686, 547)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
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
        Me.Controls.Add(Me.btnReadOneInput)
        Me.Controls.Add(Me.Res)
        Me.Controls.Add(Me.ADT8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AD8)
        Me.Controls.Add(Me.ADT7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AD7)
        Me.Controls.Add(Me.ADT6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AD6)
        Me.Controls.Add(Me.ADT5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.AD5)
        Me.Controls.Add(Me.ADT4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AD4)
        Me.Controls.Add(Me.ADT3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AD3)
        Me.Controls.Add(Me.ADT2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AD2)
        Me.Controls.Add(Me.ADT1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AD1)
        Me.Name = "frmDataCollector"
        Me.Text = "Fusion Reactor: Data Collector"
        Me.Res.ResumeLayout(False)
        Me.Res.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
