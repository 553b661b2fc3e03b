Partial Class frmAD1216
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.ADT4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AD4 = New System.Windows.Forms.ProgressBar()
        Me.ADT3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AD3 = New System.Windows.Forms.ProgressBar()
        Me.ADT2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AD2 = New System.Windows.Forms.ProgressBar()
        Me.ADT1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AD1 = New System.Windows.Forms.ProgressBar()
        Me.ADT16 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AD16 = New System.Windows.Forms.ProgressBar()
        Me.ADT15 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AD15 = New System.Windows.Forms.ProgressBar()
        Me.ADT14 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.AD14 = New System.Windows.Forms.ProgressBar()
        Me.ADT13 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AD13 = New System.Windows.Forms.ProgressBar()
        Me.ADT12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.AD12 = New System.Windows.Forms.ProgressBar()
        Me.ADT11 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.AD11 = New System.Windows.Forms.ProgressBar()
        Me.ADT10 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.AD10 = New System.Windows.Forms.ProgressBar()
        Me.ADT9 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.AD9 = New System.Windows.Forms.ProgressBar()
        Me.ADT32 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.AD32 = New System.Windows.Forms.ProgressBar()
        Me.ADT31 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.AD31 = New System.Windows.Forms.ProgressBar()
        Me.ADT30 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.AD30 = New System.Windows.Forms.ProgressBar()
        Me.ADT29 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.AD29 = New System.Windows.Forms.ProgressBar()
        Me.ADT28 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.AD28 = New System.Windows.Forms.ProgressBar()
        Me.ADT27 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.AD27 = New System.Windows.Forms.ProgressBar()
        Me.ADT26 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.AD26 = New System.Windows.Forms.ProgressBar()
        Me.ADT25 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.AD25 = New System.Windows.Forms.ProgressBar()
        Me.ADT24 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.AD24 = New System.Windows.Forms.ProgressBar()
        Me.ADT23 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.AD23 = New System.Windows.Forms.ProgressBar()
        Me.ADT22 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.AD22 = New System.Windows.Forms.ProgressBar()
        Me.ADT21 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.AD21 = New System.Windows.Forms.ProgressBar()
        Me.ADT20 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.AD20 = New System.Windows.Forms.ProgressBar()
        Me.ADT19 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.AD19 = New System.Windows.Forms.ProgressBar()
        Me.ADT18 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.AD18 = New System.Windows.Forms.ProgressBar()
        Me.ADT17 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.AD17 = New System.Windows.Forms.ProgressBar()
        Me.ADT48 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.AD48 = New System.Windows.Forms.ProgressBar()
        Me.ADT47 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.AD47 = New System.Windows.Forms.ProgressBar()
        Me.ADT46 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.AD46 = New System.Windows.Forms.ProgressBar()
        Me.ADT45 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.AD45 = New System.Windows.Forms.ProgressBar()
        Me.ADT44 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.AD44 = New System.Windows.Forms.ProgressBar()
        Me.ADT43 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.AD43 = New System.Windows.Forms.ProgressBar()
        Me.ADT42 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.AD42 = New System.Windows.Forms.ProgressBar()
        Me.ADT41 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.AD41 = New System.Windows.Forms.ProgressBar()
        Me.ADT40 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.AD40 = New System.Windows.Forms.ProgressBar()
        Me.ADT39 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.AD39 = New System.Windows.Forms.ProgressBar()
        Me.ADT38 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.AD38 = New System.Windows.Forms.ProgressBar()
        Me.ADT37 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.AD37 = New System.Windows.Forms.ProgressBar()
        Me.ADT36 = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.AD36 = New System.Windows.Forms.ProgressBar()
        Me.ADT35 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.AD35 = New System.Windows.Forms.ProgressBar()
        Me.ADT34 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.AD34 = New System.Windows.Forms.ProgressBar()
        Me.ADT33 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.AD33 = New System.Windows.Forms.ProgressBar()
        Me.MD0 = New System.Windows.Forms.CheckBox()
        Me.MD1 = New System.Windows.Forms.CheckBox()
        Me.MD2 = New System.Windows.Forms.CheckBox()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.BIT8A = New System.Windows.Forms.Button()
        Me.BIT12A = New System.Windows.Forms.Button()
        Me.BIT8B = New System.Windows.Forms.Button()
        Me.BIT12B = New System.Windows.Forms.Button()
        Me.BIT12C = New System.Windows.Forms.Button()
        Me.BIT8C = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'ADT8
        '
        Me.ADT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT8.Location = New System.Drawing.Point(287, 256)
        Me.ADT8.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT8.Name = "ADT8"
        Me.ADT8.Size = New System.Drawing.Size(109, 23)
        Me.ADT8.TabIndex = 316
        Me.ADT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 260)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 17)
        Me.Label5.TabIndex = 315
        Me.Label5.Text = "8"
        '
        'AD8
        '
        Me.AD8.Location = New System.Drawing.Point(37, 256)
        Me.AD8.Margin = New System.Windows.Forms.Padding(4)
        Me.AD8.Maximum = 255
        Me.AD8.Name = "AD8"
        Me.AD8.Size = New System.Drawing.Size(241, 25)
        Me.AD8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD8.TabIndex = 314
        '
        'ADT7
        '
        Me.ADT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT7.Location = New System.Drawing.Point(287, 224)
        Me.ADT7.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT7.Name = "ADT7"
        Me.ADT7.Size = New System.Drawing.Size(109, 23)
        Me.ADT7.TabIndex = 313
        Me.ADT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 228)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 17)
        Me.Label6.TabIndex = 312
        Me.Label6.Text = "7"
        '
        'AD7
        '
        Me.AD7.Location = New System.Drawing.Point(37, 224)
        Me.AD7.Margin = New System.Windows.Forms.Padding(4)
        Me.AD7.Maximum = 255
        Me.AD7.Name = "AD7"
        Me.AD7.Size = New System.Drawing.Size(241, 25)
        Me.AD7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD7.TabIndex = 311
        '
        'ADT6
        '
        Me.ADT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT6.Location = New System.Drawing.Point(287, 192)
        Me.ADT6.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT6.Name = "ADT6"
        Me.ADT6.Size = New System.Drawing.Size(109, 23)
        Me.ADT6.TabIndex = 310
        Me.ADT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 196)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 17)
        Me.Label7.TabIndex = 309
        Me.Label7.Text = "6"
        '
        'AD6
        '
        Me.AD6.Location = New System.Drawing.Point(37, 192)
        Me.AD6.Margin = New System.Windows.Forms.Padding(4)
        Me.AD6.Maximum = 255
        Me.AD6.Name = "AD6"
        Me.AD6.Size = New System.Drawing.Size(241, 25)
        Me.AD6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD6.TabIndex = 308
        '
        'ADT5
        '
        Me.ADT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT5.Location = New System.Drawing.Point(287, 160)
        Me.ADT5.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT5.Name = "ADT5"
        Me.ADT5.Size = New System.Drawing.Size(109, 23)
        Me.ADT5.TabIndex = 307
        Me.ADT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 164)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 17)
        Me.Label8.TabIndex = 306
        Me.Label8.Text = "5"
        '
        'AD5
        '
        Me.AD5.Location = New System.Drawing.Point(37, 160)
        Me.AD5.Margin = New System.Windows.Forms.Padding(4)
        Me.AD5.Maximum = 255
        Me.AD5.Name = "AD5"
        Me.AD5.Size = New System.Drawing.Size(241, 25)
        Me.AD5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD5.TabIndex = 305
        '
        'ADT4
        '
        Me.ADT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT4.Location = New System.Drawing.Point(287, 128)
        Me.ADT4.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT4.Name = "ADT4"
        Me.ADT4.Size = New System.Drawing.Size(109, 23)
        Me.ADT4.TabIndex = 304
        Me.ADT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 132)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(16, 17)
        Me.Label4.TabIndex = 303
        Me.Label4.Text = "4"
        '
        'AD4
        '
        Me.AD4.Location = New System.Drawing.Point(37, 128)
        Me.AD4.Margin = New System.Windows.Forms.Padding(4)
        Me.AD4.Maximum = 255
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(241, 25)
        Me.AD4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD4.TabIndex = 302
        '
        'ADT3
        '
        Me.ADT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT3.Location = New System.Drawing.Point(287, 96)
        Me.ADT3.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT3.Name = "ADT3"
        Me.ADT3.Size = New System.Drawing.Size(109, 23)
        Me.ADT3.TabIndex = 301
        Me.ADT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 100)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(16, 17)
        Me.Label3.TabIndex = 300
        Me.Label3.Text = "3"
        '
        'AD3
        '
        Me.AD3.Location = New System.Drawing.Point(37, 96)
        Me.AD3.Margin = New System.Windows.Forms.Padding(4)
        Me.AD3.Maximum = 255
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(241, 25)
        Me.AD3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD3.TabIndex = 299
        '
        'ADT2
        '
        Me.ADT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT2.Location = New System.Drawing.Point(287, 64)
        Me.ADT2.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT2.Name = "ADT2"
        Me.ADT2.Size = New System.Drawing.Size(109, 23)
        Me.ADT2.TabIndex = 298
        Me.ADT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 68)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 17)
        Me.Label2.TabIndex = 297
        Me.Label2.Text = "2"
        '
        'AD2
        '
        Me.AD2.Location = New System.Drawing.Point(37, 64)
        Me.AD2.Margin = New System.Windows.Forms.Padding(4)
        Me.AD2.Maximum = 255
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(241, 25)
        Me.AD2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD2.TabIndex = 296
        '
        'ADT1
        '
        Me.ADT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT1.Location = New System.Drawing.Point(287, 32)
        Me.ADT1.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT1.Name = "ADT1"
        Me.ADT1.Size = New System.Drawing.Size(109, 23)
        Me.ADT1.TabIndex = 295
        Me.ADT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 17)
        Me.Label1.TabIndex = 294
        Me.Label1.Text = "1"
        '
        'AD1
        '
        Me.AD1.Location = New System.Drawing.Point(37, 32)
        Me.AD1.Margin = New System.Windows.Forms.Padding(4)
        Me.AD1.Maximum = 255
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(241, 25)
        Me.AD1.Step = 1
        Me.AD1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD1.TabIndex = 293
        '
        'ADT16
        '
        Me.ADT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT16.Location = New System.Drawing.Point(287, 512)
        Me.ADT16.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT16.Name = "ADT16"
        Me.ADT16.Size = New System.Drawing.Size(109, 23)
        Me.ADT16.TabIndex = 340
        Me.ADT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 516)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 17)
        Me.Label9.TabIndex = 339
        Me.Label9.Text = "16"
        '
        'AD16
        '
        Me.AD16.Location = New System.Drawing.Point(37, 512)
        Me.AD16.Margin = New System.Windows.Forms.Padding(4)
        Me.AD16.Maximum = 255
        Me.AD16.Name = "AD16"
        Me.AD16.Size = New System.Drawing.Size(241, 25)
        Me.AD16.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD16.TabIndex = 338
        '
        'ADT15
        '
        Me.ADT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT15.Location = New System.Drawing.Point(287, 480)
        Me.ADT15.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT15.Name = "ADT15"
        Me.ADT15.Size = New System.Drawing.Size(109, 23)
        Me.ADT15.TabIndex = 337
        Me.ADT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 484)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 17)
        Me.Label10.TabIndex = 336
        Me.Label10.Text = "15"
        '
        'AD15
        '
        Me.AD15.Location = New System.Drawing.Point(37, 480)
        Me.AD15.Margin = New System.Windows.Forms.Padding(4)
        Me.AD15.Maximum = 255
        Me.AD15.Name = "AD15"
        Me.AD15.Size = New System.Drawing.Size(241, 25)
        Me.AD15.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD15.TabIndex = 335
        '
        'ADT14
        '
        Me.ADT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT14.Location = New System.Drawing.Point(287, 448)
        Me.ADT14.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT14.Name = "ADT14"
        Me.ADT14.Size = New System.Drawing.Size(109, 23)
        Me.ADT14.TabIndex = 334
        Me.ADT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 452)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 17)
        Me.Label11.TabIndex = 333
        Me.Label11.Text = "14"
        '
        'AD14
        '
        Me.AD14.Location = New System.Drawing.Point(37, 448)
        Me.AD14.Margin = New System.Windows.Forms.Padding(4)
        Me.AD14.Maximum = 255
        Me.AD14.Name = "AD14"
        Me.AD14.Size = New System.Drawing.Size(241, 25)
        Me.AD14.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD14.TabIndex = 332
        '
        'ADT13
        '
        Me.ADT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT13.Location = New System.Drawing.Point(287, 416)
        Me.ADT13.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT13.Name = "ADT13"
        Me.ADT13.Size = New System.Drawing.Size(109, 23)
        Me.ADT13.TabIndex = 331
        Me.ADT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 420)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 17)
        Me.Label12.TabIndex = 330
        Me.Label12.Text = "13"
        '
        'AD13
        '
        Me.AD13.Location = New System.Drawing.Point(37, 416)
        Me.AD13.Margin = New System.Windows.Forms.Padding(4)
        Me.AD13.Maximum = 255
        Me.AD13.Name = "AD13"
        Me.AD13.Size = New System.Drawing.Size(241, 25)
        Me.AD13.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD13.TabIndex = 329
        '
        'ADT12
        '
        Me.ADT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT12.Location = New System.Drawing.Point(287, 384)
        Me.ADT12.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT12.Name = "ADT12"
        Me.ADT12.Size = New System.Drawing.Size(109, 23)
        Me.ADT12.TabIndex = 328
        Me.ADT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 388)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 17)
        Me.Label13.TabIndex = 327
        Me.Label13.Text = "12"
        '
        'AD12
        '
        Me.AD12.Location = New System.Drawing.Point(37, 384)
        Me.AD12.Margin = New System.Windows.Forms.Padding(4)
        Me.AD12.Maximum = 255
        Me.AD12.Name = "AD12"
        Me.AD12.Size = New System.Drawing.Size(241, 25)
        Me.AD12.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD12.TabIndex = 326
        '
        'ADT11
        '
        Me.ADT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT11.Location = New System.Drawing.Point(287, 352)
        Me.ADT11.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT11.Name = "ADT11"
        Me.ADT11.Size = New System.Drawing.Size(109, 23)
        Me.ADT11.TabIndex = 325
        Me.ADT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 356)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 17)
        Me.Label14.TabIndex = 324
        Me.Label14.Text = "11"
        '
        'AD11
        '
        Me.AD11.Location = New System.Drawing.Point(37, 352)
        Me.AD11.Margin = New System.Windows.Forms.Padding(4)
        Me.AD11.Maximum = 255
        Me.AD11.Name = "AD11"
        Me.AD11.Size = New System.Drawing.Size(241, 25)
        Me.AD11.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD11.TabIndex = 323
        '
        'ADT10
        '
        Me.ADT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT10.Location = New System.Drawing.Point(287, 320)
        Me.ADT10.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT10.Name = "ADT10"
        Me.ADT10.Size = New System.Drawing.Size(109, 23)
        Me.ADT10.TabIndex = 322
        Me.ADT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 324)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 17)
        Me.Label15.TabIndex = 321
        Me.Label15.Text = "10"
        '
        'AD10
        '
        Me.AD10.Location = New System.Drawing.Point(37, 320)
        Me.AD10.Margin = New System.Windows.Forms.Padding(4)
        Me.AD10.Maximum = 255
        Me.AD10.Name = "AD10"
        Me.AD10.Size = New System.Drawing.Size(241, 25)
        Me.AD10.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD10.TabIndex = 320
        '
        'ADT9
        '
        Me.ADT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT9.Location = New System.Drawing.Point(287, 288)
        Me.ADT9.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT9.Name = "ADT9"
        Me.ADT9.Size = New System.Drawing.Size(109, 23)
        Me.ADT9.TabIndex = 319
        Me.ADT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 292)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 17)
        Me.Label16.TabIndex = 318
        Me.Label16.Text = "9"
        '
        'AD9
        '
        Me.AD9.Location = New System.Drawing.Point(37, 288)
        Me.AD9.Margin = New System.Windows.Forms.Padding(4)
        Me.AD9.Maximum = 255
        Me.AD9.Name = "AD9"
        Me.AD9.Size = New System.Drawing.Size(241, 25)
        Me.AD9.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD9.TabIndex = 317
        '
        'ADT32
        '
        Me.ADT32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT32.Location = New System.Drawing.Point(707, 512)
        Me.ADT32.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT32.Name = "ADT32"
        Me.ADT32.Size = New System.Drawing.Size(109, 23)
        Me.ADT32.TabIndex = 388
        Me.ADT32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(432, 516)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 17)
        Me.Label17.TabIndex = 387
        Me.Label17.Text = "16"
        '
        'AD32
        '
        Me.AD32.Location = New System.Drawing.Point(457, 512)
        Me.AD32.Margin = New System.Windows.Forms.Padding(4)
        Me.AD32.Maximum = 255
        Me.AD32.Name = "AD32"
        Me.AD32.Size = New System.Drawing.Size(241, 25)
        Me.AD32.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD32.TabIndex = 386
        '
        'ADT31
        '
        Me.ADT31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT31.Location = New System.Drawing.Point(707, 480)
        Me.ADT31.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT31.Name = "ADT31"
        Me.ADT31.Size = New System.Drawing.Size(109, 23)
        Me.ADT31.TabIndex = 385
        Me.ADT31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(432, 484)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 17)
        Me.Label18.TabIndex = 384
        Me.Label18.Text = "15"
        '
        'AD31
        '
        Me.AD31.Location = New System.Drawing.Point(457, 480)
        Me.AD31.Margin = New System.Windows.Forms.Padding(4)
        Me.AD31.Maximum = 255
        Me.AD31.Name = "AD31"
        Me.AD31.Size = New System.Drawing.Size(241, 25)
        Me.AD31.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD31.TabIndex = 383
        '
        'ADT30
        '
        Me.ADT30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT30.Location = New System.Drawing.Point(707, 448)
        Me.ADT30.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT30.Name = "ADT30"
        Me.ADT30.Size = New System.Drawing.Size(109, 23)
        Me.ADT30.TabIndex = 382
        Me.ADT30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(432, 452)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 17)
        Me.Label19.TabIndex = 381
        Me.Label19.Text = "14"
        '
        'AD30
        '
        Me.AD30.Location = New System.Drawing.Point(457, 448)
        Me.AD30.Margin = New System.Windows.Forms.Padding(4)
        Me.AD30.Maximum = 255
        Me.AD30.Name = "AD30"
        Me.AD30.Size = New System.Drawing.Size(241, 25)
        Me.AD30.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD30.TabIndex = 380
        '
        'ADT29
        '
        Me.ADT29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT29.Location = New System.Drawing.Point(707, 416)
        Me.ADT29.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT29.Name = "ADT29"
        Me.ADT29.Size = New System.Drawing.Size(109, 23)
        Me.ADT29.TabIndex = 379
        Me.ADT29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(432, 420)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 17)
        Me.Label20.TabIndex = 378
        Me.Label20.Text = "13"
        '
        'AD29
        '
        Me.AD29.Location = New System.Drawing.Point(457, 416)
        Me.AD29.Margin = New System.Windows.Forms.Padding(4)
        Me.AD29.Maximum = 255
        Me.AD29.Name = "AD29"
        Me.AD29.Size = New System.Drawing.Size(241, 25)
        Me.AD29.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD29.TabIndex = 377
        '
        'ADT28
        '
        Me.ADT28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT28.Location = New System.Drawing.Point(707, 384)
        Me.ADT28.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT28.Name = "ADT28"
        Me.ADT28.Size = New System.Drawing.Size(109, 23)
        Me.ADT28.TabIndex = 376
        Me.ADT28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(432, 388)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 17)
        Me.Label21.TabIndex = 375
        Me.Label21.Text = "12"
        '
        'AD28
        '
        Me.AD28.Location = New System.Drawing.Point(457, 384)
        Me.AD28.Margin = New System.Windows.Forms.Padding(4)
        Me.AD28.Maximum = 255
        Me.AD28.Name = "AD28"
        Me.AD28.Size = New System.Drawing.Size(241, 25)
        Me.AD28.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD28.TabIndex = 374
        '
        'ADT27
        '
        Me.ADT27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT27.Location = New System.Drawing.Point(707, 352)
        Me.ADT27.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT27.Name = "ADT27"
        Me.ADT27.Size = New System.Drawing.Size(109, 23)
        Me.ADT27.TabIndex = 373
        Me.ADT27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(432, 356)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 17)
        Me.Label22.TabIndex = 372
        Me.Label22.Text = "11"
        '
        'AD27
        '
        Me.AD27.Location = New System.Drawing.Point(457, 352)
        Me.AD27.Margin = New System.Windows.Forms.Padding(4)
        Me.AD27.Maximum = 255
        Me.AD27.Name = "AD27"
        Me.AD27.Size = New System.Drawing.Size(241, 25)
        Me.AD27.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD27.TabIndex = 371
        '
        'ADT26
        '
        Me.ADT26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT26.Location = New System.Drawing.Point(707, 320)
        Me.ADT26.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT26.Name = "ADT26"
        Me.ADT26.Size = New System.Drawing.Size(109, 23)
        Me.ADT26.TabIndex = 370
        Me.ADT26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(432, 324)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 17)
        Me.Label23.TabIndex = 369
        Me.Label23.Text = "10"
        '
        'AD26
        '
        Me.AD26.Location = New System.Drawing.Point(457, 320)
        Me.AD26.Margin = New System.Windows.Forms.Padding(4)
        Me.AD26.Maximum = 255
        Me.AD26.Name = "AD26"
        Me.AD26.Size = New System.Drawing.Size(241, 25)
        Me.AD26.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD26.TabIndex = 368
        '
        'ADT25
        '
        Me.ADT25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT25.Location = New System.Drawing.Point(707, 288)
        Me.ADT25.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT25.Name = "ADT25"
        Me.ADT25.Size = New System.Drawing.Size(109, 23)
        Me.ADT25.TabIndex = 367
        Me.ADT25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(432, 292)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 17)
        Me.Label24.TabIndex = 366
        Me.Label24.Text = "9"
        '
        'AD25
        '
        Me.AD25.Location = New System.Drawing.Point(457, 288)
        Me.AD25.Margin = New System.Windows.Forms.Padding(4)
        Me.AD25.Maximum = 255
        Me.AD25.Name = "AD25"
        Me.AD25.Size = New System.Drawing.Size(241, 25)
        Me.AD25.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD25.TabIndex = 365
        '
        'ADT24
        '
        Me.ADT24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT24.Location = New System.Drawing.Point(707, 256)
        Me.ADT24.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT24.Name = "ADT24"
        Me.ADT24.Size = New System.Drawing.Size(109, 23)
        Me.ADT24.TabIndex = 364
        Me.ADT24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(432, 260)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 17)
        Me.Label25.TabIndex = 363
        Me.Label25.Text = "8"
        '
        'AD24
        '
        Me.AD24.Location = New System.Drawing.Point(457, 256)
        Me.AD24.Margin = New System.Windows.Forms.Padding(4)
        Me.AD24.Maximum = 255
        Me.AD24.Name = "AD24"
        Me.AD24.Size = New System.Drawing.Size(241, 25)
        Me.AD24.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD24.TabIndex = 362
        '
        'ADT23
        '
        Me.ADT23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT23.Location = New System.Drawing.Point(707, 224)
        Me.ADT23.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT23.Name = "ADT23"
        Me.ADT23.Size = New System.Drawing.Size(109, 23)
        Me.ADT23.TabIndex = 361
        Me.ADT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(432, 228)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 17)
        Me.Label26.TabIndex = 360
        Me.Label26.Text = "7"
        '
        'AD23
        '
        Me.AD23.Location = New System.Drawing.Point(457, 224)
        Me.AD23.Margin = New System.Windows.Forms.Padding(4)
        Me.AD23.Maximum = 255
        Me.AD23.Name = "AD23"
        Me.AD23.Size = New System.Drawing.Size(241, 25)
        Me.AD23.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD23.TabIndex = 359
        '
        'ADT22
        '
        Me.ADT22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT22.Location = New System.Drawing.Point(707, 192)
        Me.ADT22.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT22.Name = "ADT22"
        Me.ADT22.Size = New System.Drawing.Size(109, 23)
        Me.ADT22.TabIndex = 358
        Me.ADT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(432, 196)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(16, 17)
        Me.Label27.TabIndex = 357
        Me.Label27.Text = "6"
        '
        'AD22
        '
        Me.AD22.Location = New System.Drawing.Point(457, 192)
        Me.AD22.Margin = New System.Windows.Forms.Padding(4)
        Me.AD22.Maximum = 255
        Me.AD22.Name = "AD22"
        Me.AD22.Size = New System.Drawing.Size(241, 25)
        Me.AD22.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD22.TabIndex = 356
        '
        'ADT21
        '
        Me.ADT21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT21.Location = New System.Drawing.Point(707, 160)
        Me.ADT21.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT21.Name = "ADT21"
        Me.ADT21.Size = New System.Drawing.Size(109, 23)
        Me.ADT21.TabIndex = 355
        Me.ADT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(432, 164)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 17)
        Me.Label28.TabIndex = 354
        Me.Label28.Text = "5"
        '
        'AD21
        '
        Me.AD21.Location = New System.Drawing.Point(457, 160)
        Me.AD21.Margin = New System.Windows.Forms.Padding(4)
        Me.AD21.Maximum = 255
        Me.AD21.Name = "AD21"
        Me.AD21.Size = New System.Drawing.Size(241, 25)
        Me.AD21.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD21.TabIndex = 353
        '
        'ADT20
        '
        Me.ADT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT20.Location = New System.Drawing.Point(707, 128)
        Me.ADT20.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT20.Name = "ADT20"
        Me.ADT20.Size = New System.Drawing.Size(109, 23)
        Me.ADT20.TabIndex = 352
        Me.ADT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(432, 132)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 17)
        Me.Label29.TabIndex = 351
        Me.Label29.Text = "4"
        '
        'AD20
        '
        Me.AD20.Location = New System.Drawing.Point(457, 128)
        Me.AD20.Margin = New System.Windows.Forms.Padding(4)
        Me.AD20.Maximum = 255
        Me.AD20.Name = "AD20"
        Me.AD20.Size = New System.Drawing.Size(241, 25)
        Me.AD20.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD20.TabIndex = 350
        '
        'ADT19
        '
        Me.ADT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT19.Location = New System.Drawing.Point(707, 96)
        Me.ADT19.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT19.Name = "ADT19"
        Me.ADT19.Size = New System.Drawing.Size(109, 23)
        Me.ADT19.TabIndex = 349
        Me.ADT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(432, 100)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 17)
        Me.Label30.TabIndex = 348
        Me.Label30.Text = "3"
        '
        'AD19
        '
        Me.AD19.Location = New System.Drawing.Point(457, 96)
        Me.AD19.Margin = New System.Windows.Forms.Padding(4)
        Me.AD19.Maximum = 255
        Me.AD19.Name = "AD19"
        Me.AD19.Size = New System.Drawing.Size(241, 25)
        Me.AD19.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD19.TabIndex = 347
        '
        'ADT18
        '
        Me.ADT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT18.Location = New System.Drawing.Point(707, 64)
        Me.ADT18.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT18.Name = "ADT18"
        Me.ADT18.Size = New System.Drawing.Size(109, 23)
        Me.ADT18.TabIndex = 346
        Me.ADT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(432, 68)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 17)
        Me.Label31.TabIndex = 345
        Me.Label31.Text = "2"
        '
        'AD18
        '
        Me.AD18.Location = New System.Drawing.Point(457, 64)
        Me.AD18.Margin = New System.Windows.Forms.Padding(4)
        Me.AD18.Maximum = 255
        Me.AD18.Name = "AD18"
        Me.AD18.Size = New System.Drawing.Size(241, 25)
        Me.AD18.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD18.TabIndex = 344
        '
        'ADT17
        '
        Me.ADT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT17.Location = New System.Drawing.Point(707, 32)
        Me.ADT17.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT17.Name = "ADT17"
        Me.ADT17.Size = New System.Drawing.Size(109, 23)
        Me.ADT17.TabIndex = 343
        Me.ADT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(432, 36)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 17)
        Me.Label32.TabIndex = 342
        Me.Label32.Text = "1"
        '
        'AD17
        '
        Me.AD17.Location = New System.Drawing.Point(457, 32)
        Me.AD17.Margin = New System.Windows.Forms.Padding(4)
        Me.AD17.Maximum = 255
        Me.AD17.Name = "AD17"
        Me.AD17.Size = New System.Drawing.Size(241, 25)
        Me.AD17.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD17.TabIndex = 341
        '
        'ADT48
        '
        Me.ADT48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT48.Location = New System.Drawing.Point(1123, 512)
        Me.ADT48.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT48.Name = "ADT48"
        Me.ADT48.Size = New System.Drawing.Size(109, 23)
        Me.ADT48.TabIndex = 436
        Me.ADT48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(848, 516)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 17)
        Me.Label33.TabIndex = 435
        Me.Label33.Text = "16"
        '
        'AD48
        '
        Me.AD48.Location = New System.Drawing.Point(873, 512)
        Me.AD48.Margin = New System.Windows.Forms.Padding(4)
        Me.AD48.Maximum = 255
        Me.AD48.Name = "AD48"
        Me.AD48.Size = New System.Drawing.Size(241, 25)
        Me.AD48.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD48.TabIndex = 434
        '
        'ADT47
        '
        Me.ADT47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT47.Location = New System.Drawing.Point(1123, 480)
        Me.ADT47.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT47.Name = "ADT47"
        Me.ADT47.Size = New System.Drawing.Size(109, 23)
        Me.ADT47.TabIndex = 433
        Me.ADT47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(848, 484)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 17)
        Me.Label34.TabIndex = 432
        Me.Label34.Text = "15"
        '
        'AD47
        '
        Me.AD47.Location = New System.Drawing.Point(873, 480)
        Me.AD47.Margin = New System.Windows.Forms.Padding(4)
        Me.AD47.Maximum = 255
        Me.AD47.Name = "AD47"
        Me.AD47.Size = New System.Drawing.Size(241, 25)
        Me.AD47.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD47.TabIndex = 431
        '
        'ADT46
        '
        Me.ADT46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT46.Location = New System.Drawing.Point(1123, 448)
        Me.ADT46.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT46.Name = "ADT46"
        Me.ADT46.Size = New System.Drawing.Size(109, 23)
        Me.ADT46.TabIndex = 430
        Me.ADT46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(848, 452)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 17)
        Me.Label35.TabIndex = 429
        Me.Label35.Text = "14"
        '
        'AD46
        '
        Me.AD46.Location = New System.Drawing.Point(873, 448)
        Me.AD46.Margin = New System.Windows.Forms.Padding(4)
        Me.AD46.Maximum = 255
        Me.AD46.Name = "AD46"
        Me.AD46.Size = New System.Drawing.Size(241, 25)
        Me.AD46.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD46.TabIndex = 428
        '
        'ADT45
        '
        Me.ADT45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT45.Location = New System.Drawing.Point(1123, 416)
        Me.ADT45.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT45.Name = "ADT45"
        Me.ADT45.Size = New System.Drawing.Size(109, 23)
        Me.ADT45.TabIndex = 427
        Me.ADT45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(848, 420)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 17)
        Me.Label36.TabIndex = 426
        Me.Label36.Text = "13"
        '
        'AD45
        '
        Me.AD45.Location = New System.Drawing.Point(873, 416)
        Me.AD45.Margin = New System.Windows.Forms.Padding(4)
        Me.AD45.Maximum = 255
        Me.AD45.Name = "AD45"
        Me.AD45.Size = New System.Drawing.Size(241, 25)
        Me.AD45.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD45.TabIndex = 425
        '
        'ADT44
        '
        Me.ADT44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT44.Location = New System.Drawing.Point(1123, 384)
        Me.ADT44.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT44.Name = "ADT44"
        Me.ADT44.Size = New System.Drawing.Size(109, 23)
        Me.ADT44.TabIndex = 424
        Me.ADT44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(848, 388)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 17)
        Me.Label37.TabIndex = 423
        Me.Label37.Text = "12"
        '
        'AD44
        '
        Me.AD44.Location = New System.Drawing.Point(873, 384)
        Me.AD44.Margin = New System.Windows.Forms.Padding(4)
        Me.AD44.Maximum = 255
        Me.AD44.Name = "AD44"
        Me.AD44.Size = New System.Drawing.Size(241, 25)
        Me.AD44.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD44.TabIndex = 422
        '
        'ADT43
        '
        Me.ADT43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT43.Location = New System.Drawing.Point(1123, 352)
        Me.ADT43.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT43.Name = "ADT43"
        Me.ADT43.Size = New System.Drawing.Size(109, 23)
        Me.ADT43.TabIndex = 421
        Me.ADT43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(848, 356)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 17)
        Me.Label38.TabIndex = 420
        Me.Label38.Text = "11"
        '
        'AD43
        '
        Me.AD43.Location = New System.Drawing.Point(873, 352)
        Me.AD43.Margin = New System.Windows.Forms.Padding(4)
        Me.AD43.Maximum = 255
        Me.AD43.Name = "AD43"
        Me.AD43.Size = New System.Drawing.Size(241, 25)
        Me.AD43.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD43.TabIndex = 419
        '
        'ADT42
        '
        Me.ADT42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT42.Location = New System.Drawing.Point(1123, 320)
        Me.ADT42.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT42.Name = "ADT42"
        Me.ADT42.Size = New System.Drawing.Size(109, 23)
        Me.ADT42.TabIndex = 418
        Me.ADT42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(848, 324)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 17)
        Me.Label39.TabIndex = 417
        Me.Label39.Text = "10"
        '
        'AD42
        '
        Me.AD42.Location = New System.Drawing.Point(873, 320)
        Me.AD42.Margin = New System.Windows.Forms.Padding(4)
        Me.AD42.Maximum = 255
        Me.AD42.Name = "AD42"
        Me.AD42.Size = New System.Drawing.Size(241, 25)
        Me.AD42.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD42.TabIndex = 416
        '
        'ADT41
        '
        Me.ADT41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT41.Location = New System.Drawing.Point(1123, 288)
        Me.ADT41.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT41.Name = "ADT41"
        Me.ADT41.Size = New System.Drawing.Size(109, 23)
        Me.ADT41.TabIndex = 415
        Me.ADT41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(848, 292)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 17)
        Me.Label40.TabIndex = 414
        Me.Label40.Text = "9"
        '
        'AD41
        '
        Me.AD41.Location = New System.Drawing.Point(873, 288)
        Me.AD41.Margin = New System.Windows.Forms.Padding(4)
        Me.AD41.Maximum = 255
        Me.AD41.Name = "AD41"
        Me.AD41.Size = New System.Drawing.Size(241, 25)
        Me.AD41.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD41.TabIndex = 413
        '
        'ADT40
        '
        Me.ADT40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT40.Location = New System.Drawing.Point(1123, 256)
        Me.ADT40.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT40.Name = "ADT40"
        Me.ADT40.Size = New System.Drawing.Size(109, 23)
        Me.ADT40.TabIndex = 412
        Me.ADT40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(848, 260)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 17)
        Me.Label41.TabIndex = 411
        Me.Label41.Text = "8"
        '
        'AD40
        '
        Me.AD40.Location = New System.Drawing.Point(873, 256)
        Me.AD40.Margin = New System.Windows.Forms.Padding(4)
        Me.AD40.Maximum = 255
        Me.AD40.Name = "AD40"
        Me.AD40.Size = New System.Drawing.Size(241, 25)
        Me.AD40.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD40.TabIndex = 410
        '
        'ADT39
        '
        Me.ADT39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT39.Location = New System.Drawing.Point(1123, 224)
        Me.ADT39.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT39.Name = "ADT39"
        Me.ADT39.Size = New System.Drawing.Size(109, 23)
        Me.ADT39.TabIndex = 409
        Me.ADT39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(848, 228)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 17)
        Me.Label42.TabIndex = 408
        Me.Label42.Text = "7"
        '
        'AD39
        '
        Me.AD39.Location = New System.Drawing.Point(873, 224)
        Me.AD39.Margin = New System.Windows.Forms.Padding(4)
        Me.AD39.Maximum = 255
        Me.AD39.Name = "AD39"
        Me.AD39.Size = New System.Drawing.Size(241, 25)
        Me.AD39.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD39.TabIndex = 407
        '
        'ADT38
        '
        Me.ADT38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT38.Location = New System.Drawing.Point(1123, 192)
        Me.ADT38.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT38.Name = "ADT38"
        Me.ADT38.Size = New System.Drawing.Size(109, 23)
        Me.ADT38.TabIndex = 406
        Me.ADT38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(848, 196)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 17)
        Me.Label43.TabIndex = 405
        Me.Label43.Text = "6"
        '
        'AD38
        '
        Me.AD38.Location = New System.Drawing.Point(873, 192)
        Me.AD38.Margin = New System.Windows.Forms.Padding(4)
        Me.AD38.Maximum = 255
        Me.AD38.Name = "AD38"
        Me.AD38.Size = New System.Drawing.Size(241, 25)
        Me.AD38.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD38.TabIndex = 404
        '
        'ADT37
        '
        Me.ADT37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT37.Location = New System.Drawing.Point(1123, 160)
        Me.ADT37.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT37.Name = "ADT37"
        Me.ADT37.Size = New System.Drawing.Size(109, 23)
        Me.ADT37.TabIndex = 403
        Me.ADT37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(848, 164)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 17)
        Me.Label44.TabIndex = 402
        Me.Label44.Text = "5"
        '
        'AD37
        '
        Me.AD37.Location = New System.Drawing.Point(873, 160)
        Me.AD37.Margin = New System.Windows.Forms.Padding(4)
        Me.AD37.Maximum = 255
        Me.AD37.Name = "AD37"
        Me.AD37.Size = New System.Drawing.Size(241, 25)
        Me.AD37.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD37.TabIndex = 401
        '
        'ADT36
        '
        Me.ADT36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT36.Location = New System.Drawing.Point(1123, 128)
        Me.ADT36.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT36.Name = "ADT36"
        Me.ADT36.Size = New System.Drawing.Size(109, 23)
        Me.ADT36.TabIndex = 400
        Me.ADT36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(848, 132)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(16, 17)
        Me.Label45.TabIndex = 399
        Me.Label45.Text = "4"
        '
        'AD36
        '
        Me.AD36.Location = New System.Drawing.Point(873, 128)
        Me.AD36.Margin = New System.Windows.Forms.Padding(4)
        Me.AD36.Maximum = 255
        Me.AD36.Name = "AD36"
        Me.AD36.Size = New System.Drawing.Size(241, 25)
        Me.AD36.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD36.TabIndex = 398
        '
        'ADT35
        '
        Me.ADT35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT35.Location = New System.Drawing.Point(1123, 96)
        Me.ADT35.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT35.Name = "ADT35"
        Me.ADT35.Size = New System.Drawing.Size(109, 23)
        Me.ADT35.TabIndex = 397
        Me.ADT35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(848, 100)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 17)
        Me.Label46.TabIndex = 396
        Me.Label46.Text = "3"
        '
        'AD35
        '
        Me.AD35.Location = New System.Drawing.Point(873, 96)
        Me.AD35.Margin = New System.Windows.Forms.Padding(4)
        Me.AD35.Maximum = 255
        Me.AD35.Name = "AD35"
        Me.AD35.Size = New System.Drawing.Size(241, 25)
        Me.AD35.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD35.TabIndex = 395
        '
        'ADT34
        '
        Me.ADT34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT34.Location = New System.Drawing.Point(1123, 64)
        Me.ADT34.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT34.Name = "ADT34"
        Me.ADT34.Size = New System.Drawing.Size(109, 23)
        Me.ADT34.TabIndex = 394
        Me.ADT34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(848, 68)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 17)
        Me.Label47.TabIndex = 393
        Me.Label47.Text = "2"
        '
        'AD34
        '
        Me.AD34.Location = New System.Drawing.Point(873, 64)
        Me.AD34.Margin = New System.Windows.Forms.Padding(4)
        Me.AD34.Maximum = 255
        Me.AD34.Name = "AD34"
        Me.AD34.Size = New System.Drawing.Size(241, 25)
        Me.AD34.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD34.TabIndex = 392
        '
        'ADT33
        '
        Me.ADT33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT33.Location = New System.Drawing.Point(1123, 32)
        Me.ADT33.Margin = New System.Windows.Forms.Padding(4)
        Me.ADT33.Name = "ADT33"
        Me.ADT33.Size = New System.Drawing.Size(109, 23)
        Me.ADT33.TabIndex = 391
        Me.ADT33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(848, 36)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(16, 17)
        Me.Label48.TabIndex = 390
        Me.Label48.Text = "1"
        '
        'AD33
        '
        Me.AD33.Location = New System.Drawing.Point(873, 32)
        Me.AD33.Margin = New System.Windows.Forms.Padding(4)
        Me.AD33.Maximum = 255
        Me.AD33.Name = "AD33"
        Me.AD33.Size = New System.Drawing.Size(241, 25)
        Me.AD33.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD33.TabIndex = 389
        '
        'MD0
        '
        Me.MD0.AutoSize = True
        Me.MD0.Checked = True
        Me.MD0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MD0.Location = New System.Drawing.Point(37, 544)
        Me.MD0.Margin = New System.Windows.Forms.Padding(4)
        Me.MD0.Name = "MD0"
        Me.MD0.Size = New System.Drawing.Size(136, 21)
        Me.MD0.TabIndex = 437
        Me.MD0.Text = "Monitor Device 0"
        Me.MD0.UseVisualStyleBackColor = True
        '
        'MD1
        '
        Me.MD1.AutoSize = True
        Me.MD1.Location = New System.Drawing.Point(457, 544)
        Me.MD1.Margin = New System.Windows.Forms.Padding(4)
        Me.MD1.Name = "MD1"
        Me.MD1.Size = New System.Drawing.Size(136, 21)
        Me.MD1.TabIndex = 438
        Me.MD1.Text = "Monitor Device 1"
        Me.MD1.UseVisualStyleBackColor = True
        '
        'MD2
        '
        Me.MD2.AutoSize = True
        Me.MD2.Location = New System.Drawing.Point(873, 544)
        Me.MD2.Margin = New System.Windows.Forms.Padding(4)
        Me.MD2.Name = "MD2"
        Me.MD2.Size = New System.Drawing.Size(136, 21)
        Me.MD2.TabIndex = 439
        Me.MD2.Text = "Monitor Device 2"
        Me.MD2.UseVisualStyleBackColor = True
        '
        'chkLoop
        '
        Me.chkLoop.AutoSize = True
        Me.chkLoop.Location = New System.Drawing.Point(17, 658)
        Me.chkLoop.Margin = New System.Windows.Forms.Padding(4)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.Size = New System.Drawing.Size(269, 21)
        Me.chkLoop.TabIndex = 442
        Me.chkLoop.Text = "Continuously Monitor Until Unchecked"
        Me.chkLoop.UseVisualStyleBackColor = True
        '
        'BIT8A
        '
        Me.BIT8A.Location = New System.Drawing.Point(16, 572)
        Me.BIT8A.Margin = New System.Windows.Forms.Padding(4)
        Me.BIT8A.Name = "BIT8A"
        Me.BIT8A.Size = New System.Drawing.Size(380, 28)
        Me.BIT8A.TabIndex = 446
        Me.BIT8A.Text = "Read 8-Bit 1-Channel at a Time"
        Me.BIT8A.UseVisualStyleBackColor = True
        '
        'BIT12A
        '
        Me.BIT12A.Location = New System.Drawing.Point(16, 608)
        Me.BIT12A.Margin = New System.Windows.Forms.Padding(4)
        Me.BIT12A.Name = "BIT12A"
        Me.BIT12A.Size = New System.Drawing.Size(380, 28)
        Me.BIT12A.TabIndex = 447
        Me.BIT12A.Text = "Read 12-Bit 1-Channel at a Time"
        Me.BIT12A.UseVisualStyleBackColor = True
        '
        'BIT8B
        '
        Me.BIT8B.Location = New System.Drawing.Point(437, 572)
        Me.BIT8B.Margin = New System.Windows.Forms.Padding(4)
        Me.BIT8B.Name = "BIT8B"
        Me.BIT8B.Size = New System.Drawing.Size(380, 28)
        Me.BIT8B.TabIndex = 449
        Me.BIT8B.Text = "Read 8-Bit 16-Channels at a Time RAW"
        Me.BIT8B.UseVisualStyleBackColor = True
        '
        'BIT12B
        '
        Me.BIT12B.Location = New System.Drawing.Point(437, 608)
        Me.BIT12B.Margin = New System.Windows.Forms.Padding(4)
        Me.BIT12B.Name = "BIT12B"
        Me.BIT12B.Size = New System.Drawing.Size(380, 28)
        Me.BIT12B.TabIndex = 450
        Me.BIT12B.Text = "Read 12-Bit 16-Channels at a Time RAW"
        Me.BIT12B.UseVisualStyleBackColor = True
        '
        'BIT12C
        '
        Me.BIT12C.Location = New System.Drawing.Point(853, 608)
        Me.BIT12C.Margin = New System.Windows.Forms.Padding(4)
        Me.BIT12C.Name = "BIT12C"
        Me.BIT12C.Size = New System.Drawing.Size(380, 28)
        Me.BIT12C.TabIndex = 452
        Me.BIT12C.Text = "Read 12-Bit 16-Channels at a Time FRAMED"
        Me.BIT12C.UseVisualStyleBackColor = True
        '
        'BIT8C
        '
        Me.BIT8C.Location = New System.Drawing.Point(853, 572)
        Me.BIT8C.Margin = New System.Windows.Forms.Padding(4)
        Me.BIT8C.Name = "BIT8C"
        Me.BIT8C.Size = New System.Drawing.Size(380, 28)
        Me.BIT8C.TabIndex = 451
        Me.BIT8C.Text = "Read 8-Bit 16-Channels at a Time FRAMED"
        Me.BIT8C.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(437, 640)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(379, 42)
        Me.Label49.TabIndex = 453
        Me.Label49.Text = "RAW: Raw Data is Sent from Controller to Application, No Error Checking"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(853, 640)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(380, 42)
        Me.Label50.TabIndex = 454
        Me.Label50.Text = "FRAMED: Device Sends Header and Checksum Information to Application, Extremely Re" &
    "liable"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 821)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(175, 17)
        Me.LinkLabel1.TabIndex = 455
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "AD1216 Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label51)
        Me.GroupBox23.Controls.Add(Me.Label52)
        Me.GroupBox23.Controls.Add(Me.Label53)
        Me.GroupBox23.Controls.Add(Me.Label54)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(16, 687)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Size = New System.Drawing.Size(1217, 130)
        Me.GroupBox23.TabIndex = 458
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(108, 18)
        Me.CMD_Description.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(1100, 25)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(35, 100)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 18)
        Me.Label51.TabIndex = 100
        Me.Label51.Text = "Method"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(8, 22)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(83, 18)
        Me.Label52.TabIndex = 93
        Me.Label52.Text = "Description"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(32, 74)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(61, 18)
        Me.Label53.TabIndex = 99
        Me.Label53.Text = "Receive"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(27, 48)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(66, 18)
        Me.Label54.TabIndex = 95
        Me.Label54.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(108, 96)
        Me.CMD_Method.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(1100, 25)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(108, 44)
        Me.CMD_Transmit.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(1100, 25)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(108, 70)
        Me.CMD_Receive.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(1100, 25)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(1151, 2)
        Me.MORE.Margin = New System.Windows.Forms.Padding(4)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(84, 28)
        Me.MORE.TabIndex = 481
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmAD1216
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1251, 689)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.chkLoop)
        Me.Controls.Add(Me.BIT12C)
        Me.Controls.Add(Me.BIT8C)
        Me.Controls.Add(Me.BIT12B)
        Me.Controls.Add(Me.BIT8B)
        Me.Controls.Add(Me.BIT12A)
        Me.Controls.Add(Me.BIT8A)
        Me.Controls.Add(Me.MD2)
        Me.Controls.Add(Me.MD1)
        Me.Controls.Add(Me.MD0)
        Me.Controls.Add(Me.ADT48)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.AD48)
        Me.Controls.Add(Me.ADT47)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.AD47)
        Me.Controls.Add(Me.ADT46)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.AD46)
        Me.Controls.Add(Me.ADT45)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.AD45)
        Me.Controls.Add(Me.ADT44)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.AD44)
        Me.Controls.Add(Me.ADT43)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.AD43)
        Me.Controls.Add(Me.ADT42)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.AD42)
        Me.Controls.Add(Me.ADT41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.AD41)
        Me.Controls.Add(Me.ADT40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.AD40)
        Me.Controls.Add(Me.ADT39)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.AD39)
        Me.Controls.Add(Me.ADT38)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.AD38)
        Me.Controls.Add(Me.ADT37)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.AD37)
        Me.Controls.Add(Me.ADT36)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.AD36)
        Me.Controls.Add(Me.ADT35)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.AD35)
        Me.Controls.Add(Me.ADT34)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.AD34)
        Me.Controls.Add(Me.ADT33)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.AD33)
        Me.Controls.Add(Me.ADT32)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.AD32)
        Me.Controls.Add(Me.ADT31)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.AD31)
        Me.Controls.Add(Me.ADT30)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.AD30)
        Me.Controls.Add(Me.ADT29)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.AD29)
        Me.Controls.Add(Me.ADT28)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.AD28)
        Me.Controls.Add(Me.ADT27)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.AD27)
        Me.Controls.Add(Me.ADT26)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.AD26)
        Me.Controls.Add(Me.ADT25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.AD25)
        Me.Controls.Add(Me.ADT24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.AD24)
        Me.Controls.Add(Me.ADT23)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.AD23)
        Me.Controls.Add(Me.ADT22)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.AD22)
        Me.Controls.Add(Me.ADT21)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.AD21)
        Me.Controls.Add(Me.ADT20)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.AD20)
        Me.Controls.Add(Me.ADT19)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.AD19)
        Me.Controls.Add(Me.ADT18)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.AD18)
        Me.Controls.Add(Me.ADT17)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.AD17)
        Me.Controls.Add(Me.ADT16)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.AD16)
        Me.Controls.Add(Me.ADT15)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.AD15)
        Me.Controls.Add(Me.ADT14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.AD14)
        Me.Controls.Add(Me.ADT13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.AD13)
        Me.Controls.Add(Me.ADT12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.AD12)
        Me.Controls.Add(Me.ADT11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.AD11)
        Me.Controls.Add(Me.ADT10)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.AD10)
        Me.Controls.Add(Me.ADT9)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.AD9)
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
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmAD1216"
        Me.Text = "AD1216 8-Bit / 12-Bit Analog to Digital Conversion"
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
