Option Strict Off
Option Explicit On
Partial Public Class frmFusionTimers
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.MinutesLabel = New System.Windows.Forms.Label
        Me.Seconds16 = New System.Windows.Forms.NumericUpDown
        Me.Minutes16 = New System.Windows.Forms.NumericUpDown
        Me.Hours16 = New System.Windows.Forms.NumericUpDown
        Me.Seconds15 = New System.Windows.Forms.NumericUpDown
        Me.Minutes15 = New System.Windows.Forms.NumericUpDown
        Me.Hours15 = New System.Windows.Forms.NumericUpDown
        Me.Seconds14 = New System.Windows.Forms.NumericUpDown
        Me.Minutes14 = New System.Windows.Forms.NumericUpDown
        Me.Hours14 = New System.Windows.Forms.NumericUpDown
        Me.Seconds13 = New System.Windows.Forms.NumericUpDown
        Me.Minutes13 = New System.Windows.Forms.NumericUpDown
        Me.Hours13 = New System.Windows.Forms.NumericUpDown
        Me.Seconds12 = New System.Windows.Forms.NumericUpDown
        Me.Minutes12 = New System.Windows.Forms.NumericUpDown
        Me.Hours12 = New System.Windows.Forms.NumericUpDown
        Me.Seconds11 = New System.Windows.Forms.NumericUpDown
        Me.Minutes11 = New System.Windows.Forms.NumericUpDown
        Me.Hours11 = New System.Windows.Forms.NumericUpDown
        Me.Seconds10 = New System.Windows.Forms.NumericUpDown
        Me.Minutes10 = New System.Windows.Forms.NumericUpDown
        Me.Hours10 = New System.Windows.Forms.NumericUpDown
        Me.Seconds9 = New System.Windows.Forms.NumericUpDown
        Me.Minutes9 = New System.Windows.Forms.NumericUpDown
        Me.Hours9 = New System.Windows.Forms.NumericUpDown
        Me.Seconds8 = New System.Windows.Forms.NumericUpDown
        Me.Minutes8 = New System.Windows.Forms.NumericUpDown
        Me.Hours8 = New System.Windows.Forms.NumericUpDown
        Me.Seconds7 = New System.Windows.Forms.NumericUpDown
        Me.Minutes7 = New System.Windows.Forms.NumericUpDown
        Me.Hours7 = New System.Windows.Forms.NumericUpDown
        Me.Seconds6 = New System.Windows.Forms.NumericUpDown
        Me.Minutes6 = New System.Windows.Forms.NumericUpDown
        Me.Hours6 = New System.Windows.Forms.NumericUpDown
        Me.Seconds5 = New System.Windows.Forms.NumericUpDown
        Me.Minutes5 = New System.Windows.Forms.NumericUpDown
        Me.Hours5 = New System.Windows.Forms.NumericUpDown
        Me.Seconds4 = New System.Windows.Forms.NumericUpDown
        Me.Minutes4 = New System.Windows.Forms.NumericUpDown
        Me.Hours4 = New System.Windows.Forms.NumericUpDown
        Me.Seconds3 = New System.Windows.Forms.NumericUpDown
        Me.Minutes3 = New System.Windows.Forms.NumericUpDown
        Me.Hours3 = New System.Windows.Forms.NumericUpDown
        Me.Seconds2 = New System.Windows.Forms.NumericUpDown
        Me.Minutes2 = New System.Windows.Forms.NumericUpDown
        Me.Hours2 = New System.Windows.Forms.NumericUpDown
        Me.SecondsLabel = New System.Windows.Forms.Label
        Me.Seconds1 = New System.Windows.Forms.NumericUpDown
        Me.HoursLabel = New System.Windows.Forms.Label
        Me.Minutes1 = New System.Windows.Forms.NumericUpDown
        Me.Hours1 = New System.Windows.Forms.NumericUpDown
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ConstantEvent1 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.CurrentTime1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.CurrentTime16 = New System.Windows.Forms.Label
        Me.CurrentTime15 = New System.Windows.Forms.Label
        Me.CurrentTime14 = New System.Windows.Forms.Label
        Me.CurrentTime13 = New System.Windows.Forms.Label
        Me.CurrentTime12 = New System.Windows.Forms.Label
        Me.CurrentTime11 = New System.Windows.Forms.Label
        Me.CurrentTime10 = New System.Windows.Forms.Label
        Me.CurrentTime9 = New System.Windows.Forms.Label
        Me.CurrentTime8 = New System.Windows.Forms.Label
        Me.CurrentTime7 = New System.Windows.Forms.Label
        Me.CurrentTime6 = New System.Windows.Forms.Label
        Me.CurrentTime5 = New System.Windows.Forms.Label
        Me.CurrentTime4 = New System.Windows.Forms.Label
        Me.CurrentTime3 = New System.Windows.Forms.Label
        Me.CurrentTime2 = New System.Windows.Forms.Label
        Me.TriggerTimer16 = New System.Windows.Forms.Button
        Me.TriggerTimer15 = New System.Windows.Forms.Button
        Me.TriggerTimer14 = New System.Windows.Forms.Button
        Me.TriggerTimer13 = New System.Windows.Forms.Button
        Me.TriggerTimer12 = New System.Windows.Forms.Button
        Me.TriggerTimer11 = New System.Windows.Forms.Button
        Me.TriggerTimer10 = New System.Windows.Forms.Button
        Me.TriggerTimer9 = New System.Windows.Forms.Button
        Me.TriggerTimer8 = New System.Windows.Forms.Button
        Me.TriggerTimer7 = New System.Windows.Forms.Button
        Me.TriggerTimer6 = New System.Windows.Forms.Button
        Me.TriggerTimer5 = New System.Windows.Forms.Button
        Me.TriggerTimer4 = New System.Windows.Forms.Button
        Me.TriggerTimer3 = New System.Windows.Forms.Button
        Me.TriggerTimer2 = New System.Windows.Forms.Button
        Me.TriggerTimer1 = New System.Windows.Forms.Button
        Me.ConstantEvent16 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent15 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent14 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent13 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent12 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent11 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent10 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent9 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent8 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent7 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent6 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent5 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent4 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent3 = New System.Windows.Forms.ComboBox
        Me.ConstantEvent2 = New System.Windows.Forms.ComboBox
        Me.EndEvent1 = New System.Windows.Forms.ComboBox
        Me.EndEvent2 = New System.Windows.Forms.ComboBox
        Me.EndEvent3 = New System.Windows.Forms.ComboBox
        Me.EndEvent4 = New System.Windows.Forms.ComboBox
        Me.EndEvent5 = New System.Windows.Forms.ComboBox
        Me.EndEvent6 = New System.Windows.Forms.ComboBox
        Me.EndEvent7 = New System.Windows.Forms.ComboBox
        Me.EndEvent8 = New System.Windows.Forms.ComboBox
        Me.EndEvent9 = New System.Windows.Forms.ComboBox
        Me.EndEvent10 = New System.Windows.Forms.ComboBox
        Me.EndEvent11 = New System.Windows.Forms.ComboBox
        Me.EndEvent12 = New System.Windows.Forms.ComboBox
        Me.EndEvent13 = New System.Windows.Forms.ComboBox
        Me.EndEvent14 = New System.Windows.Forms.ComboBox
        Me.EndEvent15 = New System.Windows.Forms.ComboBox
        Me.EndEvent16 = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CancelTimer16 = New System.Windows.Forms.Button
        Me.CancelTimer15 = New System.Windows.Forms.Button
        Me.CancelTimer14 = New System.Windows.Forms.Button
        Me.CancelTimer13 = New System.Windows.Forms.Button
        Me.CancelTimer12 = New System.Windows.Forms.Button
        Me.CancelTimer11 = New System.Windows.Forms.Button
        Me.CancelTimer10 = New System.Windows.Forms.Button
        Me.CancelTimer9 = New System.Windows.Forms.Button
        Me.CancelTimer8 = New System.Windows.Forms.Button
        Me.CancelTimer7 = New System.Windows.Forms.Button
        Me.CancelTimer6 = New System.Windows.Forms.Button
        Me.CancelTimer5 = New System.Windows.Forms.Button
        Me.CancelTimer4 = New System.Windows.Forms.Button
        Me.CancelTimer3 = New System.Windows.Forms.Button
        Me.CancelTimer2 = New System.Windows.Forms.Button
        Me.CancelTimer1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DetailMap = New System.Windows.Forms.Button
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Relay32 = New System.Windows.Forms.Label
        Me.GiveControl = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Relay16 = New System.Windows.Forms.Label
        Me.Relay31 = New System.Windows.Forms.Label
        Me.Relay15 = New System.Windows.Forms.Label
        Me.Relay30 = New System.Windows.Forms.Label
        Me.Relay14 = New System.Windows.Forms.Label
        Me.Relay29 = New System.Windows.Forms.Label
        Me.Relay13 = New System.Windows.Forms.Label
        Me.Relay28 = New System.Windows.Forms.Label
        Me.Relay12 = New System.Windows.Forms.Label
        Me.Relay27 = New System.Windows.Forms.Label
        Me.Relay11 = New System.Windows.Forms.Label
        Me.Relay26 = New System.Windows.Forms.Label
        Me.Relay10 = New System.Windows.Forms.Label
        Me.Relay25 = New System.Windows.Forms.Label
        Me.Relay9 = New System.Windows.Forms.Label
        Me.Relay24 = New System.Windows.Forms.Label
        Me.Relay8 = New System.Windows.Forms.Label
        Me.Relay23 = New System.Windows.Forms.Label
        Me.Relay7 = New System.Windows.Forms.Label
        Me.Relay22 = New System.Windows.Forms.Label
        Me.Relay6 = New System.Windows.Forms.Label
        Me.Relay21 = New System.Windows.Forms.Label
        Me.Relay5 = New System.Windows.Forms.Label
        Me.Relay20 = New System.Windows.Forms.Label
        Me.Relay4 = New System.Windows.Forms.Label
        Me.Relay19 = New System.Windows.Forms.Label
        Me.Relay3 = New System.Windows.Forms.Label
        Me.Relay18 = New System.Windows.Forms.Label
        Me.Relay2 = New System.Windows.Forms.Label
        Me.Relay17 = New System.Windows.Forms.Label
        Me.Relay1 = New System.Windows.Forms.Label
        Me.IxbelioOn = New System.Windows.Forms.Label
        Me.ReactorOn = New System.Windows.Forms.Label
        Me.ProXROn = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.IxbelioControlled = New System.Windows.Forms.Label
        Me.ProXRControlled = New System.Windows.Forms.Label
        Me.ReactorControlled = New System.Windows.Forms.Label
        Me.MaskAND_On = New System.Windows.Forms.Label
        Me.MaskOR_On = New System.Windows.Forms.Label
        Me.MaskOR_Off = New System.Windows.Forms.Label
        Me.MaskAND_Off = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        CType(Me.Seconds16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seconds1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hours1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GiveControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'MinutesLabel
        '
        Me.MinutesLabel.BackColor = System.Drawing.Color.Transparent
        Me.MinutesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutesLabel.Location = New System.Drawing.Point(111, 31)
        Me.MinutesLabel.Name = "MinutesLabel"
        Me.MinutesLabel.Size = New System.Drawing.Size(60, 21)
        Me.MinutesLabel.TabIndex = 786
        Me.MinutesLabel.Text = "Minutes"
        Me.MinutesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Seconds16
        '
        Me.Seconds16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds16.Location = New System.Drawing.Point(177, 579)
        Me.Seconds16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds16.Name = "Seconds16"
        Me.Seconds16.Size = New System.Drawing.Size(60, 29)
        Me.Seconds16.TabIndex = 833
        Me.Seconds16.Tag = "16"
        Me.Seconds16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes16
        '
        Me.Minutes16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes16.Location = New System.Drawing.Point(111, 579)
        Me.Minutes16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes16.Name = "Minutes16"
        Me.Minutes16.Size = New System.Drawing.Size(60, 29)
        Me.Minutes16.TabIndex = 832
        Me.Minutes16.Tag = "16"
        Me.Minutes16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours16
        '
        Me.Hours16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours16.Location = New System.Drawing.Point(45, 579)
        Me.Hours16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours16.Name = "Hours16"
        Me.Hours16.Size = New System.Drawing.Size(60, 29)
        Me.Hours16.TabIndex = 831
        Me.Hours16.Tag = "16"
        Me.Hours16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds15
        '
        Me.Seconds15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds15.Location = New System.Drawing.Point(177, 544)
        Me.Seconds15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds15.Name = "Seconds15"
        Me.Seconds15.Size = New System.Drawing.Size(60, 29)
        Me.Seconds15.TabIndex = 830
        Me.Seconds15.Tag = "15"
        Me.Seconds15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes15
        '
        Me.Minutes15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes15.Location = New System.Drawing.Point(111, 544)
        Me.Minutes15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes15.Name = "Minutes15"
        Me.Minutes15.Size = New System.Drawing.Size(60, 29)
        Me.Minutes15.TabIndex = 829
        Me.Minutes15.Tag = "15"
        Me.Minutes15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours15
        '
        Me.Hours15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours15.Location = New System.Drawing.Point(45, 544)
        Me.Hours15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours15.Name = "Hours15"
        Me.Hours15.Size = New System.Drawing.Size(60, 29)
        Me.Hours15.TabIndex = 828
        Me.Hours15.Tag = "15"
        Me.Hours15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds14
        '
        Me.Seconds14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds14.Location = New System.Drawing.Point(177, 509)
        Me.Seconds14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds14.Name = "Seconds14"
        Me.Seconds14.Size = New System.Drawing.Size(60, 29)
        Me.Seconds14.TabIndex = 827
        Me.Seconds14.Tag = "14"
        Me.Seconds14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes14
        '
        Me.Minutes14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes14.Location = New System.Drawing.Point(111, 509)
        Me.Minutes14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes14.Name = "Minutes14"
        Me.Minutes14.Size = New System.Drawing.Size(60, 29)
        Me.Minutes14.TabIndex = 826
        Me.Minutes14.Tag = "14"
        Me.Minutes14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours14
        '
        Me.Hours14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours14.Location = New System.Drawing.Point(45, 509)
        Me.Hours14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours14.Name = "Hours14"
        Me.Hours14.Size = New System.Drawing.Size(60, 29)
        Me.Hours14.TabIndex = 825
        Me.Hours14.Tag = "14"
        Me.Hours14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds13
        '
        Me.Seconds13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds13.Location = New System.Drawing.Point(177, 474)
        Me.Seconds13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds13.Name = "Seconds13"
        Me.Seconds13.Size = New System.Drawing.Size(60, 29)
        Me.Seconds13.TabIndex = 824
        Me.Seconds13.Tag = "13"
        Me.Seconds13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes13
        '
        Me.Minutes13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes13.Location = New System.Drawing.Point(111, 474)
        Me.Minutes13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes13.Name = "Minutes13"
        Me.Minutes13.Size = New System.Drawing.Size(60, 29)
        Me.Minutes13.TabIndex = 823
        Me.Minutes13.Tag = "13"
        Me.Minutes13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours13
        '
        Me.Hours13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours13.Location = New System.Drawing.Point(45, 474)
        Me.Hours13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours13.Name = "Hours13"
        Me.Hours13.Size = New System.Drawing.Size(60, 29)
        Me.Hours13.TabIndex = 822
        Me.Hours13.Tag = "13"
        Me.Hours13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds12
        '
        Me.Seconds12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds12.Location = New System.Drawing.Point(177, 439)
        Me.Seconds12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds12.Name = "Seconds12"
        Me.Seconds12.Size = New System.Drawing.Size(60, 29)
        Me.Seconds12.TabIndex = 821
        Me.Seconds12.Tag = "12"
        Me.Seconds12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes12
        '
        Me.Minutes12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes12.Location = New System.Drawing.Point(111, 439)
        Me.Minutes12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes12.Name = "Minutes12"
        Me.Minutes12.Size = New System.Drawing.Size(60, 29)
        Me.Minutes12.TabIndex = 820
        Me.Minutes12.Tag = "12"
        Me.Minutes12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours12
        '
        Me.Hours12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours12.Location = New System.Drawing.Point(45, 439)
        Me.Hours12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours12.Name = "Hours12"
        Me.Hours12.Size = New System.Drawing.Size(60, 29)
        Me.Hours12.TabIndex = 819
        Me.Hours12.Tag = "12"
        Me.Hours12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds11
        '
        Me.Seconds11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds11.Location = New System.Drawing.Point(177, 404)
        Me.Seconds11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds11.Name = "Seconds11"
        Me.Seconds11.Size = New System.Drawing.Size(60, 29)
        Me.Seconds11.TabIndex = 818
        Me.Seconds11.Tag = "11"
        Me.Seconds11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes11
        '
        Me.Minutes11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes11.Location = New System.Drawing.Point(111, 404)
        Me.Minutes11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes11.Name = "Minutes11"
        Me.Minutes11.Size = New System.Drawing.Size(60, 29)
        Me.Minutes11.TabIndex = 817
        Me.Minutes11.Tag = "11"
        Me.Minutes11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours11
        '
        Me.Hours11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours11.Location = New System.Drawing.Point(45, 404)
        Me.Hours11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours11.Name = "Hours11"
        Me.Hours11.Size = New System.Drawing.Size(60, 29)
        Me.Hours11.TabIndex = 816
        Me.Hours11.Tag = "11"
        Me.Hours11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds10
        '
        Me.Seconds10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds10.Location = New System.Drawing.Point(177, 369)
        Me.Seconds10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds10.Name = "Seconds10"
        Me.Seconds10.Size = New System.Drawing.Size(60, 29)
        Me.Seconds10.TabIndex = 815
        Me.Seconds10.Tag = "10"
        Me.Seconds10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes10
        '
        Me.Minutes10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes10.Location = New System.Drawing.Point(111, 369)
        Me.Minutes10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes10.Name = "Minutes10"
        Me.Minutes10.Size = New System.Drawing.Size(60, 29)
        Me.Minutes10.TabIndex = 814
        Me.Minutes10.Tag = "10"
        Me.Minutes10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours10
        '
        Me.Hours10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours10.Location = New System.Drawing.Point(45, 369)
        Me.Hours10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours10.Name = "Hours10"
        Me.Hours10.Size = New System.Drawing.Size(60, 29)
        Me.Hours10.TabIndex = 813
        Me.Hours10.Tag = "10"
        Me.Hours10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds9
        '
        Me.Seconds9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds9.Location = New System.Drawing.Point(177, 334)
        Me.Seconds9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds9.Name = "Seconds9"
        Me.Seconds9.Size = New System.Drawing.Size(60, 29)
        Me.Seconds9.TabIndex = 812
        Me.Seconds9.Tag = "9"
        Me.Seconds9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes9
        '
        Me.Minutes9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes9.Location = New System.Drawing.Point(111, 334)
        Me.Minutes9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes9.Name = "Minutes9"
        Me.Minutes9.Size = New System.Drawing.Size(60, 29)
        Me.Minutes9.TabIndex = 811
        Me.Minutes9.Tag = "9"
        Me.Minutes9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours9
        '
        Me.Hours9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours9.Location = New System.Drawing.Point(45, 334)
        Me.Hours9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours9.Name = "Hours9"
        Me.Hours9.Size = New System.Drawing.Size(60, 29)
        Me.Hours9.TabIndex = 810
        Me.Hours9.Tag = "9"
        Me.Hours9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds8
        '
        Me.Seconds8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds8.Location = New System.Drawing.Point(177, 299)
        Me.Seconds8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds8.Name = "Seconds8"
        Me.Seconds8.Size = New System.Drawing.Size(60, 29)
        Me.Seconds8.TabIndex = 809
        Me.Seconds8.Tag = "8"
        Me.Seconds8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes8
        '
        Me.Minutes8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes8.Location = New System.Drawing.Point(111, 299)
        Me.Minutes8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes8.Name = "Minutes8"
        Me.Minutes8.Size = New System.Drawing.Size(60, 29)
        Me.Minutes8.TabIndex = 808
        Me.Minutes8.Tag = "8"
        Me.Minutes8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours8
        '
        Me.Hours8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours8.Location = New System.Drawing.Point(45, 299)
        Me.Hours8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours8.Name = "Hours8"
        Me.Hours8.Size = New System.Drawing.Size(60, 29)
        Me.Hours8.TabIndex = 807
        Me.Hours8.Tag = "8"
        Me.Hours8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds7
        '
        Me.Seconds7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds7.Location = New System.Drawing.Point(177, 264)
        Me.Seconds7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds7.Name = "Seconds7"
        Me.Seconds7.Size = New System.Drawing.Size(60, 29)
        Me.Seconds7.TabIndex = 806
        Me.Seconds7.Tag = "7"
        Me.Seconds7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes7
        '
        Me.Minutes7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes7.Location = New System.Drawing.Point(111, 264)
        Me.Minutes7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes7.Name = "Minutes7"
        Me.Minutes7.Size = New System.Drawing.Size(60, 29)
        Me.Minutes7.TabIndex = 805
        Me.Minutes7.Tag = "7"
        Me.Minutes7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours7
        '
        Me.Hours7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours7.Location = New System.Drawing.Point(45, 264)
        Me.Hours7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours7.Name = "Hours7"
        Me.Hours7.Size = New System.Drawing.Size(60, 29)
        Me.Hours7.TabIndex = 804
        Me.Hours7.Tag = "7"
        Me.Hours7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds6
        '
        Me.Seconds6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds6.Location = New System.Drawing.Point(177, 229)
        Me.Seconds6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds6.Name = "Seconds6"
        Me.Seconds6.Size = New System.Drawing.Size(60, 29)
        Me.Seconds6.TabIndex = 803
        Me.Seconds6.Tag = "6"
        Me.Seconds6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes6
        '
        Me.Minutes6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes6.Location = New System.Drawing.Point(111, 229)
        Me.Minutes6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes6.Name = "Minutes6"
        Me.Minutes6.Size = New System.Drawing.Size(60, 29)
        Me.Minutes6.TabIndex = 802
        Me.Minutes6.Tag = "6"
        Me.Minutes6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours6
        '
        Me.Hours6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours6.Location = New System.Drawing.Point(45, 229)
        Me.Hours6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours6.Name = "Hours6"
        Me.Hours6.Size = New System.Drawing.Size(60, 29)
        Me.Hours6.TabIndex = 801
        Me.Hours6.Tag = "6"
        Me.Hours6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds5
        '
        Me.Seconds5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds5.Location = New System.Drawing.Point(177, 194)
        Me.Seconds5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds5.Name = "Seconds5"
        Me.Seconds5.Size = New System.Drawing.Size(60, 29)
        Me.Seconds5.TabIndex = 800
        Me.Seconds5.Tag = "5"
        Me.Seconds5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes5
        '
        Me.Minutes5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes5.Location = New System.Drawing.Point(111, 194)
        Me.Minutes5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes5.Name = "Minutes5"
        Me.Minutes5.Size = New System.Drawing.Size(60, 29)
        Me.Minutes5.TabIndex = 799
        Me.Minutes5.Tag = "5"
        Me.Minutes5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours5
        '
        Me.Hours5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours5.Location = New System.Drawing.Point(45, 194)
        Me.Hours5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours5.Name = "Hours5"
        Me.Hours5.Size = New System.Drawing.Size(60, 29)
        Me.Hours5.TabIndex = 798
        Me.Hours5.Tag = "5"
        Me.Hours5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds4
        '
        Me.Seconds4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds4.Location = New System.Drawing.Point(177, 159)
        Me.Seconds4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds4.Name = "Seconds4"
        Me.Seconds4.Size = New System.Drawing.Size(60, 29)
        Me.Seconds4.TabIndex = 797
        Me.Seconds4.Tag = "4"
        Me.Seconds4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes4
        '
        Me.Minutes4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes4.Location = New System.Drawing.Point(111, 159)
        Me.Minutes4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes4.Name = "Minutes4"
        Me.Minutes4.Size = New System.Drawing.Size(60, 29)
        Me.Minutes4.TabIndex = 796
        Me.Minutes4.Tag = "4"
        Me.Minutes4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours4
        '
        Me.Hours4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours4.Location = New System.Drawing.Point(45, 159)
        Me.Hours4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours4.Name = "Hours4"
        Me.Hours4.Size = New System.Drawing.Size(60, 29)
        Me.Hours4.TabIndex = 795
        Me.Hours4.Tag = "4"
        Me.Hours4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds3
        '
        Me.Seconds3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds3.Location = New System.Drawing.Point(177, 124)
        Me.Seconds3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds3.Name = "Seconds3"
        Me.Seconds3.Size = New System.Drawing.Size(60, 29)
        Me.Seconds3.TabIndex = 794
        Me.Seconds3.Tag = "3"
        Me.Seconds3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes3
        '
        Me.Minutes3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes3.Location = New System.Drawing.Point(111, 124)
        Me.Minutes3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes3.Name = "Minutes3"
        Me.Minutes3.Size = New System.Drawing.Size(60, 29)
        Me.Minutes3.TabIndex = 793
        Me.Minutes3.Tag = "3"
        Me.Minutes3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours3
        '
        Me.Hours3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours3.Location = New System.Drawing.Point(45, 124)
        Me.Hours3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours3.Name = "Hours3"
        Me.Hours3.Size = New System.Drawing.Size(60, 29)
        Me.Hours3.TabIndex = 792
        Me.Hours3.Tag = "3"
        Me.Hours3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Seconds2
        '
        Me.Seconds2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds2.Location = New System.Drawing.Point(177, 89)
        Me.Seconds2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds2.Name = "Seconds2"
        Me.Seconds2.Size = New System.Drawing.Size(60, 29)
        Me.Seconds2.TabIndex = 791
        Me.Seconds2.Tag = "2"
        Me.Seconds2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Minutes2
        '
        Me.Minutes2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes2.Location = New System.Drawing.Point(111, 89)
        Me.Minutes2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes2.Name = "Minutes2"
        Me.Minutes2.Size = New System.Drawing.Size(60, 29)
        Me.Minutes2.TabIndex = 790
        Me.Minutes2.Tag = "2"
        Me.Minutes2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours2
        '
        Me.Hours2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours2.Location = New System.Drawing.Point(45, 89)
        Me.Hours2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours2.Name = "Hours2"
        Me.Hours2.Size = New System.Drawing.Size(60, 29)
        Me.Hours2.TabIndex = 789
        Me.Hours2.Tag = "2"
        Me.Hours2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SecondsLabel
        '
        Me.SecondsLabel.BackColor = System.Drawing.Color.Transparent
        Me.SecondsLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondsLabel.Location = New System.Drawing.Point(177, 31)
        Me.SecondsLabel.Name = "SecondsLabel"
        Me.SecondsLabel.Size = New System.Drawing.Size(60, 19)
        Me.SecondsLabel.TabIndex = 788
        Me.SecondsLabel.Text = "Seconds"
        Me.SecondsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Seconds1
        '
        Me.Seconds1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Seconds1.Location = New System.Drawing.Point(177, 54)
        Me.Seconds1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Seconds1.Name = "Seconds1"
        Me.Seconds1.Size = New System.Drawing.Size(60, 29)
        Me.Seconds1.TabIndex = 787
        Me.Seconds1.Tag = "1"
        Me.Seconds1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HoursLabel
        '
        Me.HoursLabel.BackColor = System.Drawing.Color.Transparent
        Me.HoursLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursLabel.Location = New System.Drawing.Point(45, 31)
        Me.HoursLabel.Name = "HoursLabel"
        Me.HoursLabel.Size = New System.Drawing.Size(60, 21)
        Me.HoursLabel.TabIndex = 785
        Me.HoursLabel.Text = "Hours"
        Me.HoursLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Minutes1
        '
        Me.Minutes1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Minutes1.Location = New System.Drawing.Point(111, 54)
        Me.Minutes1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Minutes1.Name = "Minutes1"
        Me.Minutes1.Size = New System.Drawing.Size(60, 29)
        Me.Minutes1.TabIndex = 784
        Me.Minutes1.Tag = "1"
        Me.Minutes1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Hours1
        '
        Me.Hours1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hours1.Location = New System.Drawing.Point(45, 54)
        Me.Hours1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Hours1.Name = "Hours1"
        Me.Hours1.Size = New System.Drawing.Size(60, 29)
        Me.Hours1.TabIndex = 783
        Me.Hours1.Tag = "1"
        Me.Hours1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(17, 583)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(22, 21)
        Me.Label155.TabIndex = 850
        Me.Label155.Text = "16"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(17, 548)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(22, 21)
        Me.Label145.TabIndex = 849
        Me.Label145.Text = "15"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(17, 513)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(22, 21)
        Me.Label135.TabIndex = 848
        Me.Label135.Text = "14"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(17, 478)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(22, 21)
        Me.Label125.TabIndex = 847
        Me.Label125.Text = "13"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(17, 443)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(22, 21)
        Me.Label115.TabIndex = 846
        Me.Label115.Text = "12"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(17, 408)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(22, 21)
        Me.Label105.TabIndex = 845
        Me.Label105.Text = "11"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(17, 373)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(22, 21)
        Me.Label95.TabIndex = 844
        Me.Label95.Text = "10"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(17, 338)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(22, 21)
        Me.Label85.TabIndex = 843
        Me.Label85.Text = "9"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(17, 303)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(22, 21)
        Me.Label75.TabIndex = 842
        Me.Label75.Text = "8"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(17, 268)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(22, 21)
        Me.Label65.TabIndex = 841
        Me.Label65.Text = "7"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(17, 233)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 21)
        Me.Label55.TabIndex = 840
        Me.Label55.Text = "6"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(17, 198)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(22, 21)
        Me.Label45.TabIndex = 839
        Me.Label45.Text = "5"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(17, 163)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 21)
        Me.Label35.TabIndex = 838
        Me.Label35.Text = "4"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(17, 128)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 21)
        Me.Label25.TabIndex = 837
        Me.Label25.Text = "3"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(17, 93)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(22, 21)
        Me.Label15.TabIndex = 836
        Me.Label15.Text = "2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 21)
        Me.Label1.TabIndex = 835
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 21)
        Me.Label2.TabIndex = 851
        Me.Label2.Text = "Timer"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(195, 21)
        Me.Label3.TabIndex = 852
        Me.Label3.Text = "Time when Triggered"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(188, 615)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(441, 21)
        Me.Label4.TabIndex = 853
        Me.Label4.Text = "Timers Always Count Down to 0 Hours, 0 Minutes, 0 Seconds then Stop"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'ConstantEvent1
        '
        Me.ConstantEvent1.DropDownWidth = 200
        Me.ConstantEvent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent1.FormattingEnabled = True
        Me.ConstantEvent1.Location = New System.Drawing.Point(249, 61)
        Me.ConstantEvent1.Name = "ConstantEvent1"
        Me.ConstantEvent1.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent1.TabIndex = 854
        Me.ConstantEvent1.Tag = "1"
        Me.ConstantEvent1.Text = "Do Nothing"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(246, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(208, 21)
        Me.Label5.TabIndex = 855
        Me.Label5.Text = "Event Triggered Every Second"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(467, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(215, 21)
        Me.Label6.TabIndex = 856
        Me.Label6.Text = "Event Triggered when Timer Expires"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime1
        '
        Me.CurrentTime1.BackColor = System.Drawing.Color.White
        Me.CurrentTime1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime1.Location = New System.Drawing.Point(688, 55)
        Me.CurrentTime1.Name = "CurrentTime1"
        Me.CurrentTime1.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime1.TabIndex = 858
        Me.CurrentTime1.Text = "00:00:00"
        Me.CurrentTime1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(688, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 21)
        Me.Label7.TabIndex = 859
        Me.Label7.Text = "Current Time"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime16
        '
        Me.CurrentTime16.BackColor = System.Drawing.Color.White
        Me.CurrentTime16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime16.Location = New System.Drawing.Point(688, 579)
        Me.CurrentTime16.Name = "CurrentTime16"
        Me.CurrentTime16.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime16.TabIndex = 874
        Me.CurrentTime16.Text = "00:00:00"
        Me.CurrentTime16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime15
        '
        Me.CurrentTime15.BackColor = System.Drawing.Color.White
        Me.CurrentTime15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime15.Location = New System.Drawing.Point(688, 544)
        Me.CurrentTime15.Name = "CurrentTime15"
        Me.CurrentTime15.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime15.TabIndex = 873
        Me.CurrentTime15.Text = "00:00:00"
        Me.CurrentTime15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime14
        '
        Me.CurrentTime14.BackColor = System.Drawing.Color.White
        Me.CurrentTime14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime14.Location = New System.Drawing.Point(688, 509)
        Me.CurrentTime14.Name = "CurrentTime14"
        Me.CurrentTime14.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime14.TabIndex = 872
        Me.CurrentTime14.Text = "00:00:00"
        Me.CurrentTime14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime13
        '
        Me.CurrentTime13.BackColor = System.Drawing.Color.White
        Me.CurrentTime13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime13.Location = New System.Drawing.Point(688, 474)
        Me.CurrentTime13.Name = "CurrentTime13"
        Me.CurrentTime13.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime13.TabIndex = 871
        Me.CurrentTime13.Text = "00:00:00"
        Me.CurrentTime13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime12
        '
        Me.CurrentTime12.BackColor = System.Drawing.Color.White
        Me.CurrentTime12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime12.Location = New System.Drawing.Point(688, 439)
        Me.CurrentTime12.Name = "CurrentTime12"
        Me.CurrentTime12.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime12.TabIndex = 870
        Me.CurrentTime12.Text = "00:00:00"
        Me.CurrentTime12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime11
        '
        Me.CurrentTime11.BackColor = System.Drawing.Color.White
        Me.CurrentTime11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime11.Location = New System.Drawing.Point(688, 404)
        Me.CurrentTime11.Name = "CurrentTime11"
        Me.CurrentTime11.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime11.TabIndex = 869
        Me.CurrentTime11.Text = "00:00:00"
        Me.CurrentTime11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime10
        '
        Me.CurrentTime10.BackColor = System.Drawing.Color.White
        Me.CurrentTime10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime10.Location = New System.Drawing.Point(688, 369)
        Me.CurrentTime10.Name = "CurrentTime10"
        Me.CurrentTime10.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime10.TabIndex = 868
        Me.CurrentTime10.Text = "00:00:00"
        Me.CurrentTime10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime9
        '
        Me.CurrentTime9.BackColor = System.Drawing.Color.White
        Me.CurrentTime9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime9.Location = New System.Drawing.Point(688, 334)
        Me.CurrentTime9.Name = "CurrentTime9"
        Me.CurrentTime9.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime9.TabIndex = 867
        Me.CurrentTime9.Text = "00:00:00"
        Me.CurrentTime9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime8
        '
        Me.CurrentTime8.BackColor = System.Drawing.Color.White
        Me.CurrentTime8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime8.Location = New System.Drawing.Point(688, 299)
        Me.CurrentTime8.Name = "CurrentTime8"
        Me.CurrentTime8.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime8.TabIndex = 866
        Me.CurrentTime8.Text = "00:00:00"
        Me.CurrentTime8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime7
        '
        Me.CurrentTime7.BackColor = System.Drawing.Color.White
        Me.CurrentTime7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime7.Location = New System.Drawing.Point(688, 264)
        Me.CurrentTime7.Name = "CurrentTime7"
        Me.CurrentTime7.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime7.TabIndex = 865
        Me.CurrentTime7.Text = "00:00:00"
        Me.CurrentTime7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime6
        '
        Me.CurrentTime6.BackColor = System.Drawing.Color.White
        Me.CurrentTime6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime6.Location = New System.Drawing.Point(688, 229)
        Me.CurrentTime6.Name = "CurrentTime6"
        Me.CurrentTime6.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime6.TabIndex = 864
        Me.CurrentTime6.Text = "00:00:00"
        Me.CurrentTime6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime5
        '
        Me.CurrentTime5.BackColor = System.Drawing.Color.White
        Me.CurrentTime5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime5.Location = New System.Drawing.Point(688, 194)
        Me.CurrentTime5.Name = "CurrentTime5"
        Me.CurrentTime5.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime5.TabIndex = 863
        Me.CurrentTime5.Text = "00:00:00"
        Me.CurrentTime5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime4
        '
        Me.CurrentTime4.BackColor = System.Drawing.Color.White
        Me.CurrentTime4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime4.Location = New System.Drawing.Point(688, 159)
        Me.CurrentTime4.Name = "CurrentTime4"
        Me.CurrentTime4.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime4.TabIndex = 862
        Me.CurrentTime4.Text = "00:00:00"
        Me.CurrentTime4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime3
        '
        Me.CurrentTime3.BackColor = System.Drawing.Color.White
        Me.CurrentTime3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime3.Location = New System.Drawing.Point(688, 124)
        Me.CurrentTime3.Name = "CurrentTime3"
        Me.CurrentTime3.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime3.TabIndex = 861
        Me.CurrentTime3.Text = "00:00:00"
        Me.CurrentTime3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime2
        '
        Me.CurrentTime2.BackColor = System.Drawing.Color.White
        Me.CurrentTime2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime2.Location = New System.Drawing.Point(688, 89)
        Me.CurrentTime2.Name = "CurrentTime2"
        Me.CurrentTime2.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime2.TabIndex = 860
        Me.CurrentTime2.Text = "00:00:00"
        Me.CurrentTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerTimer16
        '
        Me.TriggerTimer16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer16.Location = New System.Drawing.Point(780, 579)
        Me.TriggerTimer16.Name = "TriggerTimer16"
        Me.TriggerTimer16.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer16.TabIndex = 890
        Me.TriggerTimer16.Tag = "16"
        Me.TriggerTimer16.Text = "Trigger Timer 16"
        Me.TriggerTimer16.UseVisualStyleBackColor = True
        '
        'TriggerTimer15
        '
        Me.TriggerTimer15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer15.Location = New System.Drawing.Point(780, 544)
        Me.TriggerTimer15.Name = "TriggerTimer15"
        Me.TriggerTimer15.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer15.TabIndex = 889
        Me.TriggerTimer15.Tag = "15"
        Me.TriggerTimer15.Text = "Trigger Timer 15"
        Me.TriggerTimer15.UseVisualStyleBackColor = True
        '
        'TriggerTimer14
        '
        Me.TriggerTimer14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer14.Location = New System.Drawing.Point(780, 509)
        Me.TriggerTimer14.Name = "TriggerTimer14"
        Me.TriggerTimer14.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer14.TabIndex = 888
        Me.TriggerTimer14.Tag = "14"
        Me.TriggerTimer14.Text = "Trigger Timer 14"
        Me.TriggerTimer14.UseVisualStyleBackColor = True
        '
        'TriggerTimer13
        '
        Me.TriggerTimer13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer13.Location = New System.Drawing.Point(780, 474)
        Me.TriggerTimer13.Name = "TriggerTimer13"
        Me.TriggerTimer13.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer13.TabIndex = 887
        Me.TriggerTimer13.Tag = "13"
        Me.TriggerTimer13.Text = "Trigger Timer 13"
        Me.TriggerTimer13.UseVisualStyleBackColor = True
        '
        'TriggerTimer12
        '
        Me.TriggerTimer12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer12.Location = New System.Drawing.Point(780, 439)
        Me.TriggerTimer12.Name = "TriggerTimer12"
        Me.TriggerTimer12.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer12.TabIndex = 886
        Me.TriggerTimer12.Tag = "12"
        Me.TriggerTimer12.Text = "Trigger Timer 12"
        Me.TriggerTimer12.UseVisualStyleBackColor = True
        '
        'TriggerTimer11
        '
        Me.TriggerTimer11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer11.Location = New System.Drawing.Point(780, 404)
        Me.TriggerTimer11.Name = "TriggerTimer11"
        Me.TriggerTimer11.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer11.TabIndex = 885
        Me.TriggerTimer11.Tag = "11"
        Me.TriggerTimer11.Text = "Trigger Timer 11"
        Me.TriggerTimer11.UseVisualStyleBackColor = True
        '
        'TriggerTimer10
        '
        Me.TriggerTimer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer10.Location = New System.Drawing.Point(780, 369)
        Me.TriggerTimer10.Name = "TriggerTimer10"
        Me.TriggerTimer10.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer10.TabIndex = 884
        Me.TriggerTimer10.Tag = "10"
        Me.TriggerTimer10.Text = "Trigger Timer 10"
        Me.TriggerTimer10.UseVisualStyleBackColor = True
        '
        'TriggerTimer9
        '
        Me.TriggerTimer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer9.Location = New System.Drawing.Point(780, 334)
        Me.TriggerTimer9.Name = "TriggerTimer9"
        Me.TriggerTimer9.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer9.TabIndex = 883
        Me.TriggerTimer9.Tag = "9"
        Me.TriggerTimer9.Text = "Trigger Timer 9"
        Me.TriggerTimer9.UseVisualStyleBackColor = True
        '
        'TriggerTimer8
        '
        Me.TriggerTimer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer8.Location = New System.Drawing.Point(780, 299)
        Me.TriggerTimer8.Name = "TriggerTimer8"
        Me.TriggerTimer8.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer8.TabIndex = 882
        Me.TriggerTimer8.Tag = "8"
        Me.TriggerTimer8.Text = "Trigger Timer 8"
        Me.TriggerTimer8.UseVisualStyleBackColor = True
        '
        'TriggerTimer7
        '
        Me.TriggerTimer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer7.Location = New System.Drawing.Point(780, 264)
        Me.TriggerTimer7.Name = "TriggerTimer7"
        Me.TriggerTimer7.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer7.TabIndex = 881
        Me.TriggerTimer7.Tag = "7"
        Me.TriggerTimer7.Text = "Trigger Timer 7"
        Me.TriggerTimer7.UseVisualStyleBackColor = True
        '
        'TriggerTimer6
        '
        Me.TriggerTimer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer6.Location = New System.Drawing.Point(780, 229)
        Me.TriggerTimer6.Name = "TriggerTimer6"
        Me.TriggerTimer6.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer6.TabIndex = 880
        Me.TriggerTimer6.Tag = "6"
        Me.TriggerTimer6.Text = "Trigger Timer 6"
        Me.TriggerTimer6.UseVisualStyleBackColor = True
        '
        'TriggerTimer5
        '
        Me.TriggerTimer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer5.Location = New System.Drawing.Point(780, 194)
        Me.TriggerTimer5.Name = "TriggerTimer5"
        Me.TriggerTimer5.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer5.TabIndex = 879
        Me.TriggerTimer5.Tag = "5"
        Me.TriggerTimer5.Text = "Trigger Timer 5"
        Me.TriggerTimer5.UseVisualStyleBackColor = True
        '
        'TriggerTimer4
        '
        Me.TriggerTimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer4.Location = New System.Drawing.Point(780, 159)
        Me.TriggerTimer4.Name = "TriggerTimer4"
        Me.TriggerTimer4.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer4.TabIndex = 878
        Me.TriggerTimer4.Tag = "4"
        Me.TriggerTimer4.Text = "Trigger Timer 4"
        Me.TriggerTimer4.UseVisualStyleBackColor = True
        '
        'TriggerTimer3
        '
        Me.TriggerTimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer3.Location = New System.Drawing.Point(780, 124)
        Me.TriggerTimer3.Name = "TriggerTimer3"
        Me.TriggerTimer3.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer3.TabIndex = 877
        Me.TriggerTimer3.Tag = "3"
        Me.TriggerTimer3.Text = "Trigger Timer 3"
        Me.TriggerTimer3.UseVisualStyleBackColor = True
        '
        'TriggerTimer2
        '
        Me.TriggerTimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer2.Location = New System.Drawing.Point(780, 89)
        Me.TriggerTimer2.Name = "TriggerTimer2"
        Me.TriggerTimer2.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer2.TabIndex = 876
        Me.TriggerTimer2.Tag = "2"
        Me.TriggerTimer2.Text = "Trigger Timer 2"
        Me.TriggerTimer2.UseVisualStyleBackColor = True
        '
        'TriggerTimer1
        '
        Me.TriggerTimer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer1.Location = New System.Drawing.Point(780, 54)
        Me.TriggerTimer1.Name = "TriggerTimer1"
        Me.TriggerTimer1.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer1.TabIndex = 875
        Me.TriggerTimer1.Tag = "1"
        Me.TriggerTimer1.Text = "Trigger Timer 1"
        Me.TriggerTimer1.UseVisualStyleBackColor = True
        '
        'ConstantEvent16
        '
        Me.ConstantEvent16.DropDownWidth = 200
        Me.ConstantEvent16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent16.FormattingEnabled = True
        Me.ConstantEvent16.Location = New System.Drawing.Point(249, 586)
        Me.ConstantEvent16.Name = "ConstantEvent16"
        Me.ConstantEvent16.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent16.TabIndex = 905
        Me.ConstantEvent16.Tag = "16"
        Me.ConstantEvent16.Text = "Do Nothing"
        '
        'ConstantEvent15
        '
        Me.ConstantEvent15.DropDownWidth = 200
        Me.ConstantEvent15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent15.FormattingEnabled = True
        Me.ConstantEvent15.Location = New System.Drawing.Point(249, 551)
        Me.ConstantEvent15.Name = "ConstantEvent15"
        Me.ConstantEvent15.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent15.TabIndex = 904
        Me.ConstantEvent15.Tag = "15"
        Me.ConstantEvent15.Text = "Do Nothing"
        '
        'ConstantEvent14
        '
        Me.ConstantEvent14.DropDownWidth = 200
        Me.ConstantEvent14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent14.FormattingEnabled = True
        Me.ConstantEvent14.Location = New System.Drawing.Point(249, 516)
        Me.ConstantEvent14.Name = "ConstantEvent14"
        Me.ConstantEvent14.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent14.TabIndex = 903
        Me.ConstantEvent14.Tag = "14"
        Me.ConstantEvent14.Text = "Do Nothing"
        '
        'ConstantEvent13
        '
        Me.ConstantEvent13.DropDownWidth = 200
        Me.ConstantEvent13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent13.FormattingEnabled = True
        Me.ConstantEvent13.Location = New System.Drawing.Point(249, 481)
        Me.ConstantEvent13.Name = "ConstantEvent13"
        Me.ConstantEvent13.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent13.TabIndex = 902
        Me.ConstantEvent13.Tag = "13"
        Me.ConstantEvent13.Text = "Do Nothing"
        '
        'ConstantEvent12
        '
        Me.ConstantEvent12.DropDownWidth = 200
        Me.ConstantEvent12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent12.FormattingEnabled = True
        Me.ConstantEvent12.Location = New System.Drawing.Point(249, 446)
        Me.ConstantEvent12.Name = "ConstantEvent12"
        Me.ConstantEvent12.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent12.TabIndex = 901
        Me.ConstantEvent12.Tag = "12"
        Me.ConstantEvent12.Text = "Do Nothing"
        '
        'ConstantEvent11
        '
        Me.ConstantEvent11.DropDownWidth = 200
        Me.ConstantEvent11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent11.FormattingEnabled = True
        Me.ConstantEvent11.Location = New System.Drawing.Point(249, 411)
        Me.ConstantEvent11.Name = "ConstantEvent11"
        Me.ConstantEvent11.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent11.TabIndex = 900
        Me.ConstantEvent11.Tag = "11"
        Me.ConstantEvent11.Text = "Do Nothing"
        '
        'ConstantEvent10
        '
        Me.ConstantEvent10.DropDownWidth = 200
        Me.ConstantEvent10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent10.FormattingEnabled = True
        Me.ConstantEvent10.Location = New System.Drawing.Point(249, 376)
        Me.ConstantEvent10.Name = "ConstantEvent10"
        Me.ConstantEvent10.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent10.TabIndex = 899
        Me.ConstantEvent10.Tag = "10"
        Me.ConstantEvent10.Text = "Do Nothing"
        '
        'ConstantEvent9
        '
        Me.ConstantEvent9.DropDownWidth = 200
        Me.ConstantEvent9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent9.FormattingEnabled = True
        Me.ConstantEvent9.Location = New System.Drawing.Point(249, 341)
        Me.ConstantEvent9.Name = "ConstantEvent9"
        Me.ConstantEvent9.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent9.TabIndex = 898
        Me.ConstantEvent9.Tag = "9"
        Me.ConstantEvent9.Text = "Do Nothing"
        '
        'ConstantEvent8
        '
        Me.ConstantEvent8.DropDownWidth = 200
        Me.ConstantEvent8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent8.FormattingEnabled = True
        Me.ConstantEvent8.Location = New System.Drawing.Point(249, 306)
        Me.ConstantEvent8.Name = "ConstantEvent8"
        Me.ConstantEvent8.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent8.TabIndex = 897
        Me.ConstantEvent8.Tag = "8"
        Me.ConstantEvent8.Text = "Do Nothing"
        '
        'ConstantEvent7
        '
        Me.ConstantEvent7.DropDownWidth = 200
        Me.ConstantEvent7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent7.FormattingEnabled = True
        Me.ConstantEvent7.Location = New System.Drawing.Point(249, 271)
        Me.ConstantEvent7.Name = "ConstantEvent7"
        Me.ConstantEvent7.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent7.TabIndex = 896
        Me.ConstantEvent7.Tag = "7"
        Me.ConstantEvent7.Text = "Do Nothing"
        '
        'ConstantEvent6
        '
        Me.ConstantEvent6.DropDownWidth = 200
        Me.ConstantEvent6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent6.FormattingEnabled = True
        Me.ConstantEvent6.Location = New System.Drawing.Point(249, 236)
        Me.ConstantEvent6.Name = "ConstantEvent6"
        Me.ConstantEvent6.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent6.TabIndex = 895
        Me.ConstantEvent6.Tag = "6"
        Me.ConstantEvent6.Text = "Do Nothing"
        '
        'ConstantEvent5
        '
        Me.ConstantEvent5.DropDownWidth = 200
        Me.ConstantEvent5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent5.FormattingEnabled = True
        Me.ConstantEvent5.Location = New System.Drawing.Point(249, 201)
        Me.ConstantEvent5.Name = "ConstantEvent5"
        Me.ConstantEvent5.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent5.TabIndex = 894
        Me.ConstantEvent5.Tag = "5"
        Me.ConstantEvent5.Text = "Do Nothing"
        '
        'ConstantEvent4
        '
        Me.ConstantEvent4.DropDownWidth = 200
        Me.ConstantEvent4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent4.FormattingEnabled = True
        Me.ConstantEvent4.Location = New System.Drawing.Point(249, 166)
        Me.ConstantEvent4.Name = "ConstantEvent4"
        Me.ConstantEvent4.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent4.TabIndex = 893
        Me.ConstantEvent4.Tag = "4"
        Me.ConstantEvent4.Text = "Do Nothing"
        '
        'ConstantEvent3
        '
        Me.ConstantEvent3.DropDownWidth = 200
        Me.ConstantEvent3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent3.FormattingEnabled = True
        Me.ConstantEvent3.Location = New System.Drawing.Point(249, 131)
        Me.ConstantEvent3.Name = "ConstantEvent3"
        Me.ConstantEvent3.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent3.TabIndex = 892
        Me.ConstantEvent3.Tag = "3"
        Me.ConstantEvent3.Text = "Do Nothing"
        '
        'ConstantEvent2
        '
        Me.ConstantEvent2.DropDownWidth = 200
        Me.ConstantEvent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ConstantEvent2.FormattingEnabled = True
        Me.ConstantEvent2.Location = New System.Drawing.Point(249, 96)
        Me.ConstantEvent2.Name = "ConstantEvent2"
        Me.ConstantEvent2.Size = New System.Drawing.Size(212, 21)
        Me.ConstantEvent2.TabIndex = 891
        Me.ConstantEvent2.Tag = "2"
        Me.ConstantEvent2.Text = "Do Nothing"
        '
        'EndEvent1
        '
        Me.EndEvent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent1.FormattingEnabled = True
        Me.EndEvent1.Location = New System.Drawing.Point(467, 59)
        Me.EndEvent1.Name = "EndEvent1"
        Me.EndEvent1.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent1.TabIndex = 906
        Me.EndEvent1.Tag = "0"
        Me.EndEvent1.Text = "Do Nothing"
        '
        'EndEvent2
        '
        Me.EndEvent2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent2.FormattingEnabled = True
        Me.EndEvent2.Location = New System.Drawing.Point(467, 94)
        Me.EndEvent2.Name = "EndEvent2"
        Me.EndEvent2.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent2.TabIndex = 908
        Me.EndEvent2.Tag = "1"
        Me.EndEvent2.Text = "Do Nothing"
        '
        'EndEvent3
        '
        Me.EndEvent3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent3.FormattingEnabled = True
        Me.EndEvent3.Location = New System.Drawing.Point(467, 129)
        Me.EndEvent3.Name = "EndEvent3"
        Me.EndEvent3.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent3.TabIndex = 909
        Me.EndEvent3.Tag = "2"
        Me.EndEvent3.Text = "Do Nothing"
        '
        'EndEvent4
        '
        Me.EndEvent4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent4.FormattingEnabled = True
        Me.EndEvent4.Location = New System.Drawing.Point(467, 164)
        Me.EndEvent4.Name = "EndEvent4"
        Me.EndEvent4.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent4.TabIndex = 910
        Me.EndEvent4.Tag = "3"
        Me.EndEvent4.Text = "Do Nothing"
        '
        'EndEvent5
        '
        Me.EndEvent5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent5.FormattingEnabled = True
        Me.EndEvent5.Location = New System.Drawing.Point(467, 199)
        Me.EndEvent5.Name = "EndEvent5"
        Me.EndEvent5.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent5.TabIndex = 911
        Me.EndEvent5.Tag = "4"
        Me.EndEvent5.Text = "Do Nothing"
        '
        'EndEvent6
        '
        Me.EndEvent6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent6.FormattingEnabled = True
        Me.EndEvent6.Location = New System.Drawing.Point(467, 234)
        Me.EndEvent6.Name = "EndEvent6"
        Me.EndEvent6.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent6.TabIndex = 912
        Me.EndEvent6.Tag = "5"
        Me.EndEvent6.Text = "Do Nothing"
        '
        'EndEvent7
        '
        Me.EndEvent7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent7.FormattingEnabled = True
        Me.EndEvent7.Location = New System.Drawing.Point(467, 269)
        Me.EndEvent7.Name = "EndEvent7"
        Me.EndEvent7.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent7.TabIndex = 913
        Me.EndEvent7.Tag = "6"
        Me.EndEvent7.Text = "Do Nothing"
        '
        'EndEvent8
        '
        Me.EndEvent8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent8.FormattingEnabled = True
        Me.EndEvent8.Location = New System.Drawing.Point(467, 304)
        Me.EndEvent8.Name = "EndEvent8"
        Me.EndEvent8.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent8.TabIndex = 914
        Me.EndEvent8.Tag = "7"
        Me.EndEvent8.Text = "Do Nothing"
        '
        'EndEvent9
        '
        Me.EndEvent9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent9.FormattingEnabled = True
        Me.EndEvent9.Location = New System.Drawing.Point(467, 339)
        Me.EndEvent9.Name = "EndEvent9"
        Me.EndEvent9.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent9.TabIndex = 915
        Me.EndEvent9.Tag = "8"
        Me.EndEvent9.Text = "Do Nothing"
        '
        'EndEvent10
        '
        Me.EndEvent10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent10.FormattingEnabled = True
        Me.EndEvent10.Location = New System.Drawing.Point(467, 374)
        Me.EndEvent10.Name = "EndEvent10"
        Me.EndEvent10.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent10.TabIndex = 916
        Me.EndEvent10.Tag = "9"
        Me.EndEvent10.Text = "Do Nothing"
        '
        'EndEvent11
        '
        Me.EndEvent11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent11.FormattingEnabled = True
        Me.EndEvent11.Location = New System.Drawing.Point(467, 409)
        Me.EndEvent11.Name = "EndEvent11"
        Me.EndEvent11.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent11.TabIndex = 917
        Me.EndEvent11.Tag = "10"
        Me.EndEvent11.Text = "Do Nothing"
        '
        'EndEvent12
        '
        Me.EndEvent12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent12.FormattingEnabled = True
        Me.EndEvent12.Location = New System.Drawing.Point(467, 444)
        Me.EndEvent12.Name = "EndEvent12"
        Me.EndEvent12.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent12.TabIndex = 918
        Me.EndEvent12.Tag = "11"
        Me.EndEvent12.Text = "Do Nothing"
        '
        'EndEvent13
        '
        Me.EndEvent13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent13.FormattingEnabled = True
        Me.EndEvent13.Location = New System.Drawing.Point(467, 477)
        Me.EndEvent13.Name = "EndEvent13"
        Me.EndEvent13.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent13.TabIndex = 919
        Me.EndEvent13.Tag = "12"
        Me.EndEvent13.Text = "Do Nothing"
        '
        'EndEvent14
        '
        Me.EndEvent14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent14.FormattingEnabled = True
        Me.EndEvent14.Location = New System.Drawing.Point(467, 514)
        Me.EndEvent14.Name = "EndEvent14"
        Me.EndEvent14.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent14.TabIndex = 920
        Me.EndEvent14.Tag = "13"
        Me.EndEvent14.Text = "Do Nothing"
        '
        'EndEvent15
        '
        Me.EndEvent15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent15.FormattingEnabled = True
        Me.EndEvent15.Location = New System.Drawing.Point(467, 549)
        Me.EndEvent15.Name = "EndEvent15"
        Me.EndEvent15.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent15.TabIndex = 921
        Me.EndEvent15.Tag = "14"
        Me.EndEvent15.Text = "Do Nothing"
        '
        'EndEvent16
        '
        Me.EndEvent16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndEvent16.FormattingEnabled = True
        Me.EndEvent16.Location = New System.Drawing.Point(467, 586)
        Me.EndEvent16.Name = "EndEvent16"
        Me.EndEvent16.Size = New System.Drawing.Size(212, 21)
        Me.EndEvent16.TabIndex = 922
        Me.EndEvent16.Tag = "15"
        Me.EndEvent16.Text = "Do Nothing"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CancelTimer16
        '
        Me.CancelTimer16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer16.Location = New System.Drawing.Point(882, 578)
        Me.CancelTimer16.Name = "CancelTimer16"
        Me.CancelTimer16.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer16.TabIndex = 938
        Me.CancelTimer16.Tag = "16"
        Me.CancelTimer16.Text = "Cancel Timer 16"
        Me.CancelTimer16.UseVisualStyleBackColor = True
        '
        'CancelTimer15
        '
        Me.CancelTimer15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer15.Location = New System.Drawing.Point(882, 543)
        Me.CancelTimer15.Name = "CancelTimer15"
        Me.CancelTimer15.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer15.TabIndex = 937
        Me.CancelTimer15.Tag = "15"
        Me.CancelTimer15.Text = "Cancel Timer 15"
        Me.CancelTimer15.UseVisualStyleBackColor = True
        '
        'CancelTimer14
        '
        Me.CancelTimer14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer14.Location = New System.Drawing.Point(882, 508)
        Me.CancelTimer14.Name = "CancelTimer14"
        Me.CancelTimer14.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer14.TabIndex = 936
        Me.CancelTimer14.Tag = "14"
        Me.CancelTimer14.Text = "Cancel Timer 14"
        Me.CancelTimer14.UseVisualStyleBackColor = True
        '
        'CancelTimer13
        '
        Me.CancelTimer13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer13.Location = New System.Drawing.Point(882, 473)
        Me.CancelTimer13.Name = "CancelTimer13"
        Me.CancelTimer13.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer13.TabIndex = 935
        Me.CancelTimer13.Tag = "13"
        Me.CancelTimer13.Text = "Cancel Timer 13"
        Me.CancelTimer13.UseVisualStyleBackColor = True
        '
        'CancelTimer12
        '
        Me.CancelTimer12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer12.Location = New System.Drawing.Point(882, 438)
        Me.CancelTimer12.Name = "CancelTimer12"
        Me.CancelTimer12.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer12.TabIndex = 934
        Me.CancelTimer12.Tag = "12"
        Me.CancelTimer12.Text = "Cancel Timer 12"
        Me.CancelTimer12.UseVisualStyleBackColor = True
        '
        'CancelTimer11
        '
        Me.CancelTimer11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer11.Location = New System.Drawing.Point(882, 403)
        Me.CancelTimer11.Name = "CancelTimer11"
        Me.CancelTimer11.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer11.TabIndex = 933
        Me.CancelTimer11.Tag = "11"
        Me.CancelTimer11.Text = "Cancel Timer 11"
        Me.CancelTimer11.UseVisualStyleBackColor = True
        '
        'CancelTimer10
        '
        Me.CancelTimer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer10.Location = New System.Drawing.Point(882, 368)
        Me.CancelTimer10.Name = "CancelTimer10"
        Me.CancelTimer10.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer10.TabIndex = 932
        Me.CancelTimer10.Tag = "10"
        Me.CancelTimer10.Text = "Cancel Timer 10"
        Me.CancelTimer10.UseVisualStyleBackColor = True
        '
        'CancelTimer9
        '
        Me.CancelTimer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer9.Location = New System.Drawing.Point(882, 333)
        Me.CancelTimer9.Name = "CancelTimer9"
        Me.CancelTimer9.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer9.TabIndex = 931
        Me.CancelTimer9.Tag = "9"
        Me.CancelTimer9.Text = "Cancel Timer 9"
        Me.CancelTimer9.UseVisualStyleBackColor = True
        '
        'CancelTimer8
        '
        Me.CancelTimer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer8.Location = New System.Drawing.Point(882, 298)
        Me.CancelTimer8.Name = "CancelTimer8"
        Me.CancelTimer8.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer8.TabIndex = 930
        Me.CancelTimer8.Tag = "8"
        Me.CancelTimer8.Text = "Cancel Timer 8"
        Me.CancelTimer8.UseVisualStyleBackColor = True
        '
        'CancelTimer7
        '
        Me.CancelTimer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer7.Location = New System.Drawing.Point(882, 263)
        Me.CancelTimer7.Name = "CancelTimer7"
        Me.CancelTimer7.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer7.TabIndex = 929
        Me.CancelTimer7.Tag = "7"
        Me.CancelTimer7.Text = "Cancel Timer 7"
        Me.CancelTimer7.UseVisualStyleBackColor = True
        '
        'CancelTimer6
        '
        Me.CancelTimer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer6.Location = New System.Drawing.Point(882, 228)
        Me.CancelTimer6.Name = "CancelTimer6"
        Me.CancelTimer6.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer6.TabIndex = 928
        Me.CancelTimer6.Tag = "6"
        Me.CancelTimer6.Text = "Cancel Timer 6"
        Me.CancelTimer6.UseVisualStyleBackColor = True
        '
        'CancelTimer5
        '
        Me.CancelTimer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer5.Location = New System.Drawing.Point(882, 193)
        Me.CancelTimer5.Name = "CancelTimer5"
        Me.CancelTimer5.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer5.TabIndex = 927
        Me.CancelTimer5.Tag = "5"
        Me.CancelTimer5.Text = "Cancel Timer 5"
        Me.CancelTimer5.UseVisualStyleBackColor = True
        '
        'CancelTimer4
        '
        Me.CancelTimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer4.Location = New System.Drawing.Point(882, 158)
        Me.CancelTimer4.Name = "CancelTimer4"
        Me.CancelTimer4.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer4.TabIndex = 926
        Me.CancelTimer4.Tag = "4"
        Me.CancelTimer4.Text = "Cancel Timer 4"
        Me.CancelTimer4.UseVisualStyleBackColor = True
        '
        'CancelTimer3
        '
        Me.CancelTimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer3.Location = New System.Drawing.Point(882, 123)
        Me.CancelTimer3.Name = "CancelTimer3"
        Me.CancelTimer3.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer3.TabIndex = 925
        Me.CancelTimer3.Tag = "3"
        Me.CancelTimer3.Text = "Cancel Timer 3"
        Me.CancelTimer3.UseVisualStyleBackColor = True
        '
        'CancelTimer2
        '
        Me.CancelTimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer2.Location = New System.Drawing.Point(882, 88)
        Me.CancelTimer2.Name = "CancelTimer2"
        Me.CancelTimer2.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer2.TabIndex = 924
        Me.CancelTimer2.Tag = "2"
        Me.CancelTimer2.Text = "Cancel Timer 2"
        Me.CancelTimer2.UseVisualStyleBackColor = True
        '
        'CancelTimer1
        '
        Me.CancelTimer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer1.Location = New System.Drawing.Point(882, 53)
        Me.CancelTimer1.Name = "CancelTimer1"
        Me.CancelTimer1.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer1.TabIndex = 923
        Me.CancelTimer1.Tag = "1"
        Me.CancelTimer1.Text = "Cancel Timer 1"
        Me.CancelTimer1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DetailMap)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Controls.Add(Me.Relay32)
        Me.GroupBox1.Controls.Add(Me.Relay16)
        Me.GroupBox1.Controls.Add(Me.Relay31)
        Me.GroupBox1.Controls.Add(Me.Relay15)
        Me.GroupBox1.Controls.Add(Me.Relay30)
        Me.GroupBox1.Controls.Add(Me.Relay14)
        Me.GroupBox1.Controls.Add(Me.Relay29)
        Me.GroupBox1.Controls.Add(Me.Relay13)
        Me.GroupBox1.Controls.Add(Me.Relay28)
        Me.GroupBox1.Controls.Add(Me.Relay12)
        Me.GroupBox1.Controls.Add(Me.Relay27)
        Me.GroupBox1.Controls.Add(Me.Relay11)
        Me.GroupBox1.Controls.Add(Me.Relay26)
        Me.GroupBox1.Controls.Add(Me.Relay10)
        Me.GroupBox1.Controls.Add(Me.Relay25)
        Me.GroupBox1.Controls.Add(Me.Relay9)
        Me.GroupBox1.Controls.Add(Me.Relay24)
        Me.GroupBox1.Controls.Add(Me.Relay8)
        Me.GroupBox1.Controls.Add(Me.Relay23)
        Me.GroupBox1.Controls.Add(Me.Relay7)
        Me.GroupBox1.Controls.Add(Me.Relay22)
        Me.GroupBox1.Controls.Add(Me.Relay6)
        Me.GroupBox1.Controls.Add(Me.Relay21)
        Me.GroupBox1.Controls.Add(Me.Relay5)
        Me.GroupBox1.Controls.Add(Me.Relay20)
        Me.GroupBox1.Controls.Add(Me.Relay4)
        Me.GroupBox1.Controls.Add(Me.Relay19)
        Me.GroupBox1.Controls.Add(Me.Relay3)
        Me.GroupBox1.Controls.Add(Me.Relay18)
        Me.GroupBox1.Controls.Add(Me.Relay2)
        Me.GroupBox1.Controls.Add(Me.Relay17)
        Me.GroupBox1.Controls.Add(Me.Relay1)
        Me.GroupBox1.Location = New System.Drawing.Point(993, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(118, 610)
        Me.GroupBox1.TabIndex = 939
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Relay Status"
        '
        'DetailMap
        '
        Me.DetailMap.Location = New System.Drawing.Point(3, 586)
        Me.DetailMap.Name = "DetailMap"
        Me.DetailMap.Size = New System.Drawing.Size(113, 22)
        Me.DetailMap.TabIndex = 940
        Me.DetailMap.Text = "Detail Map"
        Me.DetailMap.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(91, 559)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(22, 21)
        Me.Label69.TabIndex = 1116
        Me.Label69.Text = "32"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(91, 524)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(22, 21)
        Me.Label70.TabIndex = 1115
        Me.Label70.Text = "31"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(91, 489)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 21)
        Me.Label71.TabIndex = 1114
        Me.Label71.Text = "30"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(91, 454)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 21)
        Me.Label72.TabIndex = 1113
        Me.Label72.Text = "29"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(91, 419)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 21)
        Me.Label73.TabIndex = 1112
        Me.Label73.Text = "28"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(91, 384)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(22, 21)
        Me.Label74.TabIndex = 1111
        Me.Label74.Text = "27"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(91, 349)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(22, 21)
        Me.Label76.TabIndex = 1110
        Me.Label76.Text = "26"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(91, 314)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(22, 21)
        Me.Label77.TabIndex = 1109
        Me.Label77.Text = "25"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(91, 279)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(22, 21)
        Me.Label78.TabIndex = 1108
        Me.Label78.Text = "24"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(91, 244)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(22, 21)
        Me.Label79.TabIndex = 1107
        Me.Label79.Text = "23"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(91, 209)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(22, 21)
        Me.Label80.TabIndex = 1106
        Me.Label80.Text = "22"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(91, 174)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(22, 21)
        Me.Label81.TabIndex = 1105
        Me.Label81.Text = "21"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(91, 139)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(22, 21)
        Me.Label82.TabIndex = 1104
        Me.Label82.Text = "20"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(91, 104)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(22, 21)
        Me.Label83.TabIndex = 1103
        Me.Label83.Text = "19"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(91, 69)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(22, 21)
        Me.Label84.TabIndex = 1102
        Me.Label84.Text = "18"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(91, 34)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(22, 21)
        Me.Label86.TabIndex = 1101
        Me.Label86.Text = "17"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 559)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 21)
        Me.Label51.TabIndex = 1100
        Me.Label51.Text = "16"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(5, 524)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 21)
        Me.Label52.TabIndex = 1099
        Me.Label52.Text = "15"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(5, 489)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(22, 21)
        Me.Label53.TabIndex = 1098
        Me.Label53.Text = "14"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(5, 454)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(22, 21)
        Me.Label54.TabIndex = 1097
        Me.Label54.Text = "13"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(5, 419)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(22, 21)
        Me.Label56.TabIndex = 1096
        Me.Label56.Text = "12"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(5, 384)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(22, 21)
        Me.Label57.TabIndex = 1095
        Me.Label57.Text = "11"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(5, 349)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(22, 21)
        Me.Label58.TabIndex = 1094
        Me.Label58.Text = "10"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(5, 314)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(22, 21)
        Me.Label59.TabIndex = 1093
        Me.Label59.Text = "9"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(5, 279)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(22, 21)
        Me.Label60.TabIndex = 1092
        Me.Label60.Text = "8"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(5, 244)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(22, 21)
        Me.Label61.TabIndex = 1091
        Me.Label61.Text = "7"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(5, 209)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(22, 21)
        Me.Label62.TabIndex = 1090
        Me.Label62.Text = "6"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(5, 174)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 21)
        Me.Label63.TabIndex = 1089
        Me.Label63.Text = "5"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(5, 139)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(22, 21)
        Me.Label64.TabIndex = 1088
        Me.Label64.Text = "4"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(5, 104)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 21)
        Me.Label66.TabIndex = 1087
        Me.Label66.Text = "3"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(5, 69)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 21)
        Me.Label67.TabIndex = 1086
        Me.Label67.Text = "2"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(5, 34)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 21)
        Me.Label68.TabIndex = 1085
        Me.Label68.Text = "1"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay32
        '
        Me.Relay32.BackColor = System.Drawing.Color.White
        Me.Relay32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay32.ContextMenuStrip = Me.GiveControl
        Me.Relay32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay32.Location = New System.Drawing.Point(62, 554)
        Me.Relay32.Name = "Relay32"
        Me.Relay32.Size = New System.Drawing.Size(23, 29)
        Me.Relay32.TabIndex = 1083
        Me.Relay32.Tag = "32"
        Me.Relay32.Text = "0"
        Me.Relay32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GiveControl
        '
        Me.GiveControl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveControlOfThisRelayToProXRToolStripMenuItem, Me.GiveControlOfThisRelayToReactorToolStripMenuItem, Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem, Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem, Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem})
        Me.GiveControl.Name = "GiveControl"
        Me.GiveControl.Size = New System.Drawing.Size(420, 114)
        Me.GiveControl.Text = "Give Control of this Relay to...."
        '
        'GiveControlOfThisRelayToProXRToolStripMenuItem
        '
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToProXRToolStripMenuItem})
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.Name = "GiveControlOfThisRelayToProXRToolStripMenuItem"
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.Text = "Give Control of this Relay to ProXR"
        '
        'GiveAllRelaysToProXRToolStripMenuItem
        '
        Me.GiveAllRelaysToProXRToolStripMenuItem.Name = "GiveAllRelaysToProXRToolStripMenuItem"
        Me.GiveAllRelaysToProXRToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.GiveAllRelaysToProXRToolStripMenuItem.Text = "Give All Relays to ProXR"
        '
        'GiveControlOfThisRelayToReactorToolStripMenuItem
        '
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToReactorToolStripMenuItem})
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.Name = "GiveControlOfThisRelayToReactorToolStripMenuItem"
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.Text = "Give Control of this Relay to Reactor"
        '
        'GiveAllRelaysToReactorToolStripMenuItem
        '
        Me.GiveAllRelaysToReactorToolStripMenuItem.Name = "GiveAllRelaysToReactorToolStripMenuItem"
        Me.GiveAllRelaysToReactorToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.GiveAllRelaysToReactorToolStripMenuItem.Text = "Give All Relays to Reactor"
        '
        'GiveControlOfThisRelayToIxbelioToolStripMenuItem
        '
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToIxbelioToolStripMenuItem})
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.Name = "GiveControlOfThisRelayToIxbelioToolStripMenuItem"
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.Text = "Give Control of this Relay to Ixbelio"
        '
        'GiveAllRelaysToIxbelioToolStripMenuItem
        '
        Me.GiveAllRelaysToIxbelioToolStripMenuItem.Name = "GiveAllRelaysToIxbelioToolStripMenuItem"
        Me.GiveAllRelaysToIxbelioToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.GiveAllRelaysToIxbelioToolStripMenuItem.Text = "Give All Relays to Ixbelio"
        '
        'IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem
        '
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem})
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Name = "IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem"
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Text = "If Ixbelio AND Reactor Both Request Relay On, Turn On this Relay"
        '
        'GiveAllRelaysToIxbelioANReactorToolStripMenuItem
        '
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Name = "GiveAllRelaysToIxbelioANReactorToolStripMenuItem"
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Text = "Give All Relays to Ixbelio AND Reactor"
        '
        'IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem
        '
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem})
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Name = "IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem"
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Text = "If Ixbelio OR Reactor Request Relay On, Turn On this Relay"
        '
        'GiveAllRelaysToIxbelioORReactorToolStripMenuItem
        '
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Name = "GiveAllRelaysToIxbelioORReactorToolStripMenuItem"
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Text = "Give All Relays to Ixbelio OR Reactor"
        '
        'Relay16
        '
        Me.Relay16.BackColor = System.Drawing.Color.White
        Me.Relay16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay16.ContextMenuStrip = Me.GiveControl
        Me.Relay16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay16.Location = New System.Drawing.Point(33, 554)
        Me.Relay16.Name = "Relay16"
        Me.Relay16.Size = New System.Drawing.Size(23, 29)
        Me.Relay16.TabIndex = 1082
        Me.Relay16.Tag = "16"
        Me.Relay16.Text = "0"
        Me.Relay16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay31
        '
        Me.Relay31.BackColor = System.Drawing.Color.White
        Me.Relay31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay31.ContextMenuStrip = Me.GiveControl
        Me.Relay31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay31.Location = New System.Drawing.Point(62, 519)
        Me.Relay31.Name = "Relay31"
        Me.Relay31.Size = New System.Drawing.Size(23, 29)
        Me.Relay31.TabIndex = 1081
        Me.Relay31.Tag = "31"
        Me.Relay31.Text = "0"
        Me.Relay31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay15
        '
        Me.Relay15.BackColor = System.Drawing.Color.White
        Me.Relay15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay15.ContextMenuStrip = Me.GiveControl
        Me.Relay15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay15.Location = New System.Drawing.Point(33, 519)
        Me.Relay15.Name = "Relay15"
        Me.Relay15.Size = New System.Drawing.Size(23, 29)
        Me.Relay15.TabIndex = 1080
        Me.Relay15.Tag = "15"
        Me.Relay15.Text = "0"
        Me.Relay15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay30
        '
        Me.Relay30.BackColor = System.Drawing.Color.White
        Me.Relay30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay30.ContextMenuStrip = Me.GiveControl
        Me.Relay30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay30.Location = New System.Drawing.Point(62, 484)
        Me.Relay30.Name = "Relay30"
        Me.Relay30.Size = New System.Drawing.Size(23, 29)
        Me.Relay30.TabIndex = 1079
        Me.Relay30.Tag = "30"
        Me.Relay30.Text = "0"
        Me.Relay30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay14
        '
        Me.Relay14.BackColor = System.Drawing.Color.White
        Me.Relay14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay14.ContextMenuStrip = Me.GiveControl
        Me.Relay14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay14.Location = New System.Drawing.Point(33, 484)
        Me.Relay14.Name = "Relay14"
        Me.Relay14.Size = New System.Drawing.Size(23, 29)
        Me.Relay14.TabIndex = 1078
        Me.Relay14.Tag = "14"
        Me.Relay14.Text = "0"
        Me.Relay14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay29
        '
        Me.Relay29.BackColor = System.Drawing.Color.White
        Me.Relay29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay29.ContextMenuStrip = Me.GiveControl
        Me.Relay29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay29.Location = New System.Drawing.Point(62, 449)
        Me.Relay29.Name = "Relay29"
        Me.Relay29.Size = New System.Drawing.Size(23, 29)
        Me.Relay29.TabIndex = 1077
        Me.Relay29.Tag = "29"
        Me.Relay29.Text = "0"
        Me.Relay29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay13
        '
        Me.Relay13.BackColor = System.Drawing.Color.White
        Me.Relay13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay13.ContextMenuStrip = Me.GiveControl
        Me.Relay13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay13.Location = New System.Drawing.Point(33, 449)
        Me.Relay13.Name = "Relay13"
        Me.Relay13.Size = New System.Drawing.Size(23, 29)
        Me.Relay13.TabIndex = 1076
        Me.Relay13.Tag = "13"
        Me.Relay13.Text = "0"
        Me.Relay13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay28
        '
        Me.Relay28.BackColor = System.Drawing.Color.White
        Me.Relay28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay28.ContextMenuStrip = Me.GiveControl
        Me.Relay28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay28.Location = New System.Drawing.Point(62, 414)
        Me.Relay28.Name = "Relay28"
        Me.Relay28.Size = New System.Drawing.Size(23, 29)
        Me.Relay28.TabIndex = 1075
        Me.Relay28.Tag = "28"
        Me.Relay28.Text = "0"
        Me.Relay28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay12
        '
        Me.Relay12.BackColor = System.Drawing.Color.White
        Me.Relay12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay12.ContextMenuStrip = Me.GiveControl
        Me.Relay12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay12.Location = New System.Drawing.Point(33, 414)
        Me.Relay12.Name = "Relay12"
        Me.Relay12.Size = New System.Drawing.Size(23, 29)
        Me.Relay12.TabIndex = 1074
        Me.Relay12.Tag = "12"
        Me.Relay12.Text = "0"
        Me.Relay12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay27
        '
        Me.Relay27.BackColor = System.Drawing.Color.White
        Me.Relay27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay27.ContextMenuStrip = Me.GiveControl
        Me.Relay27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay27.Location = New System.Drawing.Point(62, 379)
        Me.Relay27.Name = "Relay27"
        Me.Relay27.Size = New System.Drawing.Size(23, 29)
        Me.Relay27.TabIndex = 1073
        Me.Relay27.Tag = "27"
        Me.Relay27.Text = "0"
        Me.Relay27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay11
        '
        Me.Relay11.BackColor = System.Drawing.Color.White
        Me.Relay11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay11.ContextMenuStrip = Me.GiveControl
        Me.Relay11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay11.Location = New System.Drawing.Point(33, 379)
        Me.Relay11.Name = "Relay11"
        Me.Relay11.Size = New System.Drawing.Size(23, 29)
        Me.Relay11.TabIndex = 1072
        Me.Relay11.Tag = "11"
        Me.Relay11.Text = "0"
        Me.Relay11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay26
        '
        Me.Relay26.BackColor = System.Drawing.Color.White
        Me.Relay26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay26.ContextMenuStrip = Me.GiveControl
        Me.Relay26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay26.Location = New System.Drawing.Point(62, 344)
        Me.Relay26.Name = "Relay26"
        Me.Relay26.Size = New System.Drawing.Size(23, 29)
        Me.Relay26.TabIndex = 1071
        Me.Relay26.Tag = "26"
        Me.Relay26.Text = "0"
        Me.Relay26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay10
        '
        Me.Relay10.BackColor = System.Drawing.Color.White
        Me.Relay10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay10.ContextMenuStrip = Me.GiveControl
        Me.Relay10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay10.Location = New System.Drawing.Point(33, 344)
        Me.Relay10.Name = "Relay10"
        Me.Relay10.Size = New System.Drawing.Size(23, 29)
        Me.Relay10.TabIndex = 1070
        Me.Relay10.Tag = "10"
        Me.Relay10.Text = "0"
        Me.Relay10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay25
        '
        Me.Relay25.BackColor = System.Drawing.Color.White
        Me.Relay25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay25.ContextMenuStrip = Me.GiveControl
        Me.Relay25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay25.Location = New System.Drawing.Point(62, 309)
        Me.Relay25.Name = "Relay25"
        Me.Relay25.Size = New System.Drawing.Size(23, 29)
        Me.Relay25.TabIndex = 1069
        Me.Relay25.Tag = "25"
        Me.Relay25.Text = "0"
        Me.Relay25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay9
        '
        Me.Relay9.BackColor = System.Drawing.Color.White
        Me.Relay9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay9.ContextMenuStrip = Me.GiveControl
        Me.Relay9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay9.Location = New System.Drawing.Point(33, 309)
        Me.Relay9.Name = "Relay9"
        Me.Relay9.Size = New System.Drawing.Size(23, 29)
        Me.Relay9.TabIndex = 1068
        Me.Relay9.Tag = "9"
        Me.Relay9.Text = "0"
        Me.Relay9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay24
        '
        Me.Relay24.BackColor = System.Drawing.Color.White
        Me.Relay24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay24.ContextMenuStrip = Me.GiveControl
        Me.Relay24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay24.Location = New System.Drawing.Point(62, 274)
        Me.Relay24.Name = "Relay24"
        Me.Relay24.Size = New System.Drawing.Size(23, 29)
        Me.Relay24.TabIndex = 1067
        Me.Relay24.Tag = "24"
        Me.Relay24.Text = "0"
        Me.Relay24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay8
        '
        Me.Relay8.BackColor = System.Drawing.Color.White
        Me.Relay8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay8.ContextMenuStrip = Me.GiveControl
        Me.Relay8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay8.Location = New System.Drawing.Point(33, 274)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Size = New System.Drawing.Size(23, 29)
        Me.Relay8.TabIndex = 1066
        Me.Relay8.Tag = "8"
        Me.Relay8.Text = "0"
        Me.Relay8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay23
        '
        Me.Relay23.BackColor = System.Drawing.Color.White
        Me.Relay23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay23.ContextMenuStrip = Me.GiveControl
        Me.Relay23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay23.Location = New System.Drawing.Point(62, 239)
        Me.Relay23.Name = "Relay23"
        Me.Relay23.Size = New System.Drawing.Size(23, 29)
        Me.Relay23.TabIndex = 1065
        Me.Relay23.Tag = "23"
        Me.Relay23.Text = "0"
        Me.Relay23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay7
        '
        Me.Relay7.BackColor = System.Drawing.Color.White
        Me.Relay7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay7.ContextMenuStrip = Me.GiveControl
        Me.Relay7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay7.Location = New System.Drawing.Point(33, 239)
        Me.Relay7.Name = "Relay7"
        Me.Relay7.Size = New System.Drawing.Size(23, 29)
        Me.Relay7.TabIndex = 1064
        Me.Relay7.Tag = "7"
        Me.Relay7.Text = "0"
        Me.Relay7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay22
        '
        Me.Relay22.BackColor = System.Drawing.Color.White
        Me.Relay22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay22.ContextMenuStrip = Me.GiveControl
        Me.Relay22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay22.Location = New System.Drawing.Point(62, 204)
        Me.Relay22.Name = "Relay22"
        Me.Relay22.Size = New System.Drawing.Size(23, 29)
        Me.Relay22.TabIndex = 1063
        Me.Relay22.Tag = "22"
        Me.Relay22.Text = "0"
        Me.Relay22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay6
        '
        Me.Relay6.BackColor = System.Drawing.Color.White
        Me.Relay6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay6.ContextMenuStrip = Me.GiveControl
        Me.Relay6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay6.Location = New System.Drawing.Point(33, 204)
        Me.Relay6.Name = "Relay6"
        Me.Relay6.Size = New System.Drawing.Size(23, 29)
        Me.Relay6.TabIndex = 1062
        Me.Relay6.Tag = "6"
        Me.Relay6.Text = "0"
        Me.Relay6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay21
        '
        Me.Relay21.BackColor = System.Drawing.Color.White
        Me.Relay21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay21.ContextMenuStrip = Me.GiveControl
        Me.Relay21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay21.Location = New System.Drawing.Point(62, 169)
        Me.Relay21.Name = "Relay21"
        Me.Relay21.Size = New System.Drawing.Size(23, 29)
        Me.Relay21.TabIndex = 1061
        Me.Relay21.Tag = "21"
        Me.Relay21.Text = "0"
        Me.Relay21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay5
        '
        Me.Relay5.BackColor = System.Drawing.Color.White
        Me.Relay5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay5.ContextMenuStrip = Me.GiveControl
        Me.Relay5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay5.Location = New System.Drawing.Point(33, 169)
        Me.Relay5.Name = "Relay5"
        Me.Relay5.Size = New System.Drawing.Size(23, 29)
        Me.Relay5.TabIndex = 1060
        Me.Relay5.Tag = "5"
        Me.Relay5.Text = "0"
        Me.Relay5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay20
        '
        Me.Relay20.BackColor = System.Drawing.Color.White
        Me.Relay20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay20.ContextMenuStrip = Me.GiveControl
        Me.Relay20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay20.Location = New System.Drawing.Point(62, 134)
        Me.Relay20.Name = "Relay20"
        Me.Relay20.Size = New System.Drawing.Size(23, 29)
        Me.Relay20.TabIndex = 1059
        Me.Relay20.Tag = "20"
        Me.Relay20.Text = "0"
        Me.Relay20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay4
        '
        Me.Relay4.BackColor = System.Drawing.Color.White
        Me.Relay4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay4.ContextMenuStrip = Me.GiveControl
        Me.Relay4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay4.Location = New System.Drawing.Point(33, 134)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Size = New System.Drawing.Size(23, 29)
        Me.Relay4.TabIndex = 1058
        Me.Relay4.Tag = "4"
        Me.Relay4.Text = "0"
        Me.Relay4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay19
        '
        Me.Relay19.BackColor = System.Drawing.Color.White
        Me.Relay19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay19.ContextMenuStrip = Me.GiveControl
        Me.Relay19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay19.Location = New System.Drawing.Point(62, 99)
        Me.Relay19.Name = "Relay19"
        Me.Relay19.Size = New System.Drawing.Size(23, 29)
        Me.Relay19.TabIndex = 1057
        Me.Relay19.Tag = "19"
        Me.Relay19.Text = "0"
        Me.Relay19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay3
        '
        Me.Relay3.BackColor = System.Drawing.Color.White
        Me.Relay3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay3.ContextMenuStrip = Me.GiveControl
        Me.Relay3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay3.Location = New System.Drawing.Point(33, 99)
        Me.Relay3.Name = "Relay3"
        Me.Relay3.Size = New System.Drawing.Size(23, 29)
        Me.Relay3.TabIndex = 1056
        Me.Relay3.Tag = "3"
        Me.Relay3.Text = "0"
        Me.Relay3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay18
        '
        Me.Relay18.BackColor = System.Drawing.Color.White
        Me.Relay18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay18.ContextMenuStrip = Me.GiveControl
        Me.Relay18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay18.Location = New System.Drawing.Point(62, 64)
        Me.Relay18.Name = "Relay18"
        Me.Relay18.Size = New System.Drawing.Size(23, 29)
        Me.Relay18.TabIndex = 1055
        Me.Relay18.Tag = "18"
        Me.Relay18.Text = "0"
        Me.Relay18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay2
        '
        Me.Relay2.BackColor = System.Drawing.Color.White
        Me.Relay2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay2.ContextMenuStrip = Me.GiveControl
        Me.Relay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay2.Location = New System.Drawing.Point(33, 64)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(23, 29)
        Me.Relay2.TabIndex = 1054
        Me.Relay2.Tag = "2"
        Me.Relay2.Text = "0"
        Me.Relay2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay17
        '
        Me.Relay17.BackColor = System.Drawing.Color.White
        Me.Relay17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay17.ContextMenuStrip = Me.GiveControl
        Me.Relay17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay17.Location = New System.Drawing.Point(62, 29)
        Me.Relay17.Name = "Relay17"
        Me.Relay17.Size = New System.Drawing.Size(23, 29)
        Me.Relay17.TabIndex = 1053
        Me.Relay17.Tag = "17"
        Me.Relay17.Text = "0"
        Me.Relay17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay1
        '
        Me.Relay1.BackColor = System.Drawing.Color.White
        Me.Relay1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay1.ContextMenuStrip = Me.GiveControl
        Me.Relay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay1.Location = New System.Drawing.Point(33, 29)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(23, 29)
        Me.Relay1.TabIndex = 1052
        Me.Relay1.Tag = "1"
        Me.Relay1.Text = "0"
        Me.Relay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IxbelioOn
        '
        Me.IxbelioOn.BackColor = System.Drawing.Color.Blue
        Me.IxbelioOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioOn.ForeColor = System.Drawing.Color.White
        Me.IxbelioOn.Location = New System.Drawing.Point(508, 638)
        Me.IxbelioOn.Name = "IxbelioOn"
        Me.IxbelioOn.Size = New System.Drawing.Size(155, 19)
        Me.IxbelioOn.TabIndex = 1126
        Me.IxbelioOn.Text = "Ixbelio Relay On"
        Me.IxbelioOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IxbelioOn.Visible = False
        '
        'ReactorOn
        '
        Me.ReactorOn.BackColor = System.Drawing.Color.Red
        Me.ReactorOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReactorOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorOn.Location = New System.Drawing.Point(669, 638)
        Me.ReactorOn.Name = "ReactorOn"
        Me.ReactorOn.Size = New System.Drawing.Size(155, 19)
        Me.ReactorOn.TabIndex = 1125
        Me.ReactorOn.Text = "Reactor Relay On"
        Me.ReactorOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReactorOn.Visible = False
        '
        'ProXROn
        '
        Me.ProXROn.BackColor = System.Drawing.Color.Lime
        Me.ProXROn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXROn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXROn.Location = New System.Drawing.Point(830, 638)
        Me.ProXROn.Name = "ProXROn"
        Me.ProXROn.Size = New System.Drawing.Size(155, 19)
        Me.ProXROn.TabIndex = 1124
        Me.ProXROn.Text = "ProXR Relay On"
        Me.ProXROn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProXROn.Visible = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(422, 653)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 18)
        Me.Label8.TabIndex = 1123
        Me.Label8.Text = "Color Key:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Visible = False
        '
        'IxbelioControlled
        '
        Me.IxbelioControlled.BackColor = System.Drawing.Color.Navy
        Me.IxbelioControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioControlled.ForeColor = System.Drawing.Color.White
        Me.IxbelioControlled.Location = New System.Drawing.Point(508, 615)
        Me.IxbelioControlled.Name = "IxbelioControlled"
        Me.IxbelioControlled.Size = New System.Drawing.Size(155, 19)
        Me.IxbelioControlled.TabIndex = 1122
        Me.IxbelioControlled.Text = "Ixbelio has Control of Relay"
        Me.IxbelioControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IxbelioControlled.Visible = False
        '
        'ProXRControlled
        '
        Me.ProXRControlled.BackColor = System.Drawing.Color.ForestGreen
        Me.ProXRControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXRControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXRControlled.ForeColor = System.Drawing.Color.White
        Me.ProXRControlled.Location = New System.Drawing.Point(830, 615)
        Me.ProXRControlled.Name = "ProXRControlled"
        Me.ProXRControlled.Size = New System.Drawing.Size(155, 19)
        Me.ProXRControlled.TabIndex = 1120
        Me.ProXRControlled.Text = "ProXR has Control of Relay"
        Me.ProXRControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProXRControlled.Visible = False
        '
        'ReactorControlled
        '
        Me.ReactorControlled.BackColor = System.Drawing.Color.DarkRed
        Me.ReactorControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReactorControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorControlled.ForeColor = System.Drawing.Color.White
        Me.ReactorControlled.Location = New System.Drawing.Point(669, 615)
        Me.ReactorControlled.Name = "ReactorControlled"
        Me.ReactorControlled.Size = New System.Drawing.Size(155, 19)
        Me.ReactorControlled.TabIndex = 1121
        Me.ReactorControlled.Text = "Reactor has Control of Relay"
        Me.ReactorControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReactorControlled.Visible = False
        '
        'MaskAND_On
        '
        Me.MaskAND_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_On.ForeColor = System.Drawing.Color.White
        Me.MaskAND_On.Location = New System.Drawing.Point(764, 662)
        Me.MaskAND_On.Name = "MaskAND_On"
        Me.MaskAND_On.Size = New System.Drawing.Size(221, 19)
        Me.MaskAND_On.TabIndex = 1129
        Me.MaskAND_On.Text = "Ixbelio On + Reactor On = Relay On"
        Me.MaskAND_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskAND_On.Visible = False
        '
        'MaskOR_On
        '
        Me.MaskOR_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_On.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_On.Location = New System.Drawing.Point(763, 686)
        Me.MaskOR_On.Name = "MaskOR_On"
        Me.MaskOR_On.Size = New System.Drawing.Size(221, 19)
        Me.MaskOR_On.TabIndex = 1128
        Me.MaskOR_On.Text = "Ixbelio On OR Reactor On = Relay On"
        Me.MaskOR_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskOR_On.Visible = False
        '
        'MaskOR_Off
        '
        Me.MaskOR_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_Off.Location = New System.Drawing.Point(508, 686)
        Me.MaskOR_Off.Name = "MaskOR_Off"
        Me.MaskOR_Off.Size = New System.Drawing.Size(249, 19)
        Me.MaskOR_Off.TabIndex = 1131
        Me.MaskOR_Off.Text = "Ixbelio OR Reactor Control this Relay"
        Me.MaskOR_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskOR_Off.Visible = False
        '
        'MaskAND_Off
        '
        Me.MaskAND_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskAND_Off.Location = New System.Drawing.Point(508, 662)
        Me.MaskAND_Off.Name = "MaskAND_Off"
        Me.MaskAND_Off.Size = New System.Drawing.Size(249, 19)
        Me.MaskAND_Off.TabIndex = 1130
        Me.MaskAND_Off.Text = "Ixbelio AND Reactor Control this Relay"
        Me.MaskAND_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskAND_Off.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(17, 618)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 1132
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(328, 613)
        Me.ProgressBar1.Maximum = 31
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(656, 20)
        Me.ProgressBar1.TabIndex = 1137
        Me.ProgressBar1.Visible = False
        '
        'frmFusionTimers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1122, 639)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MaskOR_Off)
        Me.Controls.Add(Me.MaskAND_Off)
        Me.Controls.Add(Me.MaskAND_On)
        Me.Controls.Add(Me.MaskOR_On)
        Me.Controls.Add(Me.IxbelioOn)
        Me.Controls.Add(Me.ReactorOn)
        Me.Controls.Add(Me.ProXROn)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.IxbelioControlled)
        Me.Controls.Add(Me.ProXRControlled)
        Me.Controls.Add(Me.ReactorControlled)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CancelTimer16)
        Me.Controls.Add(Me.CancelTimer15)
        Me.Controls.Add(Me.CancelTimer14)
        Me.Controls.Add(Me.CancelTimer13)
        Me.Controls.Add(Me.CancelTimer12)
        Me.Controls.Add(Me.CancelTimer11)
        Me.Controls.Add(Me.CancelTimer10)
        Me.Controls.Add(Me.CancelTimer9)
        Me.Controls.Add(Me.CancelTimer8)
        Me.Controls.Add(Me.CancelTimer7)
        Me.Controls.Add(Me.CancelTimer6)
        Me.Controls.Add(Me.CancelTimer5)
        Me.Controls.Add(Me.CancelTimer4)
        Me.Controls.Add(Me.CancelTimer3)
        Me.Controls.Add(Me.CancelTimer2)
        Me.Controls.Add(Me.CancelTimer1)
        Me.Controls.Add(Me.EndEvent16)
        Me.Controls.Add(Me.EndEvent15)
        Me.Controls.Add(Me.EndEvent14)
        Me.Controls.Add(Me.EndEvent13)
        Me.Controls.Add(Me.EndEvent12)
        Me.Controls.Add(Me.EndEvent11)
        Me.Controls.Add(Me.EndEvent10)
        Me.Controls.Add(Me.EndEvent9)
        Me.Controls.Add(Me.EndEvent8)
        Me.Controls.Add(Me.EndEvent7)
        Me.Controls.Add(Me.EndEvent6)
        Me.Controls.Add(Me.EndEvent5)
        Me.Controls.Add(Me.EndEvent4)
        Me.Controls.Add(Me.EndEvent3)
        Me.Controls.Add(Me.EndEvent2)
        Me.Controls.Add(Me.EndEvent1)
        Me.Controls.Add(Me.ConstantEvent16)
        Me.Controls.Add(Me.ConstantEvent15)
        Me.Controls.Add(Me.ConstantEvent14)
        Me.Controls.Add(Me.ConstantEvent13)
        Me.Controls.Add(Me.ConstantEvent12)
        Me.Controls.Add(Me.ConstantEvent11)
        Me.Controls.Add(Me.ConstantEvent10)
        Me.Controls.Add(Me.ConstantEvent9)
        Me.Controls.Add(Me.ConstantEvent8)
        Me.Controls.Add(Me.ConstantEvent7)
        Me.Controls.Add(Me.ConstantEvent6)
        Me.Controls.Add(Me.ConstantEvent5)
        Me.Controls.Add(Me.ConstantEvent4)
        Me.Controls.Add(Me.ConstantEvent3)
        Me.Controls.Add(Me.ConstantEvent2)
        Me.Controls.Add(Me.TriggerTimer16)
        Me.Controls.Add(Me.TriggerTimer15)
        Me.Controls.Add(Me.TriggerTimer14)
        Me.Controls.Add(Me.TriggerTimer13)
        Me.Controls.Add(Me.TriggerTimer12)
        Me.Controls.Add(Me.TriggerTimer11)
        Me.Controls.Add(Me.TriggerTimer10)
        Me.Controls.Add(Me.TriggerTimer9)
        Me.Controls.Add(Me.TriggerTimer8)
        Me.Controls.Add(Me.TriggerTimer7)
        Me.Controls.Add(Me.TriggerTimer6)
        Me.Controls.Add(Me.TriggerTimer5)
        Me.Controls.Add(Me.TriggerTimer4)
        Me.Controls.Add(Me.TriggerTimer3)
        Me.Controls.Add(Me.TriggerTimer2)
        Me.Controls.Add(Me.TriggerTimer1)
        Me.Controls.Add(Me.CurrentTime16)
        Me.Controls.Add(Me.CurrentTime15)
        Me.Controls.Add(Me.CurrentTime14)
        Me.Controls.Add(Me.CurrentTime13)
        Me.Controls.Add(Me.CurrentTime12)
        Me.Controls.Add(Me.CurrentTime11)
        Me.Controls.Add(Me.CurrentTime10)
        Me.Controls.Add(Me.CurrentTime9)
        Me.Controls.Add(Me.CurrentTime8)
        Me.Controls.Add(Me.CurrentTime7)
        Me.Controls.Add(Me.CurrentTime6)
        Me.Controls.Add(Me.CurrentTime5)
        Me.Controls.Add(Me.CurrentTime4)
        Me.Controls.Add(Me.CurrentTime3)
        Me.Controls.Add(Me.CurrentTime2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CurrentTime1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ConstantEvent1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MinutesLabel)
        Me.Controls.Add(Me.Seconds16)
        Me.Controls.Add(Me.Minutes16)
        Me.Controls.Add(Me.Hours16)
        Me.Controls.Add(Me.Seconds15)
        Me.Controls.Add(Me.Minutes15)
        Me.Controls.Add(Me.Hours15)
        Me.Controls.Add(Me.Seconds14)
        Me.Controls.Add(Me.Minutes14)
        Me.Controls.Add(Me.Hours14)
        Me.Controls.Add(Me.Seconds13)
        Me.Controls.Add(Me.Minutes13)
        Me.Controls.Add(Me.Hours13)
        Me.Controls.Add(Me.Seconds12)
        Me.Controls.Add(Me.Minutes12)
        Me.Controls.Add(Me.Hours12)
        Me.Controls.Add(Me.Seconds11)
        Me.Controls.Add(Me.Minutes11)
        Me.Controls.Add(Me.Hours11)
        Me.Controls.Add(Me.Seconds10)
        Me.Controls.Add(Me.Minutes10)
        Me.Controls.Add(Me.Hours10)
        Me.Controls.Add(Me.Seconds9)
        Me.Controls.Add(Me.Minutes9)
        Me.Controls.Add(Me.Hours9)
        Me.Controls.Add(Me.Seconds8)
        Me.Controls.Add(Me.Minutes8)
        Me.Controls.Add(Me.Hours8)
        Me.Controls.Add(Me.Seconds7)
        Me.Controls.Add(Me.Minutes7)
        Me.Controls.Add(Me.Hours7)
        Me.Controls.Add(Me.Seconds6)
        Me.Controls.Add(Me.Minutes6)
        Me.Controls.Add(Me.Hours6)
        Me.Controls.Add(Me.Seconds5)
        Me.Controls.Add(Me.Minutes5)
        Me.Controls.Add(Me.Hours5)
        Me.Controls.Add(Me.Seconds4)
        Me.Controls.Add(Me.Minutes4)
        Me.Controls.Add(Me.Hours4)
        Me.Controls.Add(Me.Seconds3)
        Me.Controls.Add(Me.Minutes3)
        Me.Controls.Add(Me.Hours3)
        Me.Controls.Add(Me.Seconds2)
        Me.Controls.Add(Me.Minutes2)
        Me.Controls.Add(Me.Hours2)
        Me.Controls.Add(Me.SecondsLabel)
        Me.Controls.Add(Me.Seconds1)
        Me.Controls.Add(Me.HoursLabel)
        Me.Controls.Add(Me.Minutes1)
        Me.Controls.Add(Me.Hours1)
        Me.Name = "frmFusionTimers"
        Me.Text = "Fusion Reactor: Timer Configuration"
        CType(Me.Seconds16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seconds1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Hours1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GiveControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
