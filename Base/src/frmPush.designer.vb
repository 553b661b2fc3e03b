Imports ALDAVO.SerialControl
Imports System.Threading
Imports Microsoft.VisualBasic.FileIO
Imports System.Configuration

Partial Class frmPush
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DS1 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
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
        Me.PacketSample = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.IncludeSensor1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.IncludeSensor4 = New System.Windows.Forms.CheckBox()
        Me.IncludeSensor3 = New System.Windows.Forms.CheckBox()
        Me.IncludeSensor2 = New System.Windows.Forms.CheckBox()
        Me.IncludeHeader = New System.Windows.Forms.CheckBox()
        Me.IncludeRelayStatus = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PushPort2 = New System.Windows.Forms.RadioButton()
        Me.PushPort1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PubMem4 = New System.Windows.Forms.NumericUpDown()
        Me.PubMem3 = New System.Windows.Forms.NumericUpDown()
        Me.PubMem2 = New System.Windows.Forms.NumericUpDown()
        Me.PubMem1 = New System.Windows.Forms.NumericUpDown()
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
        Me.Label4 = New System.Windows.Forms.Label()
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PubMem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PubMem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PubMem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PubMem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DS1
        '
        Me.DS1.DropDownWidth = 450
        Me.DS1.Enabled = False
        Me.DS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS1.FormattingEnabled = True
        Me.DS1.Location = New System.Drawing.Point(169, 46)
        Me.DS1.Name = "DS1"
        Me.DS1.Size = New System.Drawing.Size(231, 23)
        Me.DS1.TabIndex = 484
        Me.DS1.Tag = "0"
        Me.DS1.Text = "No Data Source Defined"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 486
        Me.Label9.Text = "1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 490
        Me.Label11.Text = "2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 107)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 493
        Me.Label12.Text = "3"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 496
        Me.Label13.Text = "4"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 165)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 499
        Me.Label21.Text = "5"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 194)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 502
        Me.Label20.Text = "6"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 223)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 505
        Me.Label19.Text = "7"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(7, 252)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 508
        Me.Label14.Text = "8"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 281)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 511
        Me.Label25.Text = "9"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 310)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 514
        Me.Label24.Text = "10"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 339)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 517
        Me.Label23.Text = "11"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 368)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 520
        Me.Label22.Text = "12"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(7, 397)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 523
        Me.Label29.Text = "13"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(7, 426)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 526
        Me.Label28.Text = "14"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 455)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 529
        Me.Label27.Text = "15"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 484)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 532
        Me.Label26.Text = "16"
        '
        'Sensor1
        '
        Me.Sensor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor1.Location = New System.Drawing.Point(406, 46)
        Me.Sensor1.Name = "Sensor1"
        Me.Sensor1.Size = New System.Drawing.Size(71, 22)
        Me.Sensor1.TabIndex = 533
        Me.Sensor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor2
        '
        Me.Sensor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor2.Location = New System.Drawing.Point(406, 75)
        Me.Sensor2.Name = "Sensor2"
        Me.Sensor2.Size = New System.Drawing.Size(71, 22)
        Me.Sensor2.TabIndex = 534
        Me.Sensor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor3
        '
        Me.Sensor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor3.Location = New System.Drawing.Point(406, 104)
        Me.Sensor3.Name = "Sensor3"
        Me.Sensor3.Size = New System.Drawing.Size(71, 22)
        Me.Sensor3.TabIndex = 535
        Me.Sensor3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor4
        '
        Me.Sensor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor4.Location = New System.Drawing.Point(406, 133)
        Me.Sensor4.Name = "Sensor4"
        Me.Sensor4.Size = New System.Drawing.Size(71, 22)
        Me.Sensor4.TabIndex = 536
        Me.Sensor4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor5
        '
        Me.Sensor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor5.Location = New System.Drawing.Point(406, 162)
        Me.Sensor5.Name = "Sensor5"
        Me.Sensor5.Size = New System.Drawing.Size(71, 22)
        Me.Sensor5.TabIndex = 537
        Me.Sensor5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor6
        '
        Me.Sensor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor6.Location = New System.Drawing.Point(406, 191)
        Me.Sensor6.Name = "Sensor6"
        Me.Sensor6.Size = New System.Drawing.Size(71, 22)
        Me.Sensor6.TabIndex = 538
        Me.Sensor6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor7
        '
        Me.Sensor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor7.Location = New System.Drawing.Point(406, 220)
        Me.Sensor7.Name = "Sensor7"
        Me.Sensor7.Size = New System.Drawing.Size(71, 22)
        Me.Sensor7.TabIndex = 539
        Me.Sensor7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor8
        '
        Me.Sensor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor8.Location = New System.Drawing.Point(406, 249)
        Me.Sensor8.Name = "Sensor8"
        Me.Sensor8.Size = New System.Drawing.Size(71, 22)
        Me.Sensor8.TabIndex = 540
        Me.Sensor8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor9
        '
        Me.Sensor9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor9.Location = New System.Drawing.Point(406, 278)
        Me.Sensor9.Name = "Sensor9"
        Me.Sensor9.Size = New System.Drawing.Size(71, 22)
        Me.Sensor9.TabIndex = 541
        Me.Sensor9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor10
        '
        Me.Sensor10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor10.Location = New System.Drawing.Point(406, 306)
        Me.Sensor10.Name = "Sensor10"
        Me.Sensor10.Size = New System.Drawing.Size(71, 22)
        Me.Sensor10.TabIndex = 542
        Me.Sensor10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor11
        '
        Me.Sensor11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor11.Location = New System.Drawing.Point(406, 336)
        Me.Sensor11.Name = "Sensor11"
        Me.Sensor11.Size = New System.Drawing.Size(71, 22)
        Me.Sensor11.TabIndex = 543
        Me.Sensor11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor12
        '
        Me.Sensor12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor12.Location = New System.Drawing.Point(406, 365)
        Me.Sensor12.Name = "Sensor12"
        Me.Sensor12.Size = New System.Drawing.Size(71, 22)
        Me.Sensor12.TabIndex = 544
        Me.Sensor12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor13
        '
        Me.Sensor13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor13.Location = New System.Drawing.Point(406, 394)
        Me.Sensor13.Name = "Sensor13"
        Me.Sensor13.Size = New System.Drawing.Size(71, 22)
        Me.Sensor13.TabIndex = 545
        Me.Sensor13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor14
        '
        Me.Sensor14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor14.Location = New System.Drawing.Point(406, 423)
        Me.Sensor14.Name = "Sensor14"
        Me.Sensor14.Size = New System.Drawing.Size(71, 22)
        Me.Sensor14.TabIndex = 546
        Me.Sensor14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor15
        '
        Me.Sensor15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor15.Location = New System.Drawing.Point(406, 452)
        Me.Sensor15.Name = "Sensor15"
        Me.Sensor15.Size = New System.Drawing.Size(71, 22)
        Me.Sensor15.TabIndex = 547
        Me.Sensor15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor16
        '
        Me.Sensor16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor16.Location = New System.Drawing.Point(406, 481)
        Me.Sensor16.Name = "Sensor16"
        Me.Sensor16.Size = New System.Drawing.Size(71, 22)
        Me.Sensor16.TabIndex = 548
        Me.Sensor16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PacketSample)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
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
        Me.GroupBox1.Controls.Add(Me.Label4)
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
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.DS1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(964, 696)
        Me.GroupBox1.TabIndex = 483
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Collect Data and Make Decisions Automatically:"
        '
        'PacketSample
        '
        Me.PacketSample.BackColor = System.Drawing.Color.Black
        Me.PacketSample.ForeColor = System.Drawing.Color.Yellow
        Me.PacketSample.Location = New System.Drawing.Point(499, 19)
        Me.PacketSample.Multiline = True
        Me.PacketSample.Name = "PacketSample"
        Me.PacketSample.Size = New System.Drawing.Size(452, 587)
        Me.PacketSample.TabIndex = 587
        Me.PacketSample.Text = "Packet Structure Sample will be Shown Here:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(722, 634)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 47)
        Me.Label1.TabIndex = 620
        Me.Label1.Text = "Use Reactor and Ixbelio Events to Trigger Push Notifications"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.IncludeSensor1)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.IncludeSensor4)
        Me.GroupBox5.Controls.Add(Me.IncludeSensor3)
        Me.GroupBox5.Controls.Add(Me.IncludeSensor2)
        Me.GroupBox5.Controls.Add(Me.IncludeHeader)
        Me.GroupBox5.Controls.Add(Me.IncludeRelayStatus)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 509)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(339, 180)
        Me.GroupBox5.TabIndex = 621
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Push Notification Data:"
        '
        'IncludeSensor1
        '
        Me.IncludeSensor1.AutoSize = True
        Me.IncludeSensor1.Location = New System.Drawing.Point(9, 44)
        Me.IncludeSensor1.Name = "IncludeSensor1"
        Me.IncludeSensor1.Size = New System.Drawing.Size(212, 14)
        Me.IncludeSensor1.TabIndex = 586
        Me.IncludeSensor1.Text = "Include Sensor Data (Sensors 1-2) in Push Notification"
        Me.IncludeSensor1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 17)
        Me.Label5.TabIndex = 585
        Me.Label5.Text = "Data Set = 0"
        '
        'IncludeSensor4
        '
        Me.IncludeSensor4.AutoSize = True
        Me.IncludeSensor4.Location = New System.Drawing.Point(9, 112)
        Me.IncludeSensor4.Name = "IncludeSensor4"
        Me.IncludeSensor4.Size = New System.Drawing.Size(216, 14)
        Me.IncludeSensor4.TabIndex = 489
        Me.IncludeSensor4.Text = "Include Sensor Data (Sensors 9-16) in Push Notification"
        Me.IncludeSensor4.UseVisualStyleBackColor = True
        '
        'IncludeSensor3
        '
        Me.IncludeSensor3.AutoSize = True
        Me.IncludeSensor3.Location = New System.Drawing.Point(9, 89)
        Me.IncludeSensor3.Name = "IncludeSensor3"
        Me.IncludeSensor3.Size = New System.Drawing.Size(212, 14)
        Me.IncludeSensor3.TabIndex = 488
        Me.IncludeSensor3.Text = "Include Sensor Data (Sensors 5-8) in Push Notification"
        Me.IncludeSensor3.UseVisualStyleBackColor = True
        '
        'IncludeSensor2
        '
        Me.IncludeSensor2.AutoSize = True
        Me.IncludeSensor2.Location = New System.Drawing.Point(9, 67)
        Me.IncludeSensor2.Name = "IncludeSensor2"
        Me.IncludeSensor2.Size = New System.Drawing.Size(212, 14)
        Me.IncludeSensor2.TabIndex = 487
        Me.IncludeSensor2.Text = "Include Sensor Data (Sensors 3-4) in Push Notification"
        Me.IncludeSensor2.UseVisualStyleBackColor = True
        '
        'IncludeHeader
        '
        Me.IncludeHeader.AutoSize = True
        Me.IncludeHeader.Location = New System.Drawing.Point(9, 21)
        Me.IncludeHeader.Name = "IncludeHeader"
        Me.IncludeHeader.Size = New System.Drawing.Size(195, 14)
        Me.IncludeHeader.TabIndex = 486
        Me.IncludeHeader.Text = "Include Custom Header Bytes in Push Notification"
        Me.IncludeHeader.UseVisualStyleBackColor = True
        '
        'IncludeRelayStatus
        '
        Me.IncludeRelayStatus.AutoSize = True
        Me.IncludeRelayStatus.Location = New System.Drawing.Point(9, 135)
        Me.IncludeRelayStatus.Name = "IncludeRelayStatus"
        Me.IncludeRelayStatus.Size = New System.Drawing.Size(240, 14)
        Me.IncludeRelayStatus.TabIndex = 485
        Me.IncludeRelayStatus.Text = "Include Actual Relay Status of Banks 1 - 4 in Push Notification"
        Me.IncludeRelayStatus.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PushPort2)
        Me.GroupBox4.Controls.Add(Me.PushPort1)
        Me.GroupBox4.Location = New System.Drawing.Point(466, 626)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(236, 55)
        Me.GroupBox4.TabIndex = 619
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Push Data on Port:"
        '
        'PushPort2
        '
        Me.PushPort2.AutoSize = True
        Me.PushPort2.Location = New System.Drawing.Point(124, 23)
        Me.PushPort2.Name = "PushPort2"
        Me.PushPort2.Size = New System.Drawing.Size(69, 14)
        Me.PushPort2.TabIndex = 587
        Me.PushPort2.Text = "Push to Port 2"
        Me.PushPort2.UseVisualStyleBackColor = True
        '
        'PushPort1
        '
        Me.PushPort1.AutoSize = True
        Me.PushPort1.Checked = True
        Me.PushPort1.Location = New System.Drawing.Point(15, 23)
        Me.PushPort1.Name = "PushPort1"
        Me.PushPort1.Size = New System.Drawing.Size(69, 14)
        Me.PushPort1.TabIndex = 586
        Me.PushPort1.TabStop = True
        Me.PushPort1.Text = "Push to Port 1"
        Me.PushPort1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PubMem4)
        Me.GroupBox2.Controls.Add(Me.PubMem3)
        Me.GroupBox2.Controls.Add(Me.PubMem2)
        Me.GroupBox2.Controls.Add(Me.PubMem1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(351, 506)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(97, 184)
        Me.GroupBox2.TabIndex = 618
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Header Bytes"
        '
        'PubMem4
        '
        Me.PubMem4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem4.Location = New System.Drawing.Point(9, 144)
        Me.PubMem4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PubMem4.Name = "PubMem4"
        Me.PubMem4.Size = New System.Drawing.Size(74, 35)
        Me.PubMem4.TabIndex = 9
        Me.PubMem4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem3
        '
        Me.PubMem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem3.Location = New System.Drawing.Point(9, 102)
        Me.PubMem3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PubMem3.Name = "PubMem3"
        Me.PubMem3.Size = New System.Drawing.Size(74, 35)
        Me.PubMem3.TabIndex = 8
        Me.PubMem3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem2
        '
        Me.PubMem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem2.Location = New System.Drawing.Point(9, 61)
        Me.PubMem2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PubMem2.Name = "PubMem2"
        Me.PubMem2.Size = New System.Drawing.Size(74, 35)
        Me.PubMem2.TabIndex = 7
        Me.PubMem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem1
        '
        Me.PubMem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem1.Location = New System.Drawing.Point(9, 20)
        Me.PubMem1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PubMem1.Name = "PubMem1"
        Me.PubMem1.Size = New System.Drawing.Size(74, 35)
        Me.PubMem1.TabIndex = 6
        Me.PubMem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LocalRemote16
        '
        Me.LocalRemote16.DropDownWidth = 162
        Me.LocalRemote16.Enabled = False
        Me.LocalRemote16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote16.FormattingEnabled = True
        Me.LocalRemote16.Location = New System.Drawing.Point(32, 480)
        Me.LocalRemote16.Name = "LocalRemote16"
        Me.LocalRemote16.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote16.TabIndex = 617
        Me.LocalRemote16.Tag = "16"
        Me.LocalRemote16.Text = "Read Local Sensor"
        '
        'LocalRemote15
        '
        Me.LocalRemote15.DropDownWidth = 162
        Me.LocalRemote15.Enabled = False
        Me.LocalRemote15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote15.FormattingEnabled = True
        Me.LocalRemote15.Location = New System.Drawing.Point(32, 452)
        Me.LocalRemote15.Name = "LocalRemote15"
        Me.LocalRemote15.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote15.TabIndex = 616
        Me.LocalRemote15.Tag = "15"
        Me.LocalRemote15.Text = "Read Local Sensor"
        '
        'LocalRemote14
        '
        Me.LocalRemote14.DropDownWidth = 162
        Me.LocalRemote14.Enabled = False
        Me.LocalRemote14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote14.FormattingEnabled = True
        Me.LocalRemote14.Location = New System.Drawing.Point(32, 424)
        Me.LocalRemote14.Name = "LocalRemote14"
        Me.LocalRemote14.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote14.TabIndex = 615
        Me.LocalRemote14.Tag = "14"
        Me.LocalRemote14.Text = "Read Local Sensor"
        '
        'LocalRemote13
        '
        Me.LocalRemote13.DropDownWidth = 162
        Me.LocalRemote13.Enabled = False
        Me.LocalRemote13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote13.FormattingEnabled = True
        Me.LocalRemote13.Location = New System.Drawing.Point(32, 395)
        Me.LocalRemote13.Name = "LocalRemote13"
        Me.LocalRemote13.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote13.TabIndex = 614
        Me.LocalRemote13.Tag = "13"
        Me.LocalRemote13.Text = "Read Local Sensor"
        '
        'LocalRemote12
        '
        Me.LocalRemote12.DropDownWidth = 162
        Me.LocalRemote12.Enabled = False
        Me.LocalRemote12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote12.FormattingEnabled = True
        Me.LocalRemote12.Location = New System.Drawing.Point(32, 364)
        Me.LocalRemote12.Name = "LocalRemote12"
        Me.LocalRemote12.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote12.TabIndex = 613
        Me.LocalRemote12.Tag = "12"
        Me.LocalRemote12.Text = "Read Local Sensor"
        '
        'LocalRemote11
        '
        Me.LocalRemote11.DropDownWidth = 162
        Me.LocalRemote11.Enabled = False
        Me.LocalRemote11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote11.FormattingEnabled = True
        Me.LocalRemote11.Location = New System.Drawing.Point(32, 336)
        Me.LocalRemote11.Name = "LocalRemote11"
        Me.LocalRemote11.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote11.TabIndex = 612
        Me.LocalRemote11.Tag = "11"
        Me.LocalRemote11.Text = "Read Local Sensor"
        '
        'LocalRemote10
        '
        Me.LocalRemote10.DropDownWidth = 162
        Me.LocalRemote10.Enabled = False
        Me.LocalRemote10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote10.FormattingEnabled = True
        Me.LocalRemote10.Location = New System.Drawing.Point(32, 306)
        Me.LocalRemote10.Name = "LocalRemote10"
        Me.LocalRemote10.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote10.TabIndex = 611
        Me.LocalRemote10.Tag = "10"
        Me.LocalRemote10.Text = "Read Local Sensor"
        '
        'LocalRemote9
        '
        Me.LocalRemote9.DropDownWidth = 162
        Me.LocalRemote9.Enabled = False
        Me.LocalRemote9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote9.FormattingEnabled = True
        Me.LocalRemote9.Location = New System.Drawing.Point(32, 278)
        Me.LocalRemote9.Name = "LocalRemote9"
        Me.LocalRemote9.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote9.TabIndex = 610
        Me.LocalRemote9.Tag = "9"
        Me.LocalRemote9.Text = "Read Local Sensor"
        '
        'LocalRemote8
        '
        Me.LocalRemote8.DropDownWidth = 162
        Me.LocalRemote8.Enabled = False
        Me.LocalRemote8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote8.FormattingEnabled = True
        Me.LocalRemote8.Location = New System.Drawing.Point(32, 249)
        Me.LocalRemote8.Name = "LocalRemote8"
        Me.LocalRemote8.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote8.TabIndex = 609
        Me.LocalRemote8.Tag = "8"
        Me.LocalRemote8.Text = "Read Local Sensor"
        '
        'LocalRemote7
        '
        Me.LocalRemote7.DropDownWidth = 162
        Me.LocalRemote7.Enabled = False
        Me.LocalRemote7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote7.FormattingEnabled = True
        Me.LocalRemote7.Location = New System.Drawing.Point(32, 218)
        Me.LocalRemote7.Name = "LocalRemote7"
        Me.LocalRemote7.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote7.TabIndex = 608
        Me.LocalRemote7.Tag = "7"
        Me.LocalRemote7.Text = "Read Local Sensor"
        '
        'LocalRemote6
        '
        Me.LocalRemote6.DropDownWidth = 162
        Me.LocalRemote6.Enabled = False
        Me.LocalRemote6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote6.FormattingEnabled = True
        Me.LocalRemote6.Location = New System.Drawing.Point(32, 190)
        Me.LocalRemote6.Name = "LocalRemote6"
        Me.LocalRemote6.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote6.TabIndex = 607
        Me.LocalRemote6.Tag = "6"
        Me.LocalRemote6.Text = "Read Local Sensor"
        '
        'LocalRemote5
        '
        Me.LocalRemote5.DropDownWidth = 162
        Me.LocalRemote5.Enabled = False
        Me.LocalRemote5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote5.FormattingEnabled = True
        Me.LocalRemote5.Location = New System.Drawing.Point(32, 161)
        Me.LocalRemote5.Name = "LocalRemote5"
        Me.LocalRemote5.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote5.TabIndex = 606
        Me.LocalRemote5.Tag = "5"
        Me.LocalRemote5.Text = "Read Local Sensor"
        '
        'LocalRemote4
        '
        Me.LocalRemote4.DropDownWidth = 162
        Me.LocalRemote4.Enabled = False
        Me.LocalRemote4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote4.FormattingEnabled = True
        Me.LocalRemote4.Location = New System.Drawing.Point(32, 133)
        Me.LocalRemote4.Name = "LocalRemote4"
        Me.LocalRemote4.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote4.TabIndex = 605
        Me.LocalRemote4.Tag = "4"
        Me.LocalRemote4.Text = "Read Local Sensor"
        '
        'LocalRemote3
        '
        Me.LocalRemote3.DropDownWidth = 162
        Me.LocalRemote3.Enabled = False
        Me.LocalRemote3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote3.FormattingEnabled = True
        Me.LocalRemote3.Location = New System.Drawing.Point(32, 104)
        Me.LocalRemote3.Name = "LocalRemote3"
        Me.LocalRemote3.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote3.TabIndex = 604
        Me.LocalRemote3.Tag = "3"
        Me.LocalRemote3.Text = "Read Local Sensor"
        '
        'LocalRemote2
        '
        Me.LocalRemote2.DropDownWidth = 162
        Me.LocalRemote2.Enabled = False
        Me.LocalRemote2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote2.FormattingEnabled = True
        Me.LocalRemote2.Location = New System.Drawing.Point(32, 73)
        Me.LocalRemote2.Name = "LocalRemote2"
        Me.LocalRemote2.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote2.TabIndex = 603
        Me.LocalRemote2.Tag = "2"
        Me.LocalRemote2.Text = "Read Local Sensor"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(169, 29)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(99, 13)
        Me.Label42.TabIndex = 602
        Me.Label42.Text = "Read Data Source:"
        '
        'LocalRemote1
        '
        Me.LocalRemote1.DropDownWidth = 162
        Me.LocalRemote1.Enabled = False
        Me.LocalRemote1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote1.FormattingEnabled = True
        Me.LocalRemote1.Location = New System.Drawing.Point(32, 45)
        Me.LocalRemote1.Name = "LocalRemote1"
        Me.LocalRemote1.Size = New System.Drawing.Size(131, 23)
        Me.LocalRemote1.TabIndex = 584
        Me.LocalRemote1.Tag = "1"
        Me.LocalRemote1.Text = "Read Local Sensor"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(401, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 567
        Me.Label4.Text = "Sensor Values:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 13)
        Me.Label2.TabIndex = 565
        Me.Label2.Text = "Read Sensor Local/Remote:"
        '
        'DS16
        '
        Me.DS16.DropDownWidth = 450
        Me.DS16.Enabled = False
        Me.DS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS16.FormattingEnabled = True
        Me.DS16.Location = New System.Drawing.Point(169, 480)
        Me.DS16.Name = "DS16"
        Me.DS16.Size = New System.Drawing.Size(231, 23)
        Me.DS16.TabIndex = 563
        Me.DS16.Tag = "15"
        Me.DS16.Text = "No Data Source Defined"
        '
        'DS15
        '
        Me.DS15.DropDownWidth = 450
        Me.DS15.Enabled = False
        Me.DS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS15.FormattingEnabled = True
        Me.DS15.Location = New System.Drawing.Point(169, 452)
        Me.DS15.Name = "DS15"
        Me.DS15.Size = New System.Drawing.Size(231, 23)
        Me.DS15.TabIndex = 562
        Me.DS15.Tag = "14"
        Me.DS15.Text = "No Data Source Defined"
        '
        'DS14
        '
        Me.DS14.DropDownWidth = 450
        Me.DS14.Enabled = False
        Me.DS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS14.FormattingEnabled = True
        Me.DS14.Location = New System.Drawing.Point(169, 423)
        Me.DS14.Name = "DS14"
        Me.DS14.Size = New System.Drawing.Size(231, 23)
        Me.DS14.TabIndex = 561
        Me.DS14.Tag = "13"
        Me.DS14.Text = "No Data Source Defined"
        '
        'DS13
        '
        Me.DS13.DropDownWidth = 450
        Me.DS13.Enabled = False
        Me.DS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS13.FormattingEnabled = True
        Me.DS13.Location = New System.Drawing.Point(169, 394)
        Me.DS13.Name = "DS13"
        Me.DS13.Size = New System.Drawing.Size(231, 23)
        Me.DS13.TabIndex = 560
        Me.DS13.Tag = "12"
        Me.DS13.Text = "No Data Source Defined"
        '
        'DS12
        '
        Me.DS12.DropDownWidth = 450
        Me.DS12.Enabled = False
        Me.DS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS12.FormattingEnabled = True
        Me.DS12.Location = New System.Drawing.Point(169, 365)
        Me.DS12.Name = "DS12"
        Me.DS12.Size = New System.Drawing.Size(231, 23)
        Me.DS12.TabIndex = 559
        Me.DS12.Tag = "11"
        Me.DS12.Text = "No Data Source Defined"
        '
        'DS11
        '
        Me.DS11.DropDownWidth = 450
        Me.DS11.Enabled = False
        Me.DS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS11.FormattingEnabled = True
        Me.DS11.Location = New System.Drawing.Point(169, 336)
        Me.DS11.Name = "DS11"
        Me.DS11.Size = New System.Drawing.Size(231, 23)
        Me.DS11.TabIndex = 558
        Me.DS11.Tag = "10"
        Me.DS11.Text = "No Data Source Defined"
        '
        'DS10
        '
        Me.DS10.DropDownWidth = 450
        Me.DS10.Enabled = False
        Me.DS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS10.FormattingEnabled = True
        Me.DS10.Location = New System.Drawing.Point(169, 307)
        Me.DS10.Name = "DS10"
        Me.DS10.Size = New System.Drawing.Size(231, 23)
        Me.DS10.TabIndex = 557
        Me.DS10.Tag = "9"
        Me.DS10.Text = "No Data Source Defined"
        '
        'DS9
        '
        Me.DS9.DropDownWidth = 450
        Me.DS9.Enabled = False
        Me.DS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS9.FormattingEnabled = True
        Me.DS9.Location = New System.Drawing.Point(169, 278)
        Me.DS9.Name = "DS9"
        Me.DS9.Size = New System.Drawing.Size(231, 23)
        Me.DS9.TabIndex = 556
        Me.DS9.Tag = "8"
        Me.DS9.Text = "No Data Source Defined"
        '
        'DS8
        '
        Me.DS8.DropDownWidth = 450
        Me.DS8.Enabled = False
        Me.DS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS8.FormattingEnabled = True
        Me.DS8.Location = New System.Drawing.Point(169, 249)
        Me.DS8.Name = "DS8"
        Me.DS8.Size = New System.Drawing.Size(231, 23)
        Me.DS8.TabIndex = 555
        Me.DS8.Tag = "7"
        Me.DS8.Text = "No Data Source Defined"
        '
        'DS7
        '
        Me.DS7.DropDownWidth = 450
        Me.DS7.Enabled = False
        Me.DS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS7.FormattingEnabled = True
        Me.DS7.Location = New System.Drawing.Point(169, 220)
        Me.DS7.Name = "DS7"
        Me.DS7.Size = New System.Drawing.Size(231, 23)
        Me.DS7.TabIndex = 554
        Me.DS7.Tag = "6"
        Me.DS7.Text = "No Data Source Defined"
        '
        'DS6
        '
        Me.DS6.DropDownWidth = 450
        Me.DS6.Enabled = False
        Me.DS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS6.FormattingEnabled = True
        Me.DS6.Location = New System.Drawing.Point(169, 190)
        Me.DS6.Name = "DS6"
        Me.DS6.Size = New System.Drawing.Size(231, 23)
        Me.DS6.TabIndex = 553
        Me.DS6.Tag = "5"
        Me.DS6.Text = "No Data Source Defined"
        '
        'DS5
        '
        Me.DS5.DropDownWidth = 450
        Me.DS5.Enabled = False
        Me.DS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS5.FormattingEnabled = True
        Me.DS5.Location = New System.Drawing.Point(169, 161)
        Me.DS5.Name = "DS5"
        Me.DS5.Size = New System.Drawing.Size(231, 23)
        Me.DS5.TabIndex = 552
        Me.DS5.Tag = "4"
        Me.DS5.Text = "No Data Source Defined"
        '
        'DS4
        '
        Me.DS4.DropDownWidth = 450
        Me.DS4.Enabled = False
        Me.DS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS4.FormattingEnabled = True
        Me.DS4.Location = New System.Drawing.Point(169, 133)
        Me.DS4.Name = "DS4"
        Me.DS4.Size = New System.Drawing.Size(231, 23)
        Me.DS4.TabIndex = 551
        Me.DS4.Tag = "3"
        Me.DS4.Text = "No Data Source Defined"
        '
        'DS3
        '
        Me.DS3.DropDownWidth = 450
        Me.DS3.Enabled = False
        Me.DS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS3.FormattingEnabled = True
        Me.DS3.Location = New System.Drawing.Point(169, 104)
        Me.DS3.Name = "DS3"
        Me.DS3.Size = New System.Drawing.Size(231, 23)
        Me.DS3.TabIndex = 550
        Me.DS3.Tag = "2"
        Me.DS3.Text = "No Data Source Defined"
        '
        'DS2
        '
        Me.DS2.DropDownWidth = 450
        Me.DS2.Enabled = False
        Me.DS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DS2.FormattingEnabled = True
        Me.DS2.Location = New System.Drawing.Point(169, 75)
        Me.DS2.Name = "DS2"
        Me.DS2.Size = New System.Drawing.Size(231, 23)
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
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 702)
        Me.ProgressBar1.Maximum = 15
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(964, 11)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 484
        Me.ProgressBar1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(187, 716)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(339, 13)
        Me.Label3.TabIndex = 586
        Me.Label3.Text = "Push Notifications are Disabled when Device is in Configuration Mode."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(11, 715)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 585
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        '
        'frmPush
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 735)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmPush"
        Me.Text = "Fusion Reactor: Push Notification Setup"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PubMem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PubMem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PubMem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PubMem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
