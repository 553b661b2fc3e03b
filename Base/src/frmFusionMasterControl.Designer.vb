<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFusionMasterControl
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
        Me.IxbelioOn = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TE_PUP_Off = New System.Windows.Forms.RadioButton()
        Me.TE_PUP_On = New System.Windows.Forms.RadioButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.IxbelioOff = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RE_PUP_Off = New System.Windows.Forms.RadioButton()
        Me.RE_PUP_On = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.ReactorOff = New System.Windows.Forms.RadioButton()
        Me.ReactorOn = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReactorEventSpeed = New System.Windows.Forms.NumericUpDown()
        Me.RebootNow = New System.Windows.Forms.Button()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RA_PUP_Off = New System.Windows.Forms.RadioButton()
        Me.RA_PUP_On = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.RDC_Off = New System.Windows.Forms.RadioButton()
        Me.RDC_On = New System.Windows.Forms.RadioButton()
        Me.ReactorRemoteSpeed = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TrapTime = New System.Windows.Forms.NumericUpDown()
        Me.Reload = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.DownloadDeviceConfig = New System.Windows.Forms.Button()
        Me.UploadDeviceConfig = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DownloadProXRMacros = New System.Windows.Forms.Button()
        Me.UploadProXRMacros = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.DownloadReactor = New System.Windows.Forms.Button()
        Me.UploadReactor = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.DownloadRemoteAccess = New System.Windows.Forms.Button()
        Me.UploadRemoteAccess = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.DownloadIxbelio = New System.Windows.Forms.Button()
        Me.UploadIxbelio = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.DownloadAll = New System.Windows.Forms.Button()
        Me.UploadAll = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.ReactorEventSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.ReactorRemoteSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrapTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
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
        Me.GroupBox23.Location = New System.Drawing.Point(12, 350)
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
        Me.LinkLabel1.Location = New System.Drawing.Point(7, 459)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(226, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Master Control Panel Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(668, 2)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'IxbelioOn
        '
        Me.IxbelioOn.AutoSize = True
        Me.IxbelioOn.Checked = True
        Me.IxbelioOn.Location = New System.Drawing.Point(8, 18)
        Me.IxbelioOn.Name = "IxbelioOn"
        Me.IxbelioOn.Size = New System.Drawing.Size(39, 17)
        Me.IxbelioOn.TabIndex = 483
        Me.IxbelioOn.TabStop = True
        Me.IxbelioOn.Text = "On"
        Me.IxbelioOn.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox16)
        Me.GroupBox1.Controls.Add(Me.GroupBox15)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 71)
        Me.GroupBox1.TabIndex = 484
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ixbelio Event Processing:"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TE_PUP_Off)
        Me.GroupBox16.Controls.Add(Me.TE_PUP_On)
        Me.GroupBox16.Location = New System.Drawing.Point(116, 22)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Size = New System.Drawing.Size(110, 42)
        Me.GroupBox16.TabIndex = 571
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Powerup Status:"
        '
        'TE_PUP_Off
        '
        Me.TE_PUP_Off.AutoSize = True
        Me.TE_PUP_Off.Location = New System.Drawing.Point(50, 18)
        Me.TE_PUP_Off.Name = "TE_PUP_Off"
        Me.TE_PUP_Off.Size = New System.Drawing.Size(39, 17)
        Me.TE_PUP_Off.TabIndex = 1
        Me.TE_PUP_Off.Text = "Off"
        Me.TE_PUP_Off.UseVisualStyleBackColor = True
        '
        'TE_PUP_On
        '
        Me.TE_PUP_On.AutoSize = True
        Me.TE_PUP_On.Checked = True
        Me.TE_PUP_On.Location = New System.Drawing.Point(8, 18)
        Me.TE_PUP_On.Name = "TE_PUP_On"
        Me.TE_PUP_On.Size = New System.Drawing.Size(39, 17)
        Me.TE_PUP_On.TabIndex = 0
        Me.TE_PUP_On.TabStop = True
        Me.TE_PUP_On.Text = "On"
        Me.TE_PUP_On.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.IxbelioOn)
        Me.GroupBox15.Controls.Add(Me.IxbelioOff)
        Me.GroupBox15.Location = New System.Drawing.Point(5, 22)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Size = New System.Drawing.Size(107, 42)
        Me.GroupBox15.TabIndex = 570
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Current Status:"
        '
        'IxbelioOff
        '
        Me.IxbelioOff.AutoSize = True
        Me.IxbelioOff.Location = New System.Drawing.Point(50, 18)
        Me.IxbelioOff.Name = "IxbelioOff"
        Me.IxbelioOff.Size = New System.Drawing.Size(39, 17)
        Me.IxbelioOff.TabIndex = 484
        Me.IxbelioOff.Text = "Off"
        Me.IxbelioOff.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox14)
        Me.GroupBox2.Controls.Add(Me.GroupBox13)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ReactorEventSpeed)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 78)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(398, 81)
        Me.GroupBox2.TabIndex = 485
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reactor Event Processing:"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RE_PUP_Off)
        Me.GroupBox14.Controls.Add(Me.RE_PUP_On)
        Me.GroupBox14.Location = New System.Drawing.Point(116, 32)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox14.Size = New System.Drawing.Size(110, 42)
        Me.GroupBox14.TabIndex = 570
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Powerup Status:"
        '
        'RE_PUP_Off
        '
        Me.RE_PUP_Off.AutoSize = True
        Me.RE_PUP_Off.Location = New System.Drawing.Point(50, 18)
        Me.RE_PUP_Off.Name = "RE_PUP_Off"
        Me.RE_PUP_Off.Size = New System.Drawing.Size(39, 17)
        Me.RE_PUP_Off.TabIndex = 1
        Me.RE_PUP_Off.Text = "Off"
        Me.RE_PUP_Off.UseVisualStyleBackColor = True
        '
        'RE_PUP_On
        '
        Me.RE_PUP_On.AutoSize = True
        Me.RE_PUP_On.Checked = True
        Me.RE_PUP_On.Location = New System.Drawing.Point(8, 18)
        Me.RE_PUP_On.Name = "RE_PUP_On"
        Me.RE_PUP_On.Size = New System.Drawing.Size(39, 17)
        Me.RE_PUP_On.TabIndex = 0
        Me.RE_PUP_On.TabStop = True
        Me.RE_PUP_On.Text = "On"
        Me.RE_PUP_On.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ReactorOff)
        Me.GroupBox13.Controls.Add(Me.ReactorOn)
        Me.GroupBox13.Location = New System.Drawing.Point(5, 32)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(107, 42)
        Me.GroupBox13.TabIndex = 569
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Current Status:"
        '
        'ReactorOff
        '
        Me.ReactorOff.AutoSize = True
        Me.ReactorOff.Location = New System.Drawing.Point(50, 18)
        Me.ReactorOff.Name = "ReactorOff"
        Me.ReactorOff.Size = New System.Drawing.Size(39, 17)
        Me.ReactorOff.TabIndex = 484
        Me.ReactorOff.Text = "Off"
        Me.ReactorOff.UseVisualStyleBackColor = True
        '
        'ReactorOn
        '
        Me.ReactorOn.AutoSize = True
        Me.ReactorOn.Checked = True
        Me.ReactorOn.Location = New System.Drawing.Point(8, 18)
        Me.ReactorOn.Name = "ReactorOn"
        Me.ReactorOn.Size = New System.Drawing.Size(39, 17)
        Me.ReactorOn.TabIndex = 483
        Me.ReactorOn.TabStop = True
        Me.ReactorOn.Text = "On"
        Me.ReactorOn.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(240, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 31)
        Me.Label2.TabIndex = 566
        Me.Label2.Text = "Reactor Event Processing Speed:  (0=Fast)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReactorEventSpeed
        '
        Me.ReactorEventSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorEventSpeed.Location = New System.Drawing.Point(273, 40)
        Me.ReactorEventSpeed.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.ReactorEventSpeed.Name = "ReactorEventSpeed"
        Me.ReactorEventSpeed.Size = New System.Drawing.Size(86, 35)
        Me.ReactorEventSpeed.TabIndex = 562
        Me.ReactorEventSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ReactorEventSpeed.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'RebootNow
        '
        Me.RebootNow.Location = New System.Drawing.Point(194, 252)
        Me.RebootNow.Name = "RebootNow"
        Me.RebootNow.Size = New System.Drawing.Size(180, 30)
        Me.RebootNow.TabIndex = 486
        Me.RebootNow.Text = "Reboot Controller"
        Me.RebootNow.UseVisualStyleBackColor = True
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(9, 298)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 46)
        Me.btnChangeMode.TabIndex = 487
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox12)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.GroupBox11)
        Me.GroupBox4.Controls.Add(Me.ReactorRemoteSpeed)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 165)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(398, 81)
        Me.GroupBox4.TabIndex = 1128
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Remote Sensor Data Collection:"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RA_PUP_Off)
        Me.GroupBox12.Controls.Add(Me.RA_PUP_On)
        Me.GroupBox12.Location = New System.Drawing.Point(116, 32)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(110, 42)
        Me.GroupBox12.TabIndex = 569
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Powerup Status:"
        '
        'RA_PUP_Off
        '
        Me.RA_PUP_Off.AutoSize = True
        Me.RA_PUP_Off.Location = New System.Drawing.Point(50, 18)
        Me.RA_PUP_Off.Name = "RA_PUP_Off"
        Me.RA_PUP_Off.Size = New System.Drawing.Size(39, 17)
        Me.RA_PUP_Off.TabIndex = 1
        Me.RA_PUP_Off.Text = "Off"
        Me.RA_PUP_Off.UseVisualStyleBackColor = True
        '
        'RA_PUP_On
        '
        Me.RA_PUP_On.AutoSize = True
        Me.RA_PUP_On.Checked = True
        Me.RA_PUP_On.Location = New System.Drawing.Point(8, 18)
        Me.RA_PUP_On.Name = "RA_PUP_On"
        Me.RA_PUP_On.Size = New System.Drawing.Size(39, 17)
        Me.RA_PUP_On.TabIndex = 0
        Me.RA_PUP_On.TabStop = True
        Me.RA_PUP_On.Text = "On"
        Me.RA_PUP_On.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(239, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 31)
        Me.Label1.TabIndex = 565
        Me.Label1.Text = "Remote Event Processing Speed:  (0=Fast)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RDC_Off)
        Me.GroupBox11.Controls.Add(Me.RDC_On)
        Me.GroupBox11.Location = New System.Drawing.Point(5, 32)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(107, 42)
        Me.GroupBox11.TabIndex = 568
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Current Status:"
        '
        'RDC_Off
        '
        Me.RDC_Off.AutoSize = True
        Me.RDC_Off.Location = New System.Drawing.Point(50, 18)
        Me.RDC_Off.Name = "RDC_Off"
        Me.RDC_Off.Size = New System.Drawing.Size(39, 17)
        Me.RDC_Off.TabIndex = 1
        Me.RDC_Off.Text = "Off"
        Me.RDC_Off.UseVisualStyleBackColor = True
        '
        'RDC_On
        '
        Me.RDC_On.AutoSize = True
        Me.RDC_On.Checked = True
        Me.RDC_On.Location = New System.Drawing.Point(8, 18)
        Me.RDC_On.Name = "RDC_On"
        Me.RDC_On.Size = New System.Drawing.Size(39, 17)
        Me.RDC_On.TabIndex = 0
        Me.RDC_On.TabStop = True
        Me.RDC_On.Text = "On"
        Me.RDC_On.UseVisualStyleBackColor = True
        '
        'ReactorRemoteSpeed
        '
        Me.ReactorRemoteSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorRemoteSpeed.Location = New System.Drawing.Point(273, 40)
        Me.ReactorRemoteSpeed.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ReactorRemoteSpeed.Name = "ReactorRemoteSpeed"
        Me.ReactorRemoteSpeed.Size = New System.Drawing.Size(86, 35)
        Me.ReactorRemoteSpeed.TabIndex = 564
        Me.ReactorRemoteSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ReactorRemoteSpeed.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TrapTime)
        Me.GroupBox3.Location = New System.Drawing.Point(247, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(160, 71)
        Me.GroupBox3.TabIndex = 1129
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sensor Trap Time (Seconds):"
        '
        'TrapTime
        '
        Me.TrapTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrapTime.Location = New System.Drawing.Point(35, 25)
        Me.TrapTime.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.TrapTime.Name = "TrapTime"
        Me.TrapTime.Size = New System.Drawing.Size(86, 35)
        Me.TrapTime.TabIndex = 564
        Me.TrapTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TrapTime.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Reload
        '
        Me.Reload.Location = New System.Drawing.Point(9, 252)
        Me.Reload.Name = "Reload"
        Me.Reload.Size = New System.Drawing.Size(179, 30)
        Me.Reload.TabIndex = 1131
        Me.Reload.Text = "Refresh Stored Reactor Settings"
        Me.Reload.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.DownloadDeviceConfig)
        Me.GroupBox5.Controls.Add(Me.UploadDeviceConfig)
        Me.GroupBox5.Location = New System.Drawing.Point(413, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(322, 50)
        Me.GroupBox5.TabIndex = 1132
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Device Configuration Settings"
        '
        'DownloadDeviceConfig
        '
        Me.DownloadDeviceConfig.Location = New System.Drawing.Point(164, 19)
        Me.DownloadDeviceConfig.Name = "DownloadDeviceConfig"
        Me.DownloadDeviceConfig.Size = New System.Drawing.Size(150, 23)
        Me.DownloadDeviceConfig.TabIndex = 1139
        Me.DownloadDeviceConfig.Text = "Download Settings"
        Me.DownloadDeviceConfig.UseVisualStyleBackColor = True
        '
        'UploadDeviceConfig
        '
        Me.UploadDeviceConfig.Location = New System.Drawing.Point(8, 19)
        Me.UploadDeviceConfig.Name = "UploadDeviceConfig"
        Me.UploadDeviceConfig.Size = New System.Drawing.Size(150, 23)
        Me.UploadDeviceConfig.TabIndex = 1138
        Me.UploadDeviceConfig.Text = "Upload Settings"
        Me.UploadDeviceConfig.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DownloadProXRMacros)
        Me.GroupBox6.Controls.Add(Me.UploadProXRMacros)
        Me.GroupBox6.Location = New System.Drawing.Point(413, 68)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(322, 50)
        Me.GroupBox6.TabIndex = 1133
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ProXR Relay Macros Configuration Settings"
        '
        'DownloadProXRMacros
        '
        Me.DownloadProXRMacros.Location = New System.Drawing.Point(164, 19)
        Me.DownloadProXRMacros.Name = "DownloadProXRMacros"
        Me.DownloadProXRMacros.Size = New System.Drawing.Size(150, 23)
        Me.DownloadProXRMacros.TabIndex = 1141
        Me.DownloadProXRMacros.Text = "Download Settings"
        Me.DownloadProXRMacros.UseVisualStyleBackColor = True
        '
        'UploadProXRMacros
        '
        Me.UploadProXRMacros.Location = New System.Drawing.Point(8, 19)
        Me.UploadProXRMacros.Name = "UploadProXRMacros"
        Me.UploadProXRMacros.Size = New System.Drawing.Size(150, 23)
        Me.UploadProXRMacros.TabIndex = 1140
        Me.UploadProXRMacros.Text = "Upload Settings"
        Me.UploadProXRMacros.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.DownloadReactor)
        Me.GroupBox7.Controls.Add(Me.UploadReactor)
        Me.GroupBox7.Location = New System.Drawing.Point(413, 126)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(322, 50)
        Me.GroupBox7.TabIndex = 1134
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Reactor Configuration Settings"
        '
        'DownloadReactor
        '
        Me.DownloadReactor.Location = New System.Drawing.Point(164, 19)
        Me.DownloadReactor.Name = "DownloadReactor"
        Me.DownloadReactor.Size = New System.Drawing.Size(150, 23)
        Me.DownloadReactor.TabIndex = 1143
        Me.DownloadReactor.Text = "Download Settings"
        Me.DownloadReactor.UseVisualStyleBackColor = True
        '
        'UploadReactor
        '
        Me.UploadReactor.Location = New System.Drawing.Point(8, 19)
        Me.UploadReactor.Name = "UploadReactor"
        Me.UploadReactor.Size = New System.Drawing.Size(150, 23)
        Me.UploadReactor.TabIndex = 1142
        Me.UploadReactor.Text = "Upload Settings"
        Me.UploadReactor.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.DownloadRemoteAccess)
        Me.GroupBox8.Controls.Add(Me.UploadRemoteAccess)
        Me.GroupBox8.Location = New System.Drawing.Point(414, 238)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(322, 50)
        Me.GroupBox8.TabIndex = 1135
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Remote Access Configuration Settings"
        '
        'DownloadRemoteAccess
        '
        Me.DownloadRemoteAccess.Location = New System.Drawing.Point(164, 19)
        Me.DownloadRemoteAccess.Name = "DownloadRemoteAccess"
        Me.DownloadRemoteAccess.Size = New System.Drawing.Size(150, 23)
        Me.DownloadRemoteAccess.TabIndex = 1143
        Me.DownloadRemoteAccess.Text = "Download Settings"
        Me.DownloadRemoteAccess.UseVisualStyleBackColor = True
        '
        'UploadRemoteAccess
        '
        Me.UploadRemoteAccess.Location = New System.Drawing.Point(8, 19)
        Me.UploadRemoteAccess.Name = "UploadRemoteAccess"
        Me.UploadRemoteAccess.Size = New System.Drawing.Size(150, 23)
        Me.UploadRemoteAccess.TabIndex = 1142
        Me.UploadRemoteAccess.Text = "Upload Settings"
        Me.UploadRemoteAccess.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.DownloadIxbelio)
        Me.GroupBox9.Controls.Add(Me.UploadIxbelio)
        Me.GroupBox9.Location = New System.Drawing.Point(413, 182)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(322, 50)
        Me.GroupBox9.TabIndex = 1136
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Ixbelio Configuration Settings"
        '
        'DownloadIxbelio
        '
        Me.DownloadIxbelio.Location = New System.Drawing.Point(164, 18)
        Me.DownloadIxbelio.Name = "DownloadIxbelio"
        Me.DownloadIxbelio.Size = New System.Drawing.Size(150, 23)
        Me.DownloadIxbelio.TabIndex = 1145
        Me.DownloadIxbelio.Text = "Download Settings"
        Me.DownloadIxbelio.UseVisualStyleBackColor = True
        '
        'UploadIxbelio
        '
        Me.UploadIxbelio.Location = New System.Drawing.Point(8, 18)
        Me.UploadIxbelio.Name = "UploadIxbelio"
        Me.UploadIxbelio.Size = New System.Drawing.Size(150, 23)
        Me.UploadIxbelio.TabIndex = 1144
        Me.UploadIxbelio.Text = "Upload Settings"
        Me.UploadIxbelio.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.DownloadAll)
        Me.GroupBox10.Controls.Add(Me.UploadAll)
        Me.GroupBox10.Location = New System.Drawing.Point(413, 294)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(322, 50)
        Me.GroupBox10.TabIndex = 1137
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "All Controller Configuration Settings (This may take a while...)"
        '
        'DownloadAll
        '
        Me.DownloadAll.Location = New System.Drawing.Point(164, 19)
        Me.DownloadAll.Name = "DownloadAll"
        Me.DownloadAll.Size = New System.Drawing.Size(150, 23)
        Me.DownloadAll.TabIndex = 1145
        Me.DownloadAll.Text = "Download Settings"
        Me.DownloadAll.UseVisualStyleBackColor = True
        '
        'UploadAll
        '
        Me.UploadAll.Location = New System.Drawing.Point(8, 19)
        Me.UploadAll.Name = "UploadAll"
        Me.UploadAll.Size = New System.Drawing.Size(150, 23)
        Me.UploadAll.TabIndex = 1144
        Me.UploadAll.Text = "Upload Settings"
        Me.UploadAll.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 284)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(365, 8)
        Me.ProgressBar1.TabIndex = 1138
        Me.ProgressBar1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmFusionMasterControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 350)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Reload)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.RebootNow)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Name = "frmFusionMasterControl"
        Me.Text = "Fusion Master Control Panel"
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.ReactorEventSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.ReactorRemoteSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.TrapTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents IxbelioOn As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents IxbelioOff As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ReactorOff As System.Windows.Forms.RadioButton
    Friend WithEvents ReactorOn As System.Windows.Forms.RadioButton
    Friend WithEvents RebootNow As System.Windows.Forms.Button
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RDC_Off As System.Windows.Forms.RadioButton
    Friend WithEvents RDC_On As System.Windows.Forms.RadioButton
    Friend WithEvents ReactorEventSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TrapTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReactorRemoteSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Reload As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadDeviceConfig As System.Windows.Forms.Button
    Friend WithEvents UploadDeviceConfig As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadProXRMacros As System.Windows.Forms.Button
    Friend WithEvents UploadProXRMacros As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadReactor As System.Windows.Forms.Button
    Friend WithEvents UploadReactor As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadRemoteAccess As System.Windows.Forms.Button
    Friend WithEvents UploadRemoteAccess As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents DownloadAll As System.Windows.Forms.Button
    Friend WithEvents UploadAll As System.Windows.Forms.Button
    Friend WithEvents DownloadIxbelio As System.Windows.Forms.Button
    Friend WithEvents UploadIxbelio As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents TE_PUP_Off As System.Windows.Forms.RadioButton
    Friend WithEvents TE_PUP_On As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents RE_PUP_Off As System.Windows.Forms.RadioButton
    Friend WithEvents RE_PUP_On As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RA_PUP_Off As System.Windows.Forms.RadioButton
    Friend WithEvents RA_PUP_On As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
End Class
