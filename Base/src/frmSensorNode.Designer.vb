<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSensorNode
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PacketSample = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.IncludeSensor1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.IncludeSensor4 = New System.Windows.Forms.CheckBox()
        Me.IncludeSensor3 = New System.Windows.Forms.CheckBox()
        Me.IncludeSensor2 = New System.Windows.Forms.CheckBox()
        Me.IncludeHeader = New System.Windows.Forms.CheckBox()
        Me.IncludeRelayStatus = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PubMem4 = New System.Windows.Forms.NumericUpDown()
        Me.PubMem3 = New System.Windows.Forms.NumericUpDown()
        Me.PubMem2 = New System.Windows.Forms.NumericUpDown()
        Me.PubMem1 = New System.Windows.Forms.NumericUpDown()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DeviceName = New System.Windows.Forms.TextBox()
        Me.Sensor1A = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Sensor1B = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PubMem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PubMem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PubMem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PubMem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.PacketSample)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(1285, 857)
        Me.GroupBox1.TabIndex = 483
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Collect Data and Make Decisions Automatically:"
        '
        'PacketSample
        '
        Me.PacketSample.BackColor = System.Drawing.Color.Black
        Me.PacketSample.ForeColor = System.Drawing.Color.Yellow
        Me.PacketSample.Location = New System.Drawing.Point(665, 23)
        Me.PacketSample.Margin = New System.Windows.Forms.Padding(4)
        Me.PacketSample.Multiline = True
        Me.PacketSample.Name = "PacketSample"
        Me.PacketSample.Size = New System.Drawing.Size(601, 722)
        Me.PacketSample.TabIndex = 587
        Me.PacketSample.Text = "Packet Structure Sample will be Shown Here:"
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
        Me.GroupBox5.Location = New System.Drawing.Point(8, 626)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(452, 222)
        Me.GroupBox5.TabIndex = 621
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Push Notification Data:"
        '
        'IncludeSensor1
        '
        Me.IncludeSensor1.AutoSize = True
        Me.IncludeSensor1.Location = New System.Drawing.Point(12, 54)
        Me.IncludeSensor1.Margin = New System.Windows.Forms.Padding(4)
        Me.IncludeSensor1.Name = "IncludeSensor1"
        Me.IncludeSensor1.Size = New System.Drawing.Size(374, 21)
        Me.IncludeSensor1.TabIndex = 586
        Me.IncludeSensor1.Text = "Include Sensor Data (Sensors 1-2) in Push Notification"
        Me.IncludeSensor1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 191)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(235, 21)
        Me.Label5.TabIndex = 585
        Me.Label5.Text = "Data Set = 0"
        '
        'IncludeSensor4
        '
        Me.IncludeSensor4.AutoSize = True
        Me.IncludeSensor4.Location = New System.Drawing.Point(12, 138)
        Me.IncludeSensor4.Margin = New System.Windows.Forms.Padding(4)
        Me.IncludeSensor4.Name = "IncludeSensor4"
        Me.IncludeSensor4.Size = New System.Drawing.Size(382, 21)
        Me.IncludeSensor4.TabIndex = 489
        Me.IncludeSensor4.Text = "Include Sensor Data (Sensors 9-16) in Push Notification"
        Me.IncludeSensor4.UseVisualStyleBackColor = True
        '
        'IncludeSensor3
        '
        Me.IncludeSensor3.AutoSize = True
        Me.IncludeSensor3.Location = New System.Drawing.Point(12, 110)
        Me.IncludeSensor3.Margin = New System.Windows.Forms.Padding(4)
        Me.IncludeSensor3.Name = "IncludeSensor3"
        Me.IncludeSensor3.Size = New System.Drawing.Size(374, 21)
        Me.IncludeSensor3.TabIndex = 488
        Me.IncludeSensor3.Text = "Include Sensor Data (Sensors 5-8) in Push Notification"
        Me.IncludeSensor3.UseVisualStyleBackColor = True
        '
        'IncludeSensor2
        '
        Me.IncludeSensor2.AutoSize = True
        Me.IncludeSensor2.Location = New System.Drawing.Point(12, 82)
        Me.IncludeSensor2.Margin = New System.Windows.Forms.Padding(4)
        Me.IncludeSensor2.Name = "IncludeSensor2"
        Me.IncludeSensor2.Size = New System.Drawing.Size(374, 21)
        Me.IncludeSensor2.TabIndex = 487
        Me.IncludeSensor2.Text = "Include Sensor Data (Sensors 3-4) in Push Notification"
        Me.IncludeSensor2.UseVisualStyleBackColor = True
        '
        'IncludeHeader
        '
        Me.IncludeHeader.AutoSize = True
        Me.IncludeHeader.Location = New System.Drawing.Point(12, 26)
        Me.IncludeHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.IncludeHeader.Name = "IncludeHeader"
        Me.IncludeHeader.Size = New System.Drawing.Size(341, 21)
        Me.IncludeHeader.TabIndex = 486
        Me.IncludeHeader.Text = "Include Custom Header Bytes in Push Notification"
        Me.IncludeHeader.UseVisualStyleBackColor = True
        '
        'IncludeRelayStatus
        '
        Me.IncludeRelayStatus.AutoSize = True
        Me.IncludeRelayStatus.Location = New System.Drawing.Point(12, 166)
        Me.IncludeRelayStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.IncludeRelayStatus.Name = "IncludeRelayStatus"
        Me.IncludeRelayStatus.Size = New System.Drawing.Size(419, 21)
        Me.IncludeRelayStatus.TabIndex = 485
        Me.IncludeRelayStatus.Text = "Include Actual Relay Status of Banks 1 - 4 in Push Notification"
        Me.IncludeRelayStatus.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PubMem4)
        Me.GroupBox2.Controls.Add(Me.PubMem3)
        Me.GroupBox2.Controls.Add(Me.PubMem2)
        Me.GroupBox2.Controls.Add(Me.PubMem1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 23)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(448, 77)
        Me.GroupBox2.TabIndex = 618
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Custom Header Bytes"
        '
        'PubMem4
        '
        Me.PubMem4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem4.Location = New System.Drawing.Point(335, 25)
        Me.PubMem4.Margin = New System.Windows.Forms.Padding(4)
        Me.PubMem4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PubMem4.Name = "PubMem4"
        Me.PubMem4.Size = New System.Drawing.Size(99, 41)
        Me.PubMem4.TabIndex = 9
        Me.PubMem4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem3
        '
        Me.PubMem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem3.Location = New System.Drawing.Point(228, 25)
        Me.PubMem3.Margin = New System.Windows.Forms.Padding(4)
        Me.PubMem3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PubMem3.Name = "PubMem3"
        Me.PubMem3.Size = New System.Drawing.Size(99, 41)
        Me.PubMem3.TabIndex = 8
        Me.PubMem3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem2
        '
        Me.PubMem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem2.Location = New System.Drawing.Point(119, 25)
        Me.PubMem2.Margin = New System.Windows.Forms.Padding(4)
        Me.PubMem2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PubMem2.Name = "PubMem2"
        Me.PubMem2.Size = New System.Drawing.Size(99, 41)
        Me.PubMem2.TabIndex = 7
        Me.PubMem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem1
        '
        Me.PubMem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem1.Location = New System.Drawing.Point(12, 25)
        Me.PubMem1.Margin = New System.Windows.Forms.Padding(4)
        Me.PubMem1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PubMem1.Name = "PubMem1"
        Me.PubMem1.Size = New System.Drawing.Size(99, 41)
        Me.PubMem1.TabIndex = 6
        Me.PubMem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 864)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(4)
        Me.ProgressBar1.Maximum = 15
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1285, 14)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 484
        Me.ProgressBar1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(249, 881)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(449, 17)
        Me.Label3.TabIndex = 586
        Me.Label3.Text = "Push Notifications are Disabled when Device is in Configuration Mode."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(15, 880)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(220, 17)
        Me.LinkLabel1.TabIndex = 585
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DeviceName)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 108)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(448, 59)
        Me.GroupBox3.TabIndex = 622
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Enter a Name for this Sensor Node (16 Char. Max)"
        '
        'DeviceName
        '
        Me.DeviceName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceName.Location = New System.Drawing.Point(12, 27)
        Me.DeviceName.Margin = New System.Windows.Forms.Padding(4)
        Me.DeviceName.MaxLength = 16
        Me.DeviceName.Name = "DeviceName"
        Me.DeviceName.Size = New System.Drawing.Size(422, 24)
        Me.DeviceName.TabIndex = 12
        Me.DeviceName.Text = "Device Name"
        '
        'Sensor1A
        '
        Me.Sensor1A.FormattingEnabled = True
        Me.Sensor1A.Items.AddRange(New Object() {"NONE (Inactive)", "Current", "Digital", "Humidity", "Linear Actuator", "Temperature"})
        Me.Sensor1A.Location = New System.Drawing.Point(28, 21)
        Me.Sensor1A.Name = "Sensor1A"
        Me.Sensor1A.Size = New System.Drawing.Size(200, 24)
        Me.Sensor1A.TabIndex = 623
        Me.Sensor1A.Text = "NONE (Inactive)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox13)
        Me.GroupBox4.Controls.Add(Me.ComboBox14)
        Me.GroupBox4.Controls.Add(Me.ComboBox11)
        Me.GroupBox4.Controls.Add(Me.ComboBox12)
        Me.GroupBox4.Controls.Add(Me.ComboBox9)
        Me.GroupBox4.Controls.Add(Me.ComboBox10)
        Me.GroupBox4.Controls.Add(Me.ComboBox7)
        Me.GroupBox4.Controls.Add(Me.ComboBox8)
        Me.GroupBox4.Controls.Add(Me.ComboBox5)
        Me.GroupBox4.Controls.Add(Me.ComboBox6)
        Me.GroupBox4.Controls.Add(Me.ComboBox3)
        Me.GroupBox4.Controls.Add(Me.ComboBox4)
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Controls.Add(Me.ComboBox2)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Sensor1B)
        Me.GroupBox4.Controls.Add(Me.Sensor1A)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 174)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(448, 268)
        Me.GroupBox4.TabIndex = 624
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sensor Configuration"
        '
        'Sensor1B
        '
        Me.Sensor1B.FormattingEnabled = True
        Me.Sensor1B.Items.AddRange(New Object() {"NONE (Inactive)"})
        Me.Sensor1B.Location = New System.Drawing.Point(234, 21)
        Me.Sensor1B.Name = "Sensor1B"
        Me.Sensor1B.Size = New System.Drawing.Size(200, 24)
        Me.Sensor1B.TabIndex = 624
        Me.Sensor1B.Text = "NONE (Inactive)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 236)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 17)
        Me.Label14.TabIndex = 632
        Me.Label14.Text = "8"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 206)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 17)
        Me.Label19.TabIndex = 631
        Me.Label19.Text = "7"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(9, 176)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 17)
        Me.Label20.TabIndex = 630
        Me.Label20.Text = "6"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 146)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 17)
        Me.Label21.TabIndex = 629
        Me.Label21.Text = "5"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 114)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 17)
        Me.Label13.TabIndex = 628
        Me.Label13.Text = "4"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 84)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 17)
        Me.Label12.TabIndex = 627
        Me.Label12.Text = "3"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 54)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 17)
        Me.Label11.TabIndex = 626
        Me.Label11.Text = "2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 24)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(16, 17)
        Me.Label9.TabIndex = 625
        Me.Label9.Text = "1"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"NONE (Inactive)"})
        Me.ComboBox1.Location = New System.Drawing.Point(234, 51)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox1.TabIndex = 634
        Me.ComboBox1.Text = "NONE (Inactive)"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"NONE (Inactive)", "Current", "Digital", "Humidity", "Linear Actuator", "Temperature"})
        Me.ComboBox2.Location = New System.Drawing.Point(28, 51)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox2.TabIndex = 633
        Me.ComboBox2.Text = "NONE (Inactive)"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"NONE (Inactive)"})
        Me.ComboBox3.Location = New System.Drawing.Point(234, 81)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox3.TabIndex = 636
        Me.ComboBox3.Text = "NONE (Inactive)"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"NONE (Inactive)", "Current", "Digital", "Humidity", "Linear Actuator", "Temperature"})
        Me.ComboBox4.Location = New System.Drawing.Point(28, 81)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox4.TabIndex = 635
        Me.ComboBox4.Text = "NONE (Inactive)"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"NONE (Inactive)"})
        Me.ComboBox5.Location = New System.Drawing.Point(234, 111)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox5.TabIndex = 638
        Me.ComboBox5.Text = "NONE (Inactive)"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"NONE (Inactive)", "Current", "Digital", "Humidity", "Linear Actuator", "Temperature"})
        Me.ComboBox6.Location = New System.Drawing.Point(28, 111)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox6.TabIndex = 637
        Me.ComboBox6.Text = "NONE (Inactive)"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"NONE (Inactive)"})
        Me.ComboBox7.Location = New System.Drawing.Point(234, 143)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox7.TabIndex = 640
        Me.ComboBox7.Text = "NONE (Inactive)"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"NONE (Inactive)", "Current", "Digital", "Humidity", "Linear Actuator", "Temperature"})
        Me.ComboBox8.Location = New System.Drawing.Point(28, 143)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox8.TabIndex = 639
        Me.ComboBox8.Text = "NONE (Inactive)"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"NONE (Inactive)"})
        Me.ComboBox9.Location = New System.Drawing.Point(234, 173)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox9.TabIndex = 642
        Me.ComboBox9.Text = "NONE (Inactive)"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"NONE (Inactive)", "Current", "Digital", "Humidity", "Linear Actuator", "Temperature"})
        Me.ComboBox10.Location = New System.Drawing.Point(28, 173)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox10.TabIndex = 641
        Me.ComboBox10.Text = "NONE (Inactive)"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"NONE (Inactive)"})
        Me.ComboBox11.Location = New System.Drawing.Point(234, 203)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox11.TabIndex = 644
        Me.ComboBox11.Text = "NONE (Inactive)"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"NONE (Inactive)", "Current", "Digital", "Humidity", "Linear Actuator", "Temperature"})
        Me.ComboBox12.Location = New System.Drawing.Point(28, 203)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox12.TabIndex = 643
        Me.ComboBox12.Text = "NONE (Inactive)"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"NONE (Inactive)"})
        Me.ComboBox13.Location = New System.Drawing.Point(234, 233)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox13.TabIndex = 646
        Me.ComboBox13.Text = "NONE (Inactive)"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"NONE (Inactive)", "Current", "Digital", "Humidity", "Linear Actuator", "Temperature"})
        Me.ComboBox14.Location = New System.Drawing.Point(28, 233)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(200, 24)
        Me.ComboBox14.TabIndex = 645
        Me.ComboBox14.Text = "NONE (Inactive)"
        '
        'frmSensorNode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1312, 905)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmSensorNode"
        Me.Text = "Fusion Reactor: Push Notification Setup"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PubMem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PubMem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PubMem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PubMem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents IncludeSensor1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents IncludeSensor4 As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeSensor3 As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeSensor2 As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeHeader As System.Windows.Forms.CheckBox
    Friend WithEvents IncludeRelayStatus As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PubMem4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PubMem3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PubMem2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PubMem1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PacketSample As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Sensor1B As System.Windows.Forms.ComboBox
    Friend WithEvents Sensor1A As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DeviceName As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
End Class
