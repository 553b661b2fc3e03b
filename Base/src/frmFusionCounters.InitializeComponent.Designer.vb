Partial Class frmFusionCounters
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GiveAllRelaysToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Events = New System.Windows.Forms.CheckedListBox
        Me.B7 = New System.Windows.Forms.Label
        Me.B0_1 = New System.Windows.Forms.Label
        Me.B1_1 = New System.Windows.Forms.Label
        Me.B2_1 = New System.Windows.Forms.Label
        Me.B3_1 = New System.Windows.Forms.Label
        Me.B4_1 = New System.Windows.Forms.Label
        Me.B5_1 = New System.Windows.Forms.Label
        Me.B6_1 = New System.Windows.Forms.Label
        Me.B7_1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CounterRaw1 = New System.Windows.Forms.Label
        Me.TestDown1 = New System.Windows.Forms.Button
        Me.TestUp1 = New System.Windows.Forms.Button
        Me.Min1 = New System.Windows.Forms.NumericUpDown
        Me.Max1 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.PowerUp1 = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.CounterType1 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.CounterType2 = New System.Windows.Forms.ComboBox
        Me.PowerUp2 = New System.Windows.Forms.NumericUpDown
        Me.Max2 = New System.Windows.Forms.NumericUpDown
        Me.Min2 = New System.Windows.Forms.NumericUpDown
        Me.TestUp2 = New System.Windows.Forms.Button
        Me.TestDown2 = New System.Windows.Forms.Button
        Me.CounterRaw2 = New System.Windows.Forms.Label
        Me.B0_2 = New System.Windows.Forms.Label
        Me.B1_2 = New System.Windows.Forms.Label
        Me.B2_2 = New System.Windows.Forms.Label
        Me.B3_2 = New System.Windows.Forms.Label
        Me.B4_2 = New System.Windows.Forms.Label
        Me.B5_2 = New System.Windows.Forms.Label
        Me.B6_2 = New System.Windows.Forms.Label
        Me.B7_2 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.CounterType3 = New System.Windows.Forms.ComboBox
        Me.PowerUp3 = New System.Windows.Forms.NumericUpDown
        Me.Max3 = New System.Windows.Forms.NumericUpDown
        Me.Min3 = New System.Windows.Forms.NumericUpDown
        Me.TestUp3 = New System.Windows.Forms.Button
        Me.TestDown3 = New System.Windows.Forms.Button
        Me.CounterRaw3 = New System.Windows.Forms.Label
        Me.B0_3 = New System.Windows.Forms.Label
        Me.B1_3 = New System.Windows.Forms.Label
        Me.B2_3 = New System.Windows.Forms.Label
        Me.B3_3 = New System.Windows.Forms.Label
        Me.B4_3 = New System.Windows.Forms.Label
        Me.B5_3 = New System.Windows.Forms.Label
        Me.B6_3 = New System.Windows.Forms.Label
        Me.B7_3 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.CounterType4 = New System.Windows.Forms.ComboBox
        Me.PowerUp4 = New System.Windows.Forms.NumericUpDown
        Me.Max4 = New System.Windows.Forms.NumericUpDown
        Me.Min4 = New System.Windows.Forms.NumericUpDown
        Me.TestUp4 = New System.Windows.Forms.Button
        Me.TestDown4 = New System.Windows.Forms.Button
        Me.CounterRaw4 = New System.Windows.Forms.Label
        Me.B0_4 = New System.Windows.Forms.Label
        Me.B1_4 = New System.Windows.Forms.Label
        Me.B2_4 = New System.Windows.Forms.Label
        Me.B3_4 = New System.Windows.Forms.Label
        Me.B4_4 = New System.Windows.Forms.Label
        Me.B5_4 = New System.Windows.Forms.Label
        Me.B6_4 = New System.Windows.Forms.Label
        Me.B7_4 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.CounterType5 = New System.Windows.Forms.ComboBox
        Me.PowerUp5 = New System.Windows.Forms.NumericUpDown
        Me.Max5 = New System.Windows.Forms.NumericUpDown
        Me.Min5 = New System.Windows.Forms.NumericUpDown
        Me.TestUp5 = New System.Windows.Forms.Button
        Me.TestDown5 = New System.Windows.Forms.Button
        Me.CounterRaw5 = New System.Windows.Forms.Label
        Me.B0_5 = New System.Windows.Forms.Label
        Me.B1_5 = New System.Windows.Forms.Label
        Me.B2_5 = New System.Windows.Forms.Label
        Me.B3_5 = New System.Windows.Forms.Label
        Me.B4_5 = New System.Windows.Forms.Label
        Me.B5_5 = New System.Windows.Forms.Label
        Me.B6_5 = New System.Windows.Forms.Label
        Me.B7_5 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.CounterType6 = New System.Windows.Forms.ComboBox
        Me.PowerUp6 = New System.Windows.Forms.NumericUpDown
        Me.Max6 = New System.Windows.Forms.NumericUpDown
        Me.Min6 = New System.Windows.Forms.NumericUpDown
        Me.TestUp6 = New System.Windows.Forms.Button
        Me.TestDown6 = New System.Windows.Forms.Button
        Me.CounterRaw6 = New System.Windows.Forms.Label
        Me.B0_6 = New System.Windows.Forms.Label
        Me.B1_6 = New System.Windows.Forms.Label
        Me.B2_6 = New System.Windows.Forms.Label
        Me.B3_6 = New System.Windows.Forms.Label
        Me.B4_6 = New System.Windows.Forms.Label
        Me.B5_6 = New System.Windows.Forms.Label
        Me.B6_6 = New System.Windows.Forms.Label
        Me.B7_6 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.CounterType7 = New System.Windows.Forms.ComboBox
        Me.PowerUp7 = New System.Windows.Forms.NumericUpDown
        Me.Max7 = New System.Windows.Forms.NumericUpDown
        Me.Min7 = New System.Windows.Forms.NumericUpDown
        Me.TestUp7 = New System.Windows.Forms.Button
        Me.TestDown7 = New System.Windows.Forms.Button
        Me.CounterRaw7 = New System.Windows.Forms.Label
        Me.B0_7 = New System.Windows.Forms.Label
        Me.B1_7 = New System.Windows.Forms.Label
        Me.B2_7 = New System.Windows.Forms.Label
        Me.B3_7 = New System.Windows.Forms.Label
        Me.B4_7 = New System.Windows.Forms.Label
        Me.B5_7 = New System.Windows.Forms.Label
        Me.B6_7 = New System.Windows.Forms.Label
        Me.B7_7 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.CounterType8 = New System.Windows.Forms.ComboBox
        Me.PowerUp8 = New System.Windows.Forms.NumericUpDown
        Me.Max8 = New System.Windows.Forms.NumericUpDown
        Me.Min8 = New System.Windows.Forms.NumericUpDown
        Me.TestUp8 = New System.Windows.Forms.Button
        Me.TestDown8 = New System.Windows.Forms.Button
        Me.CounterRaw8 = New System.Windows.Forms.Label
        Me.B0_8 = New System.Windows.Forms.Label
        Me.B1_8 = New System.Windows.Forms.Label
        Me.B2_8 = New System.Windows.Forms.Label
        Me.B3_8 = New System.Windows.Forms.Label
        Me.B4_8 = New System.Windows.Forms.Label
        Me.B5_8 = New System.Windows.Forms.Label
        Me.B6_8 = New System.Windows.Forms.Label
        Me.B7_8 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.CounterType9 = New System.Windows.Forms.ComboBox
        Me.PowerUp9 = New System.Windows.Forms.NumericUpDown
        Me.Max9 = New System.Windows.Forms.NumericUpDown
        Me.Min9 = New System.Windows.Forms.NumericUpDown
        Me.TestUp9 = New System.Windows.Forms.Button
        Me.TestDown9 = New System.Windows.Forms.Button
        Me.CounterRaw9 = New System.Windows.Forms.Label
        Me.B0_9 = New System.Windows.Forms.Label
        Me.B1_9 = New System.Windows.Forms.Label
        Me.B2_9 = New System.Windows.Forms.Label
        Me.B3_9 = New System.Windows.Forms.Label
        Me.B4_9 = New System.Windows.Forms.Label
        Me.B5_9 = New System.Windows.Forms.Label
        Me.B6_9 = New System.Windows.Forms.Label
        Me.B7_9 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.CounterType10 = New System.Windows.Forms.ComboBox
        Me.PowerUp10 = New System.Windows.Forms.NumericUpDown
        Me.Max10 = New System.Windows.Forms.NumericUpDown
        Me.Min10 = New System.Windows.Forms.NumericUpDown
        Me.TestUp10 = New System.Windows.Forms.Button
        Me.TestDown10 = New System.Windows.Forms.Button
        Me.CounterRaw10 = New System.Windows.Forms.Label
        Me.B0_10 = New System.Windows.Forms.Label
        Me.B1_10 = New System.Windows.Forms.Label
        Me.B2_10 = New System.Windows.Forms.Label
        Me.B3_10 = New System.Windows.Forms.Label
        Me.B4_10 = New System.Windows.Forms.Label
        Me.B5_10 = New System.Windows.Forms.Label
        Me.B6_10 = New System.Windows.Forms.Label
        Me.B7_10 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.CounterType11 = New System.Windows.Forms.ComboBox
        Me.PowerUp11 = New System.Windows.Forms.NumericUpDown
        Me.Max11 = New System.Windows.Forms.NumericUpDown
        Me.Min11 = New System.Windows.Forms.NumericUpDown
        Me.TestUp11 = New System.Windows.Forms.Button
        Me.TestDown11 = New System.Windows.Forms.Button
        Me.CounterRaw11 = New System.Windows.Forms.Label
        Me.B0_11 = New System.Windows.Forms.Label
        Me.B1_11 = New System.Windows.Forms.Label
        Me.B2_11 = New System.Windows.Forms.Label
        Me.B3_11 = New System.Windows.Forms.Label
        Me.B4_11 = New System.Windows.Forms.Label
        Me.B5_11 = New System.Windows.Forms.Label
        Me.B6_11 = New System.Windows.Forms.Label
        Me.B7_11 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.CounterType12 = New System.Windows.Forms.ComboBox
        Me.PowerUp12 = New System.Windows.Forms.NumericUpDown
        Me.Max12 = New System.Windows.Forms.NumericUpDown
        Me.Min12 = New System.Windows.Forms.NumericUpDown
        Me.TestUp12 = New System.Windows.Forms.Button
        Me.TestDown12 = New System.Windows.Forms.Button
        Me.CounterRaw12 = New System.Windows.Forms.Label
        Me.B0_12 = New System.Windows.Forms.Label
        Me.B1_12 = New System.Windows.Forms.Label
        Me.B2_12 = New System.Windows.Forms.Label
        Me.B3_12 = New System.Windows.Forms.Label
        Me.B4_12 = New System.Windows.Forms.Label
        Me.B5_12 = New System.Windows.Forms.Label
        Me.B6_12 = New System.Windows.Forms.Label
        Me.B7_12 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.CounterType13 = New System.Windows.Forms.ComboBox
        Me.PowerUp13 = New System.Windows.Forms.NumericUpDown
        Me.Max13 = New System.Windows.Forms.NumericUpDown
        Me.Min13 = New System.Windows.Forms.NumericUpDown
        Me.TestUp13 = New System.Windows.Forms.Button
        Me.TestDown13 = New System.Windows.Forms.Button
        Me.CounterRaw13 = New System.Windows.Forms.Label
        Me.B0_13 = New System.Windows.Forms.Label
        Me.B1_13 = New System.Windows.Forms.Label
        Me.B2_13 = New System.Windows.Forms.Label
        Me.B3_13 = New System.Windows.Forms.Label
        Me.B4_13 = New System.Windows.Forms.Label
        Me.B5_13 = New System.Windows.Forms.Label
        Me.B6_13 = New System.Windows.Forms.Label
        Me.B7_13 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.CounterType14 = New System.Windows.Forms.ComboBox
        Me.PowerUp14 = New System.Windows.Forms.NumericUpDown
        Me.Max14 = New System.Windows.Forms.NumericUpDown
        Me.Min14 = New System.Windows.Forms.NumericUpDown
        Me.TestUp14 = New System.Windows.Forms.Button
        Me.TestDown14 = New System.Windows.Forms.Button
        Me.CounterRaw14 = New System.Windows.Forms.Label
        Me.B0_14 = New System.Windows.Forms.Label
        Me.B1_14 = New System.Windows.Forms.Label
        Me.B2_14 = New System.Windows.Forms.Label
        Me.B3_14 = New System.Windows.Forms.Label
        Me.B4_14 = New System.Windows.Forms.Label
        Me.B5_14 = New System.Windows.Forms.Label
        Me.B6_14 = New System.Windows.Forms.Label
        Me.B7_14 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.CounterType15 = New System.Windows.Forms.ComboBox
        Me.PowerUp15 = New System.Windows.Forms.NumericUpDown
        Me.Max15 = New System.Windows.Forms.NumericUpDown
        Me.Min15 = New System.Windows.Forms.NumericUpDown
        Me.TestUp15 = New System.Windows.Forms.Button
        Me.TestDown15 = New System.Windows.Forms.Button
        Me.CounterRaw15 = New System.Windows.Forms.Label
        Me.B0_15 = New System.Windows.Forms.Label
        Me.B1_15 = New System.Windows.Forms.Label
        Me.B2_15 = New System.Windows.Forms.Label
        Me.B3_15 = New System.Windows.Forms.Label
        Me.B4_15 = New System.Windows.Forms.Label
        Me.B5_15 = New System.Windows.Forms.Label
        Me.B6_15 = New System.Windows.Forms.Label
        Me.B7_15 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.CounterType16 = New System.Windows.Forms.ComboBox
        Me.PowerUp16 = New System.Windows.Forms.NumericUpDown
        Me.Max16 = New System.Windows.Forms.NumericUpDown
        Me.Min16 = New System.Windows.Forms.NumericUpDown
        Me.TestUp16 = New System.Windows.Forms.Button
        Me.TestDown16 = New System.Windows.Forms.Button
        Me.CounterRaw16 = New System.Windows.Forms.Label
        Me.B0_16 = New System.Windows.Forms.Label
        Me.B1_16 = New System.Windows.Forms.Label
        Me.B2_16 = New System.Windows.Forms.Label
        Me.B3_16 = New System.Windows.Forms.Label
        Me.B4_16 = New System.Windows.Forms.Label
        Me.B5_16 = New System.Windows.Forms.Label
        Me.B6_16 = New System.Windows.Forms.Label
        Me.B7_16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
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
        Me.DetailMap = New System.Windows.Forms.Button
        Me.IxbelioOn = New System.Windows.Forms.Label
        Me.ReactorOn = New System.Windows.Forms.Label
        Me.ProXROn = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.IxbelioControlled = New System.Windows.Forms.Label
        Me.ProXRControlled = New System.Windows.Forms.Label
        Me.ReactorControlled = New System.Windows.Forms.Label
        Me.MaskOR_Off = New System.Windows.Forms.Label
        Me.MaskAND_On = New System.Windows.Forms.Label
        Me.MaskOR_On = New System.Windows.Forms.Label
        Me.MaskAND_Off = New System.Windows.Forms.Label
        Me.GiveControl = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1.SuspendLayout()
        Me.GiveControl.SuspendLayout()
        CType(Me.Min1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerUp16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Min16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 600)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(110, 13)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.Text = "Quick Start Guide"
        '
        'Events
        '
        Me.Events.FormattingEnabled = True
        Me.Events.Location = New System.Drawing.Point(6, 640)
        Me.Events.Name = "Events"
        Me.Events.Size = New System.Drawing.Size(120, 19)
        Me.Events.TabIndex = 2
        Me.Events.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(72, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(174, 16)
        Me.Label9.Text = "Counter Bit Pattern"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(28, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.Text = "Counter"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7
        '
        Me.B7.Location = New System.Drawing.Point(72, 16)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(20, 16)
        Me.B7.Text = "B7"
        Me.B7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(94, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 16)
        Me.Label2.Text = "B6"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(116, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 16)
        Me.Label3.Text = "B5"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(138, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 16)
        Me.Label4.Text = "B4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(160, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 16)
        Me.Label5.Text = "B3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(182, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 16)
        Me.Label6.Text = "B2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(204, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 16)
        Me.Label7.Text = "B1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(226, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 16)
        Me.Label8.Text = "B0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(350, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 16)
        Me.Label11.Text = "Min"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(406, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 16)
        Me.Label12.Text = "Max"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(462, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 16)
        Me.Label13.Text = "Power Up"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(518, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(316, 16)
        Me.Label14.Text = "Counter Type"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(4, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 22)
        Me.Label10.Text = "1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw1
        '
        Me.CounterRaw1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw1.Location = New System.Drawing.Point(32, 36)
        Me.CounterRaw1.Name = "CounterRaw1"
        Me.CounterRaw1.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw1.Text = "0"
        Me.CounterRaw1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_1
        '
        Me.B7_1.BackColor = System.Drawing.Color.White
        Me.B7_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_1.Location = New System.Drawing.Point(72, 36)
        Me.B7_1.Name = "B7_1"
        Me.B7_1.Size = New System.Drawing.Size(20, 22)
        Me.B7_1.Text = "0"
        Me.B7_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_1
        '
        Me.B6_1.BackColor = System.Drawing.Color.White
        Me.B6_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_1.Location = New System.Drawing.Point(94, 36)
        Me.B6_1.Name = "B6_1"
        Me.B6_1.Size = New System.Drawing.Size(20, 22)
        Me.B6_1.Text = "0"
        Me.B6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_1
        '
        Me.B5_1.BackColor = System.Drawing.Color.White
        Me.B5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_1.Location = New System.Drawing.Point(116, 36)
        Me.B5_1.Name = "B5_1"
        Me.B5_1.Size = New System.Drawing.Size(20, 22)
        Me.B5_1.Text = "0"
        Me.B5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_1
        '
        Me.B4_1.BackColor = System.Drawing.Color.White
        Me.B4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_1.Location = New System.Drawing.Point(138, 36)
        Me.B4_1.Name = "B4_1"
        Me.B4_1.Size = New System.Drawing.Size(20, 22)
        Me.B4_1.Text = "0"
        Me.B4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_1
        '
        Me.B3_1.BackColor = System.Drawing.Color.White
        Me.B3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_1.Location = New System.Drawing.Point(160, 36)
        Me.B3_1.Name = "B3_1"
        Me.B3_1.Size = New System.Drawing.Size(20, 22)
        Me.B3_1.Text = "0"
        Me.B3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_1
        '
        Me.B2_1.BackColor = System.Drawing.Color.White
        Me.B2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_1.Location = New System.Drawing.Point(182, 36)
        Me.B2_1.Name = "B2_1"
        Me.B2_1.Size = New System.Drawing.Size(20, 22)
        Me.B2_1.Text = "0"
        Me.B2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_1
        '
        Me.B1_1.BackColor = System.Drawing.Color.White
        Me.B1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_1.Location = New System.Drawing.Point(204, 36)
        Me.B1_1.Name = "B1_1"
        Me.B1_1.Size = New System.Drawing.Size(20, 22)
        Me.B1_1.Text = "0"
        Me.B1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_1
        '
        Me.B0_1.BackColor = System.Drawing.Color.White
        Me.B0_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_1.Location = New System.Drawing.Point(226, 36)
        Me.B0_1.Name = "B0_1"
        Me.B0_1.Size = New System.Drawing.Size(20, 22)
        Me.B0_1.Text = "0"
        Me.B0_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp1
        '
        Me.TestUp1.Location = New System.Drawing.Point(252, 34)
        Me.TestUp1.Name = "TestUp1"
        Me.TestUp1.Size = New System.Drawing.Size(46, 26)
        Me.TestUp1.TabIndex = 3
        Me.TestUp1.Tag = "1"
        Me.TestUp1.Text = "Up"
        Me.TestUp1.UseVisualStyleBackColor = True
        '
        'TestDown1
        '
        Me.TestDown1.Location = New System.Drawing.Point(300, 34)
        Me.TestDown1.Name = "TestDown1"
        Me.TestDown1.Size = New System.Drawing.Size(46, 26)
        Me.TestDown1.TabIndex = 4
        Me.TestDown1.Tag = "1"
        Me.TestDown1.Text = "Down"
        Me.TestDown1.UseVisualStyleBackColor = True
        '
        'Min1
        '
        Me.Min1.Location = New System.Drawing.Point(350, 37)
        Me.Min1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min1.Name = "Min1"
        Me.Min1.Size = New System.Drawing.Size(52, 20)
        Me.Min1.TabIndex = 5
        Me.Min1.Tag = "1"
        '
        'Max1
        '
        Me.Max1.Location = New System.Drawing.Point(406, 37)
        Me.Max1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max1.Name = "Max1"
        Me.Max1.Size = New System.Drawing.Size(52, 20)
        Me.Max1.TabIndex = 6
        Me.Max1.Tag = "1"
        '
        'PowerUp1
        '
        Me.PowerUp1.Location = New System.Drawing.Point(462, 37)
        Me.PowerUp1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp1.Name = "PowerUp1"
        Me.PowerUp1.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp1.TabIndex = 7
        Me.PowerUp1.Tag = "1"
        '
        'CounterType1
        '
        Me.CounterType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType1.FormattingEnabled = True
        Me.CounterType1.Location = New System.Drawing.Point(518, 37)
        Me.CounterType1.Name = "CounterType1"
        Me.CounterType1.Size = New System.Drawing.Size(316, 21)
        Me.CounterType1.TabIndex = 8
        Me.CounterType1.Tag = "1"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(4, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 22)
        Me.Label15.Text = "2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw2
        '
        Me.CounterRaw2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw2.Location = New System.Drawing.Point(32, 71)
        Me.CounterRaw2.Name = "CounterRaw2"
        Me.CounterRaw2.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw2.Text = "0"
        Me.CounterRaw2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_2
        '
        Me.B7_2.BackColor = System.Drawing.Color.White
        Me.B7_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_2.Location = New System.Drawing.Point(72, 71)
        Me.B7_2.Name = "B7_2"
        Me.B7_2.Size = New System.Drawing.Size(20, 22)
        Me.B7_2.Text = "0"
        Me.B7_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_2
        '
        Me.B6_2.BackColor = System.Drawing.Color.White
        Me.B6_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_2.Location = New System.Drawing.Point(94, 71)
        Me.B6_2.Name = "B6_2"
        Me.B6_2.Size = New System.Drawing.Size(20, 22)
        Me.B6_2.Text = "0"
        Me.B6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_2
        '
        Me.B5_2.BackColor = System.Drawing.Color.White
        Me.B5_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_2.Location = New System.Drawing.Point(116, 71)
        Me.B5_2.Name = "B5_2"
        Me.B5_2.Size = New System.Drawing.Size(20, 22)
        Me.B5_2.Text = "0"
        Me.B5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_2
        '
        Me.B4_2.BackColor = System.Drawing.Color.White
        Me.B4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_2.Location = New System.Drawing.Point(138, 71)
        Me.B4_2.Name = "B4_2"
        Me.B4_2.Size = New System.Drawing.Size(20, 22)
        Me.B4_2.Text = "0"
        Me.B4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_2
        '
        Me.B3_2.BackColor = System.Drawing.Color.White
        Me.B3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_2.Location = New System.Drawing.Point(160, 71)
        Me.B3_2.Name = "B3_2"
        Me.B3_2.Size = New System.Drawing.Size(20, 22)
        Me.B3_2.Text = "0"
        Me.B3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_2
        '
        Me.B2_2.BackColor = System.Drawing.Color.White
        Me.B2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_2.Location = New System.Drawing.Point(182, 71)
        Me.B2_2.Name = "B2_2"
        Me.B2_2.Size = New System.Drawing.Size(20, 22)
        Me.B2_2.Text = "0"
        Me.B2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_2
        '
        Me.B1_2.BackColor = System.Drawing.Color.White
        Me.B1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_2.Location = New System.Drawing.Point(204, 71)
        Me.B1_2.Name = "B1_2"
        Me.B1_2.Size = New System.Drawing.Size(20, 22)
        Me.B1_2.Text = "0"
        Me.B1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_2
        '
        Me.B0_2.BackColor = System.Drawing.Color.White
        Me.B0_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_2.Location = New System.Drawing.Point(226, 71)
        Me.B0_2.Name = "B0_2"
        Me.B0_2.Size = New System.Drawing.Size(20, 22)
        Me.B0_2.Text = "0"
        Me.B0_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp2
        '
        Me.TestUp2.Location = New System.Drawing.Point(252, 69)
        Me.TestUp2.Name = "TestUp2"
        Me.TestUp2.Size = New System.Drawing.Size(46, 26)
        Me.TestUp2.TabIndex = 9
        Me.TestUp2.Tag = "2"
        Me.TestUp2.Text = "Up"
        Me.TestUp2.UseVisualStyleBackColor = True
        '
        'TestDown2
        '
        Me.TestDown2.Location = New System.Drawing.Point(300, 69)
        Me.TestDown2.Name = "TestDown2"
        Me.TestDown2.Size = New System.Drawing.Size(46, 26)
        Me.TestDown2.TabIndex = 10
        Me.TestDown2.Tag = "2"
        Me.TestDown2.Text = "Down"
        Me.TestDown2.UseVisualStyleBackColor = True
        '
        'Min2
        '
        Me.Min2.Location = New System.Drawing.Point(350, 72)
        Me.Min2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min2.Name = "Min2"
        Me.Min2.Size = New System.Drawing.Size(52, 20)
        Me.Min2.TabIndex = 11
        Me.Min2.Tag = "2"
        '
        'Max2
        '
        Me.Max2.Location = New System.Drawing.Point(406, 72)
        Me.Max2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max2.Name = "Max2"
        Me.Max2.Size = New System.Drawing.Size(52, 20)
        Me.Max2.TabIndex = 12
        Me.Max2.Tag = "2"
        '
        'PowerUp2
        '
        Me.PowerUp2.Location = New System.Drawing.Point(462, 72)
        Me.PowerUp2.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp2.Name = "PowerUp2"
        Me.PowerUp2.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp2.TabIndex = 13
        Me.PowerUp2.Tag = "2"
        '
        'CounterType2
        '
        Me.CounterType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType2.FormattingEnabled = True
        Me.CounterType2.Location = New System.Drawing.Point(518, 72)
        Me.CounterType2.Name = "CounterType2"
        Me.CounterType2.Size = New System.Drawing.Size(316, 21)
        Me.CounterType2.TabIndex = 14
        Me.CounterType2.Tag = "2"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(4, 106)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 22)
        Me.Label25.Text = "3"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw3
        '
        Me.CounterRaw3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw3.Location = New System.Drawing.Point(32, 106)
        Me.CounterRaw3.Name = "CounterRaw3"
        Me.CounterRaw3.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw3.Text = "0"
        Me.CounterRaw3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_3
        '
        Me.B7_3.BackColor = System.Drawing.Color.White
        Me.B7_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_3.Location = New System.Drawing.Point(72, 106)
        Me.B7_3.Name = "B7_3"
        Me.B7_3.Size = New System.Drawing.Size(20, 22)
        Me.B7_3.Text = "0"
        Me.B7_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_3
        '
        Me.B6_3.BackColor = System.Drawing.Color.White
        Me.B6_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_3.Location = New System.Drawing.Point(94, 106)
        Me.B6_3.Name = "B6_3"
        Me.B6_3.Size = New System.Drawing.Size(20, 22)
        Me.B6_3.Text = "0"
        Me.B6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_3
        '
        Me.B5_3.BackColor = System.Drawing.Color.White
        Me.B5_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_3.Location = New System.Drawing.Point(116, 106)
        Me.B5_3.Name = "B5_3"
        Me.B5_3.Size = New System.Drawing.Size(20, 22)
        Me.B5_3.Text = "0"
        Me.B5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_3
        '
        Me.B4_3.BackColor = System.Drawing.Color.White
        Me.B4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_3.Location = New System.Drawing.Point(138, 106)
        Me.B4_3.Name = "B4_3"
        Me.B4_3.Size = New System.Drawing.Size(20, 22)
        Me.B4_3.Text = "0"
        Me.B4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_3
        '
        Me.B3_3.BackColor = System.Drawing.Color.White
        Me.B3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_3.Location = New System.Drawing.Point(160, 106)
        Me.B3_3.Name = "B3_3"
        Me.B3_3.Size = New System.Drawing.Size(20, 22)
        Me.B3_3.Text = "0"
        Me.B3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_3
        '
        Me.B2_3.BackColor = System.Drawing.Color.White
        Me.B2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_3.Location = New System.Drawing.Point(182, 106)
        Me.B2_3.Name = "B2_3"
        Me.B2_3.Size = New System.Drawing.Size(20, 22)
        Me.B2_3.Text = "0"
        Me.B2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_3
        '
        Me.B1_3.BackColor = System.Drawing.Color.White
        Me.B1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_3.Location = New System.Drawing.Point(204, 106)
        Me.B1_3.Name = "B1_3"
        Me.B1_3.Size = New System.Drawing.Size(20, 22)
        Me.B1_3.Text = "0"
        Me.B1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_3
        '
        Me.B0_3.BackColor = System.Drawing.Color.White
        Me.B0_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_3.Location = New System.Drawing.Point(226, 106)
        Me.B0_3.Name = "B0_3"
        Me.B0_3.Size = New System.Drawing.Size(20, 22)
        Me.B0_3.Text = "0"
        Me.B0_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp3
        '
        Me.TestUp3.Location = New System.Drawing.Point(252, 104)
        Me.TestUp3.Name = "TestUp3"
        Me.TestUp3.Size = New System.Drawing.Size(46, 26)
        Me.TestUp3.TabIndex = 15
        Me.TestUp3.Tag = "3"
        Me.TestUp3.Text = "Up"
        Me.TestUp3.UseVisualStyleBackColor = True
        '
        'TestDown3
        '
        Me.TestDown3.Location = New System.Drawing.Point(300, 104)
        Me.TestDown3.Name = "TestDown3"
        Me.TestDown3.Size = New System.Drawing.Size(46, 26)
        Me.TestDown3.TabIndex = 16
        Me.TestDown3.Tag = "3"
        Me.TestDown3.Text = "Down"
        Me.TestDown3.UseVisualStyleBackColor = True
        '
        'Min3
        '
        Me.Min3.Location = New System.Drawing.Point(350, 107)
        Me.Min3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min3.Name = "Min3"
        Me.Min3.Size = New System.Drawing.Size(52, 20)
        Me.Min3.TabIndex = 17
        Me.Min3.Tag = "3"
        '
        'Max3
        '
        Me.Max3.Location = New System.Drawing.Point(406, 107)
        Me.Max3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max3.Name = "Max3"
        Me.Max3.Size = New System.Drawing.Size(52, 20)
        Me.Max3.TabIndex = 18
        Me.Max3.Tag = "3"
        '
        'PowerUp3
        '
        Me.PowerUp3.Location = New System.Drawing.Point(462, 107)
        Me.PowerUp3.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp3.Name = "PowerUp3"
        Me.PowerUp3.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp3.TabIndex = 19
        Me.PowerUp3.Tag = "3"
        '
        'CounterType3
        '
        Me.CounterType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType3.FormattingEnabled = True
        Me.CounterType3.Location = New System.Drawing.Point(518, 107)
        Me.CounterType3.Name = "CounterType3"
        Me.CounterType3.Size = New System.Drawing.Size(316, 21)
        Me.CounterType3.TabIndex = 20
        Me.CounterType3.Tag = "3"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(4, 141)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 22)
        Me.Label35.Text = "4"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw4
        '
        Me.CounterRaw4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw4.Location = New System.Drawing.Point(32, 141)
        Me.CounterRaw4.Name = "CounterRaw4"
        Me.CounterRaw4.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw4.Text = "0"
        Me.CounterRaw4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_4
        '
        Me.B7_4.BackColor = System.Drawing.Color.White
        Me.B7_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_4.Location = New System.Drawing.Point(72, 141)
        Me.B7_4.Name = "B7_4"
        Me.B7_4.Size = New System.Drawing.Size(20, 22)
        Me.B7_4.Text = "0"
        Me.B7_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_4
        '
        Me.B6_4.BackColor = System.Drawing.Color.White
        Me.B6_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_4.Location = New System.Drawing.Point(94, 141)
        Me.B6_4.Name = "B6_4"
        Me.B6_4.Size = New System.Drawing.Size(20, 22)
        Me.B6_4.Text = "0"
        Me.B6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_4
        '
        Me.B5_4.BackColor = System.Drawing.Color.White
        Me.B5_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_4.Location = New System.Drawing.Point(116, 141)
        Me.B5_4.Name = "B5_4"
        Me.B5_4.Size = New System.Drawing.Size(20, 22)
        Me.B5_4.Text = "0"
        Me.B5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_4
        '
        Me.B4_4.BackColor = System.Drawing.Color.White
        Me.B4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_4.Location = New System.Drawing.Point(138, 141)
        Me.B4_4.Name = "B4_4"
        Me.B4_4.Size = New System.Drawing.Size(20, 22)
        Me.B4_4.Text = "0"
        Me.B4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_4
        '
        Me.B3_4.BackColor = System.Drawing.Color.White
        Me.B3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_4.Location = New System.Drawing.Point(160, 141)
        Me.B3_4.Name = "B3_4"
        Me.B3_4.Size = New System.Drawing.Size(20, 22)
        Me.B3_4.Text = "0"
        Me.B3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_4
        '
        Me.B2_4.BackColor = System.Drawing.Color.White
        Me.B2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_4.Location = New System.Drawing.Point(182, 141)
        Me.B2_4.Name = "B2_4"
        Me.B2_4.Size = New System.Drawing.Size(20, 22)
        Me.B2_4.Text = "0"
        Me.B2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_4
        '
        Me.B1_4.BackColor = System.Drawing.Color.White
        Me.B1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_4.Location = New System.Drawing.Point(204, 141)
        Me.B1_4.Name = "B1_4"
        Me.B1_4.Size = New System.Drawing.Size(20, 22)
        Me.B1_4.Text = "0"
        Me.B1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_4
        '
        Me.B0_4.BackColor = System.Drawing.Color.White
        Me.B0_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_4.Location = New System.Drawing.Point(226, 141)
        Me.B0_4.Name = "B0_4"
        Me.B0_4.Size = New System.Drawing.Size(20, 22)
        Me.B0_4.Text = "0"
        Me.B0_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp4
        '
        Me.TestUp4.Location = New System.Drawing.Point(252, 139)
        Me.TestUp4.Name = "TestUp4"
        Me.TestUp4.Size = New System.Drawing.Size(46, 26)
        Me.TestUp4.TabIndex = 21
        Me.TestUp4.Tag = "4"
        Me.TestUp4.Text = "Up"
        Me.TestUp4.UseVisualStyleBackColor = True
        '
        'TestDown4
        '
        Me.TestDown4.Location = New System.Drawing.Point(300, 139)
        Me.TestDown4.Name = "TestDown4"
        Me.TestDown4.Size = New System.Drawing.Size(46, 26)
        Me.TestDown4.TabIndex = 22
        Me.TestDown4.Tag = "4"
        Me.TestDown4.Text = "Down"
        Me.TestDown4.UseVisualStyleBackColor = True
        '
        'Min4
        '
        Me.Min4.Location = New System.Drawing.Point(350, 142)
        Me.Min4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min4.Name = "Min4"
        Me.Min4.Size = New System.Drawing.Size(52, 20)
        Me.Min4.TabIndex = 23
        Me.Min4.Tag = "4"
        '
        'Max4
        '
        Me.Max4.Location = New System.Drawing.Point(406, 142)
        Me.Max4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max4.Name = "Max4"
        Me.Max4.Size = New System.Drawing.Size(52, 20)
        Me.Max4.TabIndex = 24
        Me.Max4.Tag = "4"
        '
        'PowerUp4
        '
        Me.PowerUp4.Location = New System.Drawing.Point(462, 142)
        Me.PowerUp4.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp4.Name = "PowerUp4"
        Me.PowerUp4.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp4.TabIndex = 25
        Me.PowerUp4.Tag = "4"
        '
        'CounterType4
        '
        Me.CounterType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType4.FormattingEnabled = True
        Me.CounterType4.Location = New System.Drawing.Point(518, 142)
        Me.CounterType4.Name = "CounterType4"
        Me.CounterType4.Size = New System.Drawing.Size(316, 21)
        Me.CounterType4.TabIndex = 26
        Me.CounterType4.Tag = "4"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(4, 176)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 22)
        Me.Label45.Text = "5"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw5
        '
        Me.CounterRaw5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw5.Location = New System.Drawing.Point(32, 176)
        Me.CounterRaw5.Name = "CounterRaw5"
        Me.CounterRaw5.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw5.Text = "0"
        Me.CounterRaw5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_5
        '
        Me.B7_5.BackColor = System.Drawing.Color.White
        Me.B7_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_5.Location = New System.Drawing.Point(72, 176)
        Me.B7_5.Name = "B7_5"
        Me.B7_5.Size = New System.Drawing.Size(20, 22)
        Me.B7_5.Text = "0"
        Me.B7_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_5
        '
        Me.B6_5.BackColor = System.Drawing.Color.White
        Me.B6_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_5.Location = New System.Drawing.Point(94, 176)
        Me.B6_5.Name = "B6_5"
        Me.B6_5.Size = New System.Drawing.Size(20, 22)
        Me.B6_5.Text = "0"
        Me.B6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_5
        '
        Me.B5_5.BackColor = System.Drawing.Color.White
        Me.B5_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_5.Location = New System.Drawing.Point(116, 176)
        Me.B5_5.Name = "B5_5"
        Me.B5_5.Size = New System.Drawing.Size(20, 22)
        Me.B5_5.Text = "0"
        Me.B5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_5
        '
        Me.B4_5.BackColor = System.Drawing.Color.White
        Me.B4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_5.Location = New System.Drawing.Point(138, 176)
        Me.B4_5.Name = "B4_5"
        Me.B4_5.Size = New System.Drawing.Size(20, 22)
        Me.B4_5.Text = "0"
        Me.B4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_5
        '
        Me.B3_5.BackColor = System.Drawing.Color.White
        Me.B3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_5.Location = New System.Drawing.Point(160, 176)
        Me.B3_5.Name = "B3_5"
        Me.B3_5.Size = New System.Drawing.Size(20, 22)
        Me.B3_5.Text = "0"
        Me.B3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_5
        '
        Me.B2_5.BackColor = System.Drawing.Color.White
        Me.B2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_5.Location = New System.Drawing.Point(182, 176)
        Me.B2_5.Name = "B2_5"
        Me.B2_5.Size = New System.Drawing.Size(20, 22)
        Me.B2_5.Text = "0"
        Me.B2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_5
        '
        Me.B1_5.BackColor = System.Drawing.Color.White
        Me.B1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_5.Location = New System.Drawing.Point(204, 176)
        Me.B1_5.Name = "B1_5"
        Me.B1_5.Size = New System.Drawing.Size(20, 22)
        Me.B1_5.Text = "0"
        Me.B1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_5
        '
        Me.B0_5.BackColor = System.Drawing.Color.White
        Me.B0_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_5.Location = New System.Drawing.Point(226, 176)
        Me.B0_5.Name = "B0_5"
        Me.B0_5.Size = New System.Drawing.Size(20, 22)
        Me.B0_5.Text = "0"
        Me.B0_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp5
        '
        Me.TestUp5.Location = New System.Drawing.Point(252, 174)
        Me.TestUp5.Name = "TestUp5"
        Me.TestUp5.Size = New System.Drawing.Size(46, 26)
        Me.TestUp5.TabIndex = 27
        Me.TestUp5.Tag = "5"
        Me.TestUp5.Text = "Up"
        Me.TestUp5.UseVisualStyleBackColor = True
        '
        'TestDown5
        '
        Me.TestDown5.Location = New System.Drawing.Point(300, 174)
        Me.TestDown5.Name = "TestDown5"
        Me.TestDown5.Size = New System.Drawing.Size(46, 26)
        Me.TestDown5.TabIndex = 28
        Me.TestDown5.Tag = "5"
        Me.TestDown5.Text = "Down"
        Me.TestDown5.UseVisualStyleBackColor = True
        '
        'Min5
        '
        Me.Min5.Location = New System.Drawing.Point(350, 177)
        Me.Min5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min5.Name = "Min5"
        Me.Min5.Size = New System.Drawing.Size(52, 20)
        Me.Min5.TabIndex = 29
        Me.Min5.Tag = "5"
        '
        'Max5
        '
        Me.Max5.Location = New System.Drawing.Point(406, 177)
        Me.Max5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max5.Name = "Max5"
        Me.Max5.Size = New System.Drawing.Size(52, 20)
        Me.Max5.TabIndex = 30
        Me.Max5.Tag = "5"
        '
        'PowerUp5
        '
        Me.PowerUp5.Location = New System.Drawing.Point(462, 177)
        Me.PowerUp5.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp5.Name = "PowerUp5"
        Me.PowerUp5.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp5.TabIndex = 31
        Me.PowerUp5.Tag = "5"
        '
        'CounterType5
        '
        Me.CounterType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType5.FormattingEnabled = True
        Me.CounterType5.Location = New System.Drawing.Point(518, 177)
        Me.CounterType5.Name = "CounterType5"
        Me.CounterType5.Size = New System.Drawing.Size(316, 21)
        Me.CounterType5.TabIndex = 32
        Me.CounterType5.Tag = "5"
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(4, 211)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 22)
        Me.Label55.Text = "6"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw6
        '
        Me.CounterRaw6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw6.Location = New System.Drawing.Point(32, 211)
        Me.CounterRaw6.Name = "CounterRaw6"
        Me.CounterRaw6.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw6.Text = "0"
        Me.CounterRaw6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_6
        '
        Me.B7_6.BackColor = System.Drawing.Color.White
        Me.B7_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_6.Location = New System.Drawing.Point(72, 211)
        Me.B7_6.Name = "B7_6"
        Me.B7_6.Size = New System.Drawing.Size(20, 22)
        Me.B7_6.Text = "0"
        Me.B7_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_6
        '
        Me.B6_6.BackColor = System.Drawing.Color.White
        Me.B6_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_6.Location = New System.Drawing.Point(94, 211)
        Me.B6_6.Name = "B6_6"
        Me.B6_6.Size = New System.Drawing.Size(20, 22)
        Me.B6_6.Text = "0"
        Me.B6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_6
        '
        Me.B5_6.BackColor = System.Drawing.Color.White
        Me.B5_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_6.Location = New System.Drawing.Point(116, 211)
        Me.B5_6.Name = "B5_6"
        Me.B5_6.Size = New System.Drawing.Size(20, 22)
        Me.B5_6.Text = "0"
        Me.B5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_6
        '
        Me.B4_6.BackColor = System.Drawing.Color.White
        Me.B4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_6.Location = New System.Drawing.Point(138, 211)
        Me.B4_6.Name = "B4_6"
        Me.B4_6.Size = New System.Drawing.Size(20, 22)
        Me.B4_6.Text = "0"
        Me.B4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_6
        '
        Me.B3_6.BackColor = System.Drawing.Color.White
        Me.B3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_6.Location = New System.Drawing.Point(160, 211)
        Me.B3_6.Name = "B3_6"
        Me.B3_6.Size = New System.Drawing.Size(20, 22)
        Me.B3_6.Text = "0"
        Me.B3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_6
        '
        Me.B2_6.BackColor = System.Drawing.Color.White
        Me.B2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_6.Location = New System.Drawing.Point(182, 211)
        Me.B2_6.Name = "B2_6"
        Me.B2_6.Size = New System.Drawing.Size(20, 22)
        Me.B2_6.Text = "0"
        Me.B2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_6
        '
        Me.B1_6.BackColor = System.Drawing.Color.White
        Me.B1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_6.Location = New System.Drawing.Point(204, 211)
        Me.B1_6.Name = "B1_6"
        Me.B1_6.Size = New System.Drawing.Size(20, 22)
        Me.B1_6.Text = "0"
        Me.B1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_6
        '
        Me.B0_6.BackColor = System.Drawing.Color.White
        Me.B0_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_6.Location = New System.Drawing.Point(226, 211)
        Me.B0_6.Name = "B0_6"
        Me.B0_6.Size = New System.Drawing.Size(20, 22)
        Me.B0_6.Text = "0"
        Me.B0_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp6
        '
        Me.TestUp6.Location = New System.Drawing.Point(252, 209)
        Me.TestUp6.Name = "TestUp6"
        Me.TestUp6.Size = New System.Drawing.Size(46, 26)
        Me.TestUp6.TabIndex = 33
        Me.TestUp6.Tag = "6"
        Me.TestUp6.Text = "Up"
        Me.TestUp6.UseVisualStyleBackColor = True
        '
        'TestDown6
        '
        Me.TestDown6.Location = New System.Drawing.Point(300, 209)
        Me.TestDown6.Name = "TestDown6"
        Me.TestDown6.Size = New System.Drawing.Size(46, 26)
        Me.TestDown6.TabIndex = 34
        Me.TestDown6.Tag = "6"
        Me.TestDown6.Text = "Down"
        Me.TestDown6.UseVisualStyleBackColor = True
        '
        'Min6
        '
        Me.Min6.Location = New System.Drawing.Point(350, 212)
        Me.Min6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min6.Name = "Min6"
        Me.Min6.Size = New System.Drawing.Size(52, 20)
        Me.Min6.TabIndex = 35
        Me.Min6.Tag = "6"
        '
        'Max6
        '
        Me.Max6.Location = New System.Drawing.Point(406, 212)
        Me.Max6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max6.Name = "Max6"
        Me.Max6.Size = New System.Drawing.Size(52, 20)
        Me.Max6.TabIndex = 36
        Me.Max6.Tag = "6"
        '
        'PowerUp6
        '
        Me.PowerUp6.Location = New System.Drawing.Point(462, 212)
        Me.PowerUp6.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp6.Name = "PowerUp6"
        Me.PowerUp6.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp6.TabIndex = 37
        Me.PowerUp6.Tag = "6"
        '
        'CounterType6
        '
        Me.CounterType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType6.FormattingEnabled = True
        Me.CounterType6.Location = New System.Drawing.Point(518, 212)
        Me.CounterType6.Name = "CounterType6"
        Me.CounterType6.Size = New System.Drawing.Size(316, 21)
        Me.CounterType6.TabIndex = 38
        Me.CounterType6.Tag = "6"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(4, 246)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 22)
        Me.Label65.Text = "7"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw7
        '
        Me.CounterRaw7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw7.Location = New System.Drawing.Point(32, 246)
        Me.CounterRaw7.Name = "CounterRaw7"
        Me.CounterRaw7.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw7.Text = "0"
        Me.CounterRaw7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_7
        '
        Me.B7_7.BackColor = System.Drawing.Color.White
        Me.B7_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_7.Location = New System.Drawing.Point(72, 246)
        Me.B7_7.Name = "B7_7"
        Me.B7_7.Size = New System.Drawing.Size(20, 22)
        Me.B7_7.Text = "0"
        Me.B7_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_7
        '
        Me.B6_7.BackColor = System.Drawing.Color.White
        Me.B6_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_7.Location = New System.Drawing.Point(94, 246)
        Me.B6_7.Name = "B6_7"
        Me.B6_7.Size = New System.Drawing.Size(20, 22)
        Me.B6_7.Text = "0"
        Me.B6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_7
        '
        Me.B5_7.BackColor = System.Drawing.Color.White
        Me.B5_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_7.Location = New System.Drawing.Point(116, 246)
        Me.B5_7.Name = "B5_7"
        Me.B5_7.Size = New System.Drawing.Size(20, 22)
        Me.B5_7.Text = "0"
        Me.B5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_7
        '
        Me.B4_7.BackColor = System.Drawing.Color.White
        Me.B4_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_7.Location = New System.Drawing.Point(138, 246)
        Me.B4_7.Name = "B4_7"
        Me.B4_7.Size = New System.Drawing.Size(20, 22)
        Me.B4_7.Text = "0"
        Me.B4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_7
        '
        Me.B3_7.BackColor = System.Drawing.Color.White
        Me.B3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_7.Location = New System.Drawing.Point(160, 246)
        Me.B3_7.Name = "B3_7"
        Me.B3_7.Size = New System.Drawing.Size(20, 22)
        Me.B3_7.Text = "0"
        Me.B3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_7
        '
        Me.B2_7.BackColor = System.Drawing.Color.White
        Me.B2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_7.Location = New System.Drawing.Point(182, 246)
        Me.B2_7.Name = "B2_7"
        Me.B2_7.Size = New System.Drawing.Size(20, 22)
        Me.B2_7.Text = "0"
        Me.B2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_7
        '
        Me.B1_7.BackColor = System.Drawing.Color.White
        Me.B1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_7.Location = New System.Drawing.Point(204, 246)
        Me.B1_7.Name = "B1_7"
        Me.B1_7.Size = New System.Drawing.Size(20, 22)
        Me.B1_7.Text = "0"
        Me.B1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_7
        '
        Me.B0_7.BackColor = System.Drawing.Color.White
        Me.B0_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_7.Location = New System.Drawing.Point(226, 246)
        Me.B0_7.Name = "B0_7"
        Me.B0_7.Size = New System.Drawing.Size(20, 22)
        Me.B0_7.Text = "0"
        Me.B0_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp7
        '
        Me.TestUp7.Location = New System.Drawing.Point(252, 244)
        Me.TestUp7.Name = "TestUp7"
        Me.TestUp7.Size = New System.Drawing.Size(46, 26)
        Me.TestUp7.TabIndex = 39
        Me.TestUp7.Tag = "7"
        Me.TestUp7.Text = "Up"
        Me.TestUp7.UseVisualStyleBackColor = True
        '
        'TestDown7
        '
        Me.TestDown7.Location = New System.Drawing.Point(300, 244)
        Me.TestDown7.Name = "TestDown7"
        Me.TestDown7.Size = New System.Drawing.Size(46, 26)
        Me.TestDown7.TabIndex = 40
        Me.TestDown7.Tag = "7"
        Me.TestDown7.Text = "Down"
        Me.TestDown7.UseVisualStyleBackColor = True
        '
        'Min7
        '
        Me.Min7.Location = New System.Drawing.Point(350, 247)
        Me.Min7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min7.Name = "Min7"
        Me.Min7.Size = New System.Drawing.Size(52, 20)
        Me.Min7.TabIndex = 41
        Me.Min7.Tag = "7"
        '
        'Max7
        '
        Me.Max7.Location = New System.Drawing.Point(406, 247)
        Me.Max7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max7.Name = "Max7"
        Me.Max7.Size = New System.Drawing.Size(52, 20)
        Me.Max7.TabIndex = 42
        Me.Max7.Tag = "7"
        '
        'PowerUp7
        '
        Me.PowerUp7.Location = New System.Drawing.Point(462, 247)
        Me.PowerUp7.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp7.Name = "PowerUp7"
        Me.PowerUp7.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp7.TabIndex = 43
        Me.PowerUp7.Tag = "7"
        '
        'CounterType7
        '
        Me.CounterType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType7.FormattingEnabled = True
        Me.CounterType7.Location = New System.Drawing.Point(518, 247)
        Me.CounterType7.Name = "CounterType7"
        Me.CounterType7.Size = New System.Drawing.Size(316, 21)
        Me.CounterType7.TabIndex = 44
        Me.CounterType7.Tag = "7"
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(4, 281)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(24, 22)
        Me.Label75.Text = "8"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw8
        '
        Me.CounterRaw8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw8.Location = New System.Drawing.Point(32, 281)
        Me.CounterRaw8.Name = "CounterRaw8"
        Me.CounterRaw8.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw8.Text = "0"
        Me.CounterRaw8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_8
        '
        Me.B7_8.BackColor = System.Drawing.Color.White
        Me.B7_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_8.Location = New System.Drawing.Point(72, 281)
        Me.B7_8.Name = "B7_8"
        Me.B7_8.Size = New System.Drawing.Size(20, 22)
        Me.B7_8.Text = "0"
        Me.B7_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_8
        '
        Me.B6_8.BackColor = System.Drawing.Color.White
        Me.B6_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_8.Location = New System.Drawing.Point(94, 281)
        Me.B6_8.Name = "B6_8"
        Me.B6_8.Size = New System.Drawing.Size(20, 22)
        Me.B6_8.Text = "0"
        Me.B6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_8
        '
        Me.B5_8.BackColor = System.Drawing.Color.White
        Me.B5_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_8.Location = New System.Drawing.Point(116, 281)
        Me.B5_8.Name = "B5_8"
        Me.B5_8.Size = New System.Drawing.Size(20, 22)
        Me.B5_8.Text = "0"
        Me.B5_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_8
        '
        Me.B4_8.BackColor = System.Drawing.Color.White
        Me.B4_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_8.Location = New System.Drawing.Point(138, 281)
        Me.B4_8.Name = "B4_8"
        Me.B4_8.Size = New System.Drawing.Size(20, 22)
        Me.B4_8.Text = "0"
        Me.B4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_8
        '
        Me.B3_8.BackColor = System.Drawing.Color.White
        Me.B3_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_8.Location = New System.Drawing.Point(160, 281)
        Me.B3_8.Name = "B3_8"
        Me.B3_8.Size = New System.Drawing.Size(20, 22)
        Me.B3_8.Text = "0"
        Me.B3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_8
        '
        Me.B2_8.BackColor = System.Drawing.Color.White
        Me.B2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_8.Location = New System.Drawing.Point(182, 281)
        Me.B2_8.Name = "B2_8"
        Me.B2_8.Size = New System.Drawing.Size(20, 22)
        Me.B2_8.Text = "0"
        Me.B2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_8
        '
        Me.B1_8.BackColor = System.Drawing.Color.White
        Me.B1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_8.Location = New System.Drawing.Point(204, 281)
        Me.B1_8.Name = "B1_8"
        Me.B1_8.Size = New System.Drawing.Size(20, 22)
        Me.B1_8.Text = "0"
        Me.B1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_8
        '
        Me.B0_8.BackColor = System.Drawing.Color.White
        Me.B0_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_8.Location = New System.Drawing.Point(226, 281)
        Me.B0_8.Name = "B0_8"
        Me.B0_8.Size = New System.Drawing.Size(20, 22)
        Me.B0_8.Text = "0"
        Me.B0_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp8
        '
        Me.TestUp8.Location = New System.Drawing.Point(252, 279)
        Me.TestUp8.Name = "TestUp8"
        Me.TestUp8.Size = New System.Drawing.Size(46, 26)
        Me.TestUp8.TabIndex = 45
        Me.TestUp8.Tag = "8"
        Me.TestUp8.Text = "Up"
        Me.TestUp8.UseVisualStyleBackColor = True
        '
        'TestDown8
        '
        Me.TestDown8.Location = New System.Drawing.Point(300, 279)
        Me.TestDown8.Name = "TestDown8"
        Me.TestDown8.Size = New System.Drawing.Size(46, 26)
        Me.TestDown8.TabIndex = 46
        Me.TestDown8.Tag = "8"
        Me.TestDown8.Text = "Down"
        Me.TestDown8.UseVisualStyleBackColor = True
        '
        'Min8
        '
        Me.Min8.Location = New System.Drawing.Point(350, 282)
        Me.Min8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min8.Name = "Min8"
        Me.Min8.Size = New System.Drawing.Size(52, 20)
        Me.Min8.TabIndex = 47
        Me.Min8.Tag = "8"
        '
        'Max8
        '
        Me.Max8.Location = New System.Drawing.Point(406, 282)
        Me.Max8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max8.Name = "Max8"
        Me.Max8.Size = New System.Drawing.Size(52, 20)
        Me.Max8.TabIndex = 48
        Me.Max8.Tag = "8"
        '
        'PowerUp8
        '
        Me.PowerUp8.Location = New System.Drawing.Point(462, 282)
        Me.PowerUp8.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp8.Name = "PowerUp8"
        Me.PowerUp8.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp8.TabIndex = 49
        Me.PowerUp8.Tag = "8"
        '
        'CounterType8
        '
        Me.CounterType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType8.FormattingEnabled = True
        Me.CounterType8.Location = New System.Drawing.Point(518, 282)
        Me.CounterType8.Name = "CounterType8"
        Me.CounterType8.Size = New System.Drawing.Size(316, 21)
        Me.CounterType8.TabIndex = 50
        Me.CounterType8.Tag = "8"
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(4, 316)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(24, 22)
        Me.Label85.Text = "9"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw9
        '
        Me.CounterRaw9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw9.Location = New System.Drawing.Point(32, 316)
        Me.CounterRaw9.Name = "CounterRaw9"
        Me.CounterRaw9.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw9.Text = "0"
        Me.CounterRaw9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_9
        '
        Me.B7_9.BackColor = System.Drawing.Color.White
        Me.B7_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_9.Location = New System.Drawing.Point(72, 316)
        Me.B7_9.Name = "B7_9"
        Me.B7_9.Size = New System.Drawing.Size(20, 22)
        Me.B7_9.Text = "0"
        Me.B7_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_9
        '
        Me.B6_9.BackColor = System.Drawing.Color.White
        Me.B6_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_9.Location = New System.Drawing.Point(94, 316)
        Me.B6_9.Name = "B6_9"
        Me.B6_9.Size = New System.Drawing.Size(20, 22)
        Me.B6_9.Text = "0"
        Me.B6_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_9
        '
        Me.B5_9.BackColor = System.Drawing.Color.White
        Me.B5_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_9.Location = New System.Drawing.Point(116, 316)
        Me.B5_9.Name = "B5_9"
        Me.B5_9.Size = New System.Drawing.Size(20, 22)
        Me.B5_9.Text = "0"
        Me.B5_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_9
        '
        Me.B4_9.BackColor = System.Drawing.Color.White
        Me.B4_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_9.Location = New System.Drawing.Point(138, 316)
        Me.B4_9.Name = "B4_9"
        Me.B4_9.Size = New System.Drawing.Size(20, 22)
        Me.B4_9.Text = "0"
        Me.B4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_9
        '
        Me.B3_9.BackColor = System.Drawing.Color.White
        Me.B3_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_9.Location = New System.Drawing.Point(160, 316)
        Me.B3_9.Name = "B3_9"
        Me.B3_9.Size = New System.Drawing.Size(20, 22)
        Me.B3_9.Text = "0"
        Me.B3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_9
        '
        Me.B2_9.BackColor = System.Drawing.Color.White
        Me.B2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_9.Location = New System.Drawing.Point(182, 316)
        Me.B2_9.Name = "B2_9"
        Me.B2_9.Size = New System.Drawing.Size(20, 22)
        Me.B2_9.Text = "0"
        Me.B2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_9
        '
        Me.B1_9.BackColor = System.Drawing.Color.White
        Me.B1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_9.Location = New System.Drawing.Point(204, 316)
        Me.B1_9.Name = "B1_9"
        Me.B1_9.Size = New System.Drawing.Size(20, 22)
        Me.B1_9.Text = "0"
        Me.B1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_9
        '
        Me.B0_9.BackColor = System.Drawing.Color.White
        Me.B0_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_9.Location = New System.Drawing.Point(226, 316)
        Me.B0_9.Name = "B0_9"
        Me.B0_9.Size = New System.Drawing.Size(20, 22)
        Me.B0_9.Text = "0"
        Me.B0_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp9
        '
        Me.TestUp9.Location = New System.Drawing.Point(252, 314)
        Me.TestUp9.Name = "TestUp9"
        Me.TestUp9.Size = New System.Drawing.Size(46, 26)
        Me.TestUp9.TabIndex = 51
        Me.TestUp9.Tag = "9"
        Me.TestUp9.Text = "Up"
        Me.TestUp9.UseVisualStyleBackColor = True
        '
        'TestDown9
        '
        Me.TestDown9.Location = New System.Drawing.Point(300, 314)
        Me.TestDown9.Name = "TestDown9"
        Me.TestDown9.Size = New System.Drawing.Size(46, 26)
        Me.TestDown9.TabIndex = 52
        Me.TestDown9.Tag = "9"
        Me.TestDown9.Text = "Down"
        Me.TestDown9.UseVisualStyleBackColor = True
        '
        'Min9
        '
        Me.Min9.Location = New System.Drawing.Point(350, 317)
        Me.Min9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min9.Name = "Min9"
        Me.Min9.Size = New System.Drawing.Size(52, 20)
        Me.Min9.TabIndex = 53
        Me.Min9.Tag = "9"
        '
        'Max9
        '
        Me.Max9.Location = New System.Drawing.Point(406, 317)
        Me.Max9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max9.Name = "Max9"
        Me.Max9.Size = New System.Drawing.Size(52, 20)
        Me.Max9.TabIndex = 54
        Me.Max9.Tag = "9"
        '
        'PowerUp9
        '
        Me.PowerUp9.Location = New System.Drawing.Point(462, 317)
        Me.PowerUp9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp9.Name = "PowerUp9"
        Me.PowerUp9.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp9.TabIndex = 55
        Me.PowerUp9.Tag = "9"
        '
        'CounterType9
        '
        Me.CounterType9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType9.FormattingEnabled = True
        Me.CounterType9.Location = New System.Drawing.Point(518, 317)
        Me.CounterType9.Name = "CounterType9"
        Me.CounterType9.Size = New System.Drawing.Size(316, 21)
        Me.CounterType9.TabIndex = 56
        Me.CounterType9.Tag = "9"
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(4, 351)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(24, 22)
        Me.Label95.Text = "10"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw10
        '
        Me.CounterRaw10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw10.Location = New System.Drawing.Point(32, 351)
        Me.CounterRaw10.Name = "CounterRaw10"
        Me.CounterRaw10.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw10.Text = "0"
        Me.CounterRaw10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_10
        '
        Me.B7_10.BackColor = System.Drawing.Color.White
        Me.B7_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_10.Location = New System.Drawing.Point(72, 351)
        Me.B7_10.Name = "B7_10"
        Me.B7_10.Size = New System.Drawing.Size(20, 22)
        Me.B7_10.Text = "0"
        Me.B7_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_10
        '
        Me.B6_10.BackColor = System.Drawing.Color.White
        Me.B6_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_10.Location = New System.Drawing.Point(94, 351)
        Me.B6_10.Name = "B6_10"
        Me.B6_10.Size = New System.Drawing.Size(20, 22)
        Me.B6_10.Text = "0"
        Me.B6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_10
        '
        Me.B5_10.BackColor = System.Drawing.Color.White
        Me.B5_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_10.Location = New System.Drawing.Point(116, 351)
        Me.B5_10.Name = "B5_10"
        Me.B5_10.Size = New System.Drawing.Size(20, 22)
        Me.B5_10.Text = "0"
        Me.B5_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_10
        '
        Me.B4_10.BackColor = System.Drawing.Color.White
        Me.B4_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_10.Location = New System.Drawing.Point(138, 351)
        Me.B4_10.Name = "B4_10"
        Me.B4_10.Size = New System.Drawing.Size(20, 22)
        Me.B4_10.Text = "0"
        Me.B4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_10
        '
        Me.B3_10.BackColor = System.Drawing.Color.White
        Me.B3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_10.Location = New System.Drawing.Point(160, 351)
        Me.B3_10.Name = "B3_10"
        Me.B3_10.Size = New System.Drawing.Size(20, 22)
        Me.B3_10.Text = "0"
        Me.B3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_10
        '
        Me.B2_10.BackColor = System.Drawing.Color.White
        Me.B2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_10.Location = New System.Drawing.Point(182, 351)
        Me.B2_10.Name = "B2_10"
        Me.B2_10.Size = New System.Drawing.Size(20, 22)
        Me.B2_10.Text = "0"
        Me.B2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_10
        '
        Me.B1_10.BackColor = System.Drawing.Color.White
        Me.B1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_10.Location = New System.Drawing.Point(204, 351)
        Me.B1_10.Name = "B1_10"
        Me.B1_10.Size = New System.Drawing.Size(20, 22)
        Me.B1_10.Text = "0"
        Me.B1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_10
        '
        Me.B0_10.BackColor = System.Drawing.Color.White
        Me.B0_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_10.Location = New System.Drawing.Point(226, 351)
        Me.B0_10.Name = "B0_10"
        Me.B0_10.Size = New System.Drawing.Size(20, 22)
        Me.B0_10.Text = "0"
        Me.B0_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp10
        '
        Me.TestUp10.Location = New System.Drawing.Point(252, 349)
        Me.TestUp10.Name = "TestUp10"
        Me.TestUp10.Size = New System.Drawing.Size(46, 26)
        Me.TestUp10.TabIndex = 57
        Me.TestUp10.Tag = "10"
        Me.TestUp10.Text = "Up"
        Me.TestUp10.UseVisualStyleBackColor = True
        '
        'TestDown10
        '
        Me.TestDown10.Location = New System.Drawing.Point(300, 349)
        Me.TestDown10.Name = "TestDown10"
        Me.TestDown10.Size = New System.Drawing.Size(46, 26)
        Me.TestDown10.TabIndex = 58
        Me.TestDown10.Tag = "10"
        Me.TestDown10.Text = "Down"
        Me.TestDown10.UseVisualStyleBackColor = True
        '
        'Min10
        '
        Me.Min10.Location = New System.Drawing.Point(350, 352)
        Me.Min10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min10.Name = "Min10"
        Me.Min10.Size = New System.Drawing.Size(52, 20)
        Me.Min10.TabIndex = 59
        Me.Min10.Tag = "10"
        '
        'Max10
        '
        Me.Max10.Location = New System.Drawing.Point(406, 352)
        Me.Max10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max10.Name = "Max10"
        Me.Max10.Size = New System.Drawing.Size(52, 20)
        Me.Max10.TabIndex = 60
        Me.Max10.Tag = "10"
        '
        'PowerUp10
        '
        Me.PowerUp10.Location = New System.Drawing.Point(462, 352)
        Me.PowerUp10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp10.Name = "PowerUp10"
        Me.PowerUp10.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp10.TabIndex = 61
        Me.PowerUp10.Tag = "10"
        '
        'CounterType10
        '
        Me.CounterType10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType10.FormattingEnabled = True
        Me.CounterType10.Location = New System.Drawing.Point(518, 352)
        Me.CounterType10.Name = "CounterType10"
        Me.CounterType10.Size = New System.Drawing.Size(316, 21)
        Me.CounterType10.TabIndex = 62
        Me.CounterType10.Tag = "10"
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(4, 386)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(24, 22)
        Me.Label105.Text = "11"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw11
        '
        Me.CounterRaw11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw11.Location = New System.Drawing.Point(32, 386)
        Me.CounterRaw11.Name = "CounterRaw11"
        Me.CounterRaw11.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw11.Text = "0"
        Me.CounterRaw11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_11
        '
        Me.B7_11.BackColor = System.Drawing.Color.White
        Me.B7_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_11.Location = New System.Drawing.Point(72, 386)
        Me.B7_11.Name = "B7_11"
        Me.B7_11.Size = New System.Drawing.Size(20, 22)
        Me.B7_11.Text = "0"
        Me.B7_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_11
        '
        Me.B6_11.BackColor = System.Drawing.Color.White
        Me.B6_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_11.Location = New System.Drawing.Point(94, 386)
        Me.B6_11.Name = "B6_11"
        Me.B6_11.Size = New System.Drawing.Size(20, 22)
        Me.B6_11.Text = "0"
        Me.B6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_11
        '
        Me.B5_11.BackColor = System.Drawing.Color.White
        Me.B5_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_11.Location = New System.Drawing.Point(116, 386)
        Me.B5_11.Name = "B5_11"
        Me.B5_11.Size = New System.Drawing.Size(20, 22)
        Me.B5_11.Text = "0"
        Me.B5_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_11
        '
        Me.B4_11.BackColor = System.Drawing.Color.White
        Me.B4_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_11.Location = New System.Drawing.Point(138, 386)
        Me.B4_11.Name = "B4_11"
        Me.B4_11.Size = New System.Drawing.Size(20, 22)
        Me.B4_11.Text = "0"
        Me.B4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_11
        '
        Me.B3_11.BackColor = System.Drawing.Color.White
        Me.B3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_11.Location = New System.Drawing.Point(160, 386)
        Me.B3_11.Name = "B3_11"
        Me.B3_11.Size = New System.Drawing.Size(20, 22)
        Me.B3_11.Text = "0"
        Me.B3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_11
        '
        Me.B2_11.BackColor = System.Drawing.Color.White
        Me.B2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_11.Location = New System.Drawing.Point(182, 386)
        Me.B2_11.Name = "B2_11"
        Me.B2_11.Size = New System.Drawing.Size(20, 22)
        Me.B2_11.Text = "0"
        Me.B2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_11
        '
        Me.B1_11.BackColor = System.Drawing.Color.White
        Me.B1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_11.Location = New System.Drawing.Point(204, 386)
        Me.B1_11.Name = "B1_11"
        Me.B1_11.Size = New System.Drawing.Size(20, 22)
        Me.B1_11.Text = "0"
        Me.B1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_11
        '
        Me.B0_11.BackColor = System.Drawing.Color.White
        Me.B0_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_11.Location = New System.Drawing.Point(226, 386)
        Me.B0_11.Name = "B0_11"
        Me.B0_11.Size = New System.Drawing.Size(20, 22)
        Me.B0_11.Text = "0"
        Me.B0_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp11
        '
        Me.TestUp11.Location = New System.Drawing.Point(252, 384)
        Me.TestUp11.Name = "TestUp11"
        Me.TestUp11.Size = New System.Drawing.Size(46, 26)
        Me.TestUp11.TabIndex = 63
        Me.TestUp11.Tag = "11"
        Me.TestUp11.Text = "Up"
        Me.TestUp11.UseVisualStyleBackColor = True
        '
        'TestDown11
        '
        Me.TestDown11.Location = New System.Drawing.Point(300, 384)
        Me.TestDown11.Name = "TestDown11"
        Me.TestDown11.Size = New System.Drawing.Size(46, 26)
        Me.TestDown11.TabIndex = 64
        Me.TestDown11.Tag = "11"
        Me.TestDown11.Text = "Down"
        Me.TestDown11.UseVisualStyleBackColor = True
        '
        'Min11
        '
        Me.Min11.Location = New System.Drawing.Point(350, 387)
        Me.Min11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min11.Name = "Min11"
        Me.Min11.Size = New System.Drawing.Size(52, 20)
        Me.Min11.TabIndex = 65
        Me.Min11.Tag = "11"
        '
        'Max11
        '
        Me.Max11.Location = New System.Drawing.Point(406, 387)
        Me.Max11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max11.Name = "Max11"
        Me.Max11.Size = New System.Drawing.Size(52, 20)
        Me.Max11.TabIndex = 66
        Me.Max11.Tag = "11"
        '
        'PowerUp11
        '
        Me.PowerUp11.Location = New System.Drawing.Point(462, 387)
        Me.PowerUp11.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp11.Name = "PowerUp11"
        Me.PowerUp11.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp11.TabIndex = 67
        Me.PowerUp11.Tag = "11"
        '
        'CounterType11
        '
        Me.CounterType11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType11.FormattingEnabled = True
        Me.CounterType11.Location = New System.Drawing.Point(518, 387)
        Me.CounterType11.Name = "CounterType11"
        Me.CounterType11.Size = New System.Drawing.Size(316, 21)
        Me.CounterType11.TabIndex = 68
        Me.CounterType11.Tag = "11"
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(4, 421)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(24, 22)
        Me.Label115.Text = "12"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw12
        '
        Me.CounterRaw12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw12.Location = New System.Drawing.Point(32, 421)
        Me.CounterRaw12.Name = "CounterRaw12"
        Me.CounterRaw12.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw12.Text = "0"
        Me.CounterRaw12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_12
        '
        Me.B7_12.BackColor = System.Drawing.Color.White
        Me.B7_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_12.Location = New System.Drawing.Point(72, 421)
        Me.B7_12.Name = "B7_12"
        Me.B7_12.Size = New System.Drawing.Size(20, 22)
        Me.B7_12.Text = "0"
        Me.B7_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_12
        '
        Me.B6_12.BackColor = System.Drawing.Color.White
        Me.B6_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_12.Location = New System.Drawing.Point(94, 421)
        Me.B6_12.Name = "B6_12"
        Me.B6_12.Size = New System.Drawing.Size(20, 22)
        Me.B6_12.Text = "0"
        Me.B6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_12
        '
        Me.B5_12.BackColor = System.Drawing.Color.White
        Me.B5_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_12.Location = New System.Drawing.Point(116, 421)
        Me.B5_12.Name = "B5_12"
        Me.B5_12.Size = New System.Drawing.Size(20, 22)
        Me.B5_12.Text = "0"
        Me.B5_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_12
        '
        Me.B4_12.BackColor = System.Drawing.Color.White
        Me.B4_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_12.Location = New System.Drawing.Point(138, 421)
        Me.B4_12.Name = "B4_12"
        Me.B4_12.Size = New System.Drawing.Size(20, 22)
        Me.B4_12.Text = "0"
        Me.B4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_12
        '
        Me.B3_12.BackColor = System.Drawing.Color.White
        Me.B3_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_12.Location = New System.Drawing.Point(160, 421)
        Me.B3_12.Name = "B3_12"
        Me.B3_12.Size = New System.Drawing.Size(20, 22)
        Me.B3_12.Text = "0"
        Me.B3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_12
        '
        Me.B2_12.BackColor = System.Drawing.Color.White
        Me.B2_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_12.Location = New System.Drawing.Point(182, 421)
        Me.B2_12.Name = "B2_12"
        Me.B2_12.Size = New System.Drawing.Size(20, 22)
        Me.B2_12.Text = "0"
        Me.B2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_12
        '
        Me.B1_12.BackColor = System.Drawing.Color.White
        Me.B1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_12.Location = New System.Drawing.Point(204, 421)
        Me.B1_12.Name = "B1_12"
        Me.B1_12.Size = New System.Drawing.Size(20, 22)
        Me.B1_12.Text = "0"
        Me.B1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_12
        '
        Me.B0_12.BackColor = System.Drawing.Color.White
        Me.B0_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_12.Location = New System.Drawing.Point(226, 421)
        Me.B0_12.Name = "B0_12"
        Me.B0_12.Size = New System.Drawing.Size(20, 22)
        Me.B0_12.Text = "0"
        Me.B0_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp12
        '
        Me.TestUp12.Location = New System.Drawing.Point(252, 419)
        Me.TestUp12.Name = "TestUp12"
        Me.TestUp12.Size = New System.Drawing.Size(46, 26)
        Me.TestUp12.TabIndex = 69
        Me.TestUp12.Tag = "12"
        Me.TestUp12.Text = "Up"
        Me.TestUp12.UseVisualStyleBackColor = True
        '
        'TestDown12
        '
        Me.TestDown12.Location = New System.Drawing.Point(300, 419)
        Me.TestDown12.Name = "TestDown12"
        Me.TestDown12.Size = New System.Drawing.Size(46, 26)
        Me.TestDown12.TabIndex = 70
        Me.TestDown12.Tag = "12"
        Me.TestDown12.Text = "Down"
        Me.TestDown12.UseVisualStyleBackColor = True
        '
        'Min12
        '
        Me.Min12.Location = New System.Drawing.Point(350, 422)
        Me.Min12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min12.Name = "Min12"
        Me.Min12.Size = New System.Drawing.Size(52, 20)
        Me.Min12.TabIndex = 71
        Me.Min12.Tag = "12"
        '
        'Max12
        '
        Me.Max12.Location = New System.Drawing.Point(406, 422)
        Me.Max12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max12.Name = "Max12"
        Me.Max12.Size = New System.Drawing.Size(52, 20)
        Me.Max12.TabIndex = 72
        Me.Max12.Tag = "12"
        '
        'PowerUp12
        '
        Me.PowerUp12.Location = New System.Drawing.Point(462, 422)
        Me.PowerUp12.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp12.Name = "PowerUp12"
        Me.PowerUp12.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp12.TabIndex = 73
        Me.PowerUp12.Tag = "12"
        '
        'CounterType12
        '
        Me.CounterType12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType12.FormattingEnabled = True
        Me.CounterType12.Location = New System.Drawing.Point(518, 422)
        Me.CounterType12.Name = "CounterType12"
        Me.CounterType12.Size = New System.Drawing.Size(316, 21)
        Me.CounterType12.TabIndex = 74
        Me.CounterType12.Tag = "12"
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(4, 456)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(24, 22)
        Me.Label125.Text = "13"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw13
        '
        Me.CounterRaw13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw13.Location = New System.Drawing.Point(32, 456)
        Me.CounterRaw13.Name = "CounterRaw13"
        Me.CounterRaw13.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw13.Text = "0"
        Me.CounterRaw13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_13
        '
        Me.B7_13.BackColor = System.Drawing.Color.White
        Me.B7_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_13.Location = New System.Drawing.Point(72, 456)
        Me.B7_13.Name = "B7_13"
        Me.B7_13.Size = New System.Drawing.Size(20, 22)
        Me.B7_13.Text = "0"
        Me.B7_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_13
        '
        Me.B6_13.BackColor = System.Drawing.Color.White
        Me.B6_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_13.Location = New System.Drawing.Point(94, 456)
        Me.B6_13.Name = "B6_13"
        Me.B6_13.Size = New System.Drawing.Size(20, 22)
        Me.B6_13.Text = "0"
        Me.B6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_13
        '
        Me.B5_13.BackColor = System.Drawing.Color.White
        Me.B5_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_13.Location = New System.Drawing.Point(116, 456)
        Me.B5_13.Name = "B5_13"
        Me.B5_13.Size = New System.Drawing.Size(20, 22)
        Me.B5_13.Text = "0"
        Me.B5_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_13
        '
        Me.B4_13.BackColor = System.Drawing.Color.White
        Me.B4_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_13.Location = New System.Drawing.Point(138, 456)
        Me.B4_13.Name = "B4_13"
        Me.B4_13.Size = New System.Drawing.Size(20, 22)
        Me.B4_13.Text = "0"
        Me.B4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_13
        '
        Me.B3_13.BackColor = System.Drawing.Color.White
        Me.B3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_13.Location = New System.Drawing.Point(160, 456)
        Me.B3_13.Name = "B3_13"
        Me.B3_13.Size = New System.Drawing.Size(20, 22)
        Me.B3_13.Text = "0"
        Me.B3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_13
        '
        Me.B2_13.BackColor = System.Drawing.Color.White
        Me.B2_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_13.Location = New System.Drawing.Point(182, 456)
        Me.B2_13.Name = "B2_13"
        Me.B2_13.Size = New System.Drawing.Size(20, 22)
        Me.B2_13.Text = "0"
        Me.B2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_13
        '
        Me.B1_13.BackColor = System.Drawing.Color.White
        Me.B1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_13.Location = New System.Drawing.Point(204, 456)
        Me.B1_13.Name = "B1_13"
        Me.B1_13.Size = New System.Drawing.Size(20, 22)
        Me.B1_13.Text = "0"
        Me.B1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_13
        '
        Me.B0_13.BackColor = System.Drawing.Color.White
        Me.B0_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_13.Location = New System.Drawing.Point(226, 456)
        Me.B0_13.Name = "B0_13"
        Me.B0_13.Size = New System.Drawing.Size(20, 22)
        Me.B0_13.Text = "0"
        Me.B0_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp13
        '
        Me.TestUp13.Location = New System.Drawing.Point(252, 454)
        Me.TestUp13.Name = "TestUp13"
        Me.TestUp13.Size = New System.Drawing.Size(46, 26)
        Me.TestUp13.TabIndex = 75
        Me.TestUp13.Tag = "13"
        Me.TestUp13.Text = "Up"
        Me.TestUp13.UseVisualStyleBackColor = True
        '
        'TestDown13
        '
        Me.TestDown13.Location = New System.Drawing.Point(300, 454)
        Me.TestDown13.Name = "TestDown13"
        Me.TestDown13.Size = New System.Drawing.Size(46, 26)
        Me.TestDown13.TabIndex = 76
        Me.TestDown13.Tag = "13"
        Me.TestDown13.Text = "Down"
        Me.TestDown13.UseVisualStyleBackColor = True
        '
        'Min13
        '
        Me.Min13.Location = New System.Drawing.Point(350, 457)
        Me.Min13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min13.Name = "Min13"
        Me.Min13.Size = New System.Drawing.Size(52, 20)
        Me.Min13.TabIndex = 77
        Me.Min13.Tag = "13"
        '
        'Max13
        '
        Me.Max13.Location = New System.Drawing.Point(406, 457)
        Me.Max13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max13.Name = "Max13"
        Me.Max13.Size = New System.Drawing.Size(52, 20)
        Me.Max13.TabIndex = 78
        Me.Max13.Tag = "13"
        '
        'PowerUp13
        '
        Me.PowerUp13.Location = New System.Drawing.Point(462, 457)
        Me.PowerUp13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp13.Name = "PowerUp13"
        Me.PowerUp13.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp13.TabIndex = 79
        Me.PowerUp13.Tag = "13"
        '
        'CounterType13
        '
        Me.CounterType13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType13.FormattingEnabled = True
        Me.CounterType13.Location = New System.Drawing.Point(518, 457)
        Me.CounterType13.Name = "CounterType13"
        Me.CounterType13.Size = New System.Drawing.Size(316, 21)
        Me.CounterType13.TabIndex = 80
        Me.CounterType13.Tag = "13"
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(4, 491)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(24, 22)
        Me.Label135.Text = "14"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw14
        '
        Me.CounterRaw14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw14.Location = New System.Drawing.Point(32, 491)
        Me.CounterRaw14.Name = "CounterRaw14"
        Me.CounterRaw14.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw14.Text = "0"
        Me.CounterRaw14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_14
        '
        Me.B7_14.BackColor = System.Drawing.Color.White
        Me.B7_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_14.Location = New System.Drawing.Point(72, 491)
        Me.B7_14.Name = "B7_14"
        Me.B7_14.Size = New System.Drawing.Size(20, 22)
        Me.B7_14.Text = "0"
        Me.B7_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_14
        '
        Me.B6_14.BackColor = System.Drawing.Color.White
        Me.B6_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_14.Location = New System.Drawing.Point(94, 491)
        Me.B6_14.Name = "B6_14"
        Me.B6_14.Size = New System.Drawing.Size(20, 22)
        Me.B6_14.Text = "0"
        Me.B6_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_14
        '
        Me.B5_14.BackColor = System.Drawing.Color.White
        Me.B5_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_14.Location = New System.Drawing.Point(116, 491)
        Me.B5_14.Name = "B5_14"
        Me.B5_14.Size = New System.Drawing.Size(20, 22)
        Me.B5_14.Text = "0"
        Me.B5_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_14
        '
        Me.B4_14.BackColor = System.Drawing.Color.White
        Me.B4_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_14.Location = New System.Drawing.Point(138, 491)
        Me.B4_14.Name = "B4_14"
        Me.B4_14.Size = New System.Drawing.Size(20, 22)
        Me.B4_14.Text = "0"
        Me.B4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_14
        '
        Me.B3_14.BackColor = System.Drawing.Color.White
        Me.B3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_14.Location = New System.Drawing.Point(160, 491)
        Me.B3_14.Name = "B3_14"
        Me.B3_14.Size = New System.Drawing.Size(20, 22)
        Me.B3_14.Text = "0"
        Me.B3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_14
        '
        Me.B2_14.BackColor = System.Drawing.Color.White
        Me.B2_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_14.Location = New System.Drawing.Point(182, 491)
        Me.B2_14.Name = "B2_14"
        Me.B2_14.Size = New System.Drawing.Size(20, 22)
        Me.B2_14.Text = "0"
        Me.B2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_14
        '
        Me.B1_14.BackColor = System.Drawing.Color.White
        Me.B1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_14.Location = New System.Drawing.Point(204, 491)
        Me.B1_14.Name = "B1_14"
        Me.B1_14.Size = New System.Drawing.Size(20, 22)
        Me.B1_14.Text = "0"
        Me.B1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_14
        '
        Me.B0_14.BackColor = System.Drawing.Color.White
        Me.B0_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_14.Location = New System.Drawing.Point(226, 491)
        Me.B0_14.Name = "B0_14"
        Me.B0_14.Size = New System.Drawing.Size(20, 22)
        Me.B0_14.Text = "0"
        Me.B0_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp14
        '
        Me.TestUp14.Location = New System.Drawing.Point(252, 489)
        Me.TestUp14.Name = "TestUp14"
        Me.TestUp14.Size = New System.Drawing.Size(46, 26)
        Me.TestUp14.TabIndex = 81
        Me.TestUp14.Tag = "14"
        Me.TestUp14.Text = "Up"
        Me.TestUp14.UseVisualStyleBackColor = True
        '
        'TestDown14
        '
        Me.TestDown14.Location = New System.Drawing.Point(300, 489)
        Me.TestDown14.Name = "TestDown14"
        Me.TestDown14.Size = New System.Drawing.Size(46, 26)
        Me.TestDown14.TabIndex = 82
        Me.TestDown14.Tag = "14"
        Me.TestDown14.Text = "Down"
        Me.TestDown14.UseVisualStyleBackColor = True
        '
        'Min14
        '
        Me.Min14.Location = New System.Drawing.Point(350, 492)
        Me.Min14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min14.Name = "Min14"
        Me.Min14.Size = New System.Drawing.Size(52, 20)
        Me.Min14.TabIndex = 83
        Me.Min14.Tag = "14"
        '
        'Max14
        '
        Me.Max14.Location = New System.Drawing.Point(406, 492)
        Me.Max14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max14.Name = "Max14"
        Me.Max14.Size = New System.Drawing.Size(52, 20)
        Me.Max14.TabIndex = 84
        Me.Max14.Tag = "14"
        '
        'PowerUp14
        '
        Me.PowerUp14.Location = New System.Drawing.Point(462, 492)
        Me.PowerUp14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp14.Name = "PowerUp14"
        Me.PowerUp14.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp14.TabIndex = 85
        Me.PowerUp14.Tag = "14"
        '
        'CounterType14
        '
        Me.CounterType14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType14.FormattingEnabled = True
        Me.CounterType14.Location = New System.Drawing.Point(518, 492)
        Me.CounterType14.Name = "CounterType14"
        Me.CounterType14.Size = New System.Drawing.Size(316, 21)
        Me.CounterType14.TabIndex = 86
        Me.CounterType14.Tag = "14"
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(4, 526)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(24, 22)
        Me.Label145.Text = "15"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw15
        '
        Me.CounterRaw15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw15.Location = New System.Drawing.Point(32, 526)
        Me.CounterRaw15.Name = "CounterRaw15"
        Me.CounterRaw15.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw15.Text = "0"
        Me.CounterRaw15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_15
        '
        Me.B7_15.BackColor = System.Drawing.Color.White
        Me.B7_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_15.Location = New System.Drawing.Point(72, 526)
        Me.B7_15.Name = "B7_15"
        Me.B7_15.Size = New System.Drawing.Size(20, 22)
        Me.B7_15.Text = "0"
        Me.B7_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_15
        '
        Me.B6_15.BackColor = System.Drawing.Color.White
        Me.B6_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_15.Location = New System.Drawing.Point(94, 526)
        Me.B6_15.Name = "B6_15"
        Me.B6_15.Size = New System.Drawing.Size(20, 22)
        Me.B6_15.Text = "0"
        Me.B6_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_15
        '
        Me.B5_15.BackColor = System.Drawing.Color.White
        Me.B5_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_15.Location = New System.Drawing.Point(116, 526)
        Me.B5_15.Name = "B5_15"
        Me.B5_15.Size = New System.Drawing.Size(20, 22)
        Me.B5_15.Text = "0"
        Me.B5_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_15
        '
        Me.B4_15.BackColor = System.Drawing.Color.White
        Me.B4_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_15.Location = New System.Drawing.Point(138, 526)
        Me.B4_15.Name = "B4_15"
        Me.B4_15.Size = New System.Drawing.Size(20, 22)
        Me.B4_15.Text = "0"
        Me.B4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_15
        '
        Me.B3_15.BackColor = System.Drawing.Color.White
        Me.B3_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_15.Location = New System.Drawing.Point(160, 526)
        Me.B3_15.Name = "B3_15"
        Me.B3_15.Size = New System.Drawing.Size(20, 22)
        Me.B3_15.Text = "0"
        Me.B3_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_15
        '
        Me.B2_15.BackColor = System.Drawing.Color.White
        Me.B2_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_15.Location = New System.Drawing.Point(182, 526)
        Me.B2_15.Name = "B2_15"
        Me.B2_15.Size = New System.Drawing.Size(20, 22)
        Me.B2_15.Text = "0"
        Me.B2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_15
        '
        Me.B1_15.BackColor = System.Drawing.Color.White
        Me.B1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_15.Location = New System.Drawing.Point(204, 526)
        Me.B1_15.Name = "B1_15"
        Me.B1_15.Size = New System.Drawing.Size(20, 22)
        Me.B1_15.Text = "0"
        Me.B1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_15
        '
        Me.B0_15.BackColor = System.Drawing.Color.White
        Me.B0_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_15.Location = New System.Drawing.Point(226, 526)
        Me.B0_15.Name = "B0_15"
        Me.B0_15.Size = New System.Drawing.Size(20, 22)
        Me.B0_15.Text = "0"
        Me.B0_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp15
        '
        Me.TestUp15.Location = New System.Drawing.Point(252, 524)
        Me.TestUp15.Name = "TestUp15"
        Me.TestUp15.Size = New System.Drawing.Size(46, 26)
        Me.TestUp15.TabIndex = 87
        Me.TestUp15.Tag = "15"
        Me.TestUp15.Text = "Up"
        Me.TestUp15.UseVisualStyleBackColor = True
        '
        'TestDown15
        '
        Me.TestDown15.Location = New System.Drawing.Point(300, 524)
        Me.TestDown15.Name = "TestDown15"
        Me.TestDown15.Size = New System.Drawing.Size(46, 26)
        Me.TestDown15.TabIndex = 88
        Me.TestDown15.Tag = "15"
        Me.TestDown15.Text = "Down"
        Me.TestDown15.UseVisualStyleBackColor = True
        '
        'Min15
        '
        Me.Min15.Location = New System.Drawing.Point(350, 527)
        Me.Min15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min15.Name = "Min15"
        Me.Min15.Size = New System.Drawing.Size(52, 20)
        Me.Min15.TabIndex = 89
        Me.Min15.Tag = "15"
        '
        'Max15
        '
        Me.Max15.Location = New System.Drawing.Point(406, 527)
        Me.Max15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max15.Name = "Max15"
        Me.Max15.Size = New System.Drawing.Size(52, 20)
        Me.Max15.TabIndex = 90
        Me.Max15.Tag = "15"
        '
        'PowerUp15
        '
        Me.PowerUp15.Location = New System.Drawing.Point(462, 527)
        Me.PowerUp15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp15.Name = "PowerUp15"
        Me.PowerUp15.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp15.TabIndex = 91
        Me.PowerUp15.Tag = "15"
        '
        'CounterType15
        '
        Me.CounterType15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType15.FormattingEnabled = True
        Me.CounterType15.Location = New System.Drawing.Point(518, 527)
        Me.CounterType15.Name = "CounterType15"
        Me.CounterType15.Size = New System.Drawing.Size(316, 21)
        Me.CounterType15.TabIndex = 92
        Me.CounterType15.Tag = "15"
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(4, 561)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(24, 22)
        Me.Label155.Text = "16"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw16
        '
        Me.CounterRaw16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw16.Location = New System.Drawing.Point(32, 561)
        Me.CounterRaw16.Name = "CounterRaw16"
        Me.CounterRaw16.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw16.Text = "0"
        Me.CounterRaw16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_16
        '
        Me.B7_16.BackColor = System.Drawing.Color.White
        Me.B7_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_16.Location = New System.Drawing.Point(72, 561)
        Me.B7_16.Name = "B7_16"
        Me.B7_16.Size = New System.Drawing.Size(20, 22)
        Me.B7_16.Text = "0"
        Me.B7_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_16
        '
        Me.B6_16.BackColor = System.Drawing.Color.White
        Me.B6_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_16.Location = New System.Drawing.Point(94, 561)
        Me.B6_16.Name = "B6_16"
        Me.B6_16.Size = New System.Drawing.Size(20, 22)
        Me.B6_16.Text = "0"
        Me.B6_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_16
        '
        Me.B5_16.BackColor = System.Drawing.Color.White
        Me.B5_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_16.Location = New System.Drawing.Point(116, 561)
        Me.B5_16.Name = "B5_16"
        Me.B5_16.Size = New System.Drawing.Size(20, 22)
        Me.B5_16.Text = "0"
        Me.B5_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_16
        '
        Me.B4_16.BackColor = System.Drawing.Color.White
        Me.B4_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_16.Location = New System.Drawing.Point(138, 561)
        Me.B4_16.Name = "B4_16"
        Me.B4_16.Size = New System.Drawing.Size(20, 22)
        Me.B4_16.Text = "0"
        Me.B4_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_16
        '
        Me.B3_16.BackColor = System.Drawing.Color.White
        Me.B3_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_16.Location = New System.Drawing.Point(160, 561)
        Me.B3_16.Name = "B3_16"
        Me.B3_16.Size = New System.Drawing.Size(20, 22)
        Me.B3_16.Text = "0"
        Me.B3_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_16
        '
        Me.B2_16.BackColor = System.Drawing.Color.White
        Me.B2_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_16.Location = New System.Drawing.Point(182, 561)
        Me.B2_16.Name = "B2_16"
        Me.B2_16.Size = New System.Drawing.Size(20, 22)
        Me.B2_16.Text = "0"
        Me.B2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_16
        '
        Me.B1_16.BackColor = System.Drawing.Color.White
        Me.B1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_16.Location = New System.Drawing.Point(204, 561)
        Me.B1_16.Name = "B1_16"
        Me.B1_16.Size = New System.Drawing.Size(20, 22)
        Me.B1_16.Text = "0"
        Me.B1_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_16
        '
        Me.B0_16.BackColor = System.Drawing.Color.White
        Me.B0_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_16.Location = New System.Drawing.Point(226, 561)
        Me.B0_16.Name = "B0_16"
        Me.B0_16.Size = New System.Drawing.Size(20, 22)
        Me.B0_16.Text = "0"
        Me.B0_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp16
        '
        Me.TestUp16.Location = New System.Drawing.Point(252, 559)
        Me.TestUp16.Name = "TestUp16"
        Me.TestUp16.Size = New System.Drawing.Size(46, 26)
        Me.TestUp16.TabIndex = 93
        Me.TestUp16.Tag = "16"
        Me.TestUp16.Text = "Up"
        Me.TestUp16.UseVisualStyleBackColor = True
        '
        'TestDown16
        '
        Me.TestDown16.Location = New System.Drawing.Point(300, 559)
        Me.TestDown16.Name = "TestDown16"
        Me.TestDown16.Size = New System.Drawing.Size(46, 26)
        Me.TestDown16.TabIndex = 94
        Me.TestDown16.Tag = "16"
        Me.TestDown16.Text = "Down"
        Me.TestDown16.UseVisualStyleBackColor = True
        '
        'Min16
        '
        Me.Min16.Location = New System.Drawing.Point(350, 562)
        Me.Min16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Min16.Name = "Min16"
        Me.Min16.Size = New System.Drawing.Size(52, 20)
        Me.Min16.TabIndex = 95
        Me.Min16.Tag = "16"
        '
        'Max16
        '
        Me.Max16.Location = New System.Drawing.Point(406, 562)
        Me.Max16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Max16.Name = "Max16"
        Me.Max16.Size = New System.Drawing.Size(52, 20)
        Me.Max16.TabIndex = 96
        Me.Max16.Tag = "16"
        '
        'PowerUp16
        '
        Me.PowerUp16.Location = New System.Drawing.Point(462, 562)
        Me.PowerUp16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.PowerUp16.Name = "PowerUp16"
        Me.PowerUp16.Size = New System.Drawing.Size(52, 20)
        Me.PowerUp16.TabIndex = 97
        Me.PowerUp16.Tag = "16"
        '
        'CounterType16
        '
        Me.CounterType16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CounterType16.FormattingEnabled = True
        Me.CounterType16.Location = New System.Drawing.Point(518, 562)
        Me.CounterType16.Name = "CounterType16"
        Me.CounterType16.Size = New System.Drawing.Size(316, 21)
        Me.CounterType16.TabIndex = 98
        Me.CounterType16.Tag = "16"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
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
        Me.GroupBox1.Location = New System.Drawing.Point(840, 8)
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
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
