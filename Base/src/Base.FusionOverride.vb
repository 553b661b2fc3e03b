Partial Public Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Relay32 = New System.Windows.Forms.Label()
        Me.GiveControl = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Relay16 = New System.Windows.Forms.Label()
        Me.Relay31 = New System.Windows.Forms.Label()
        Me.Relay15 = New System.Windows.Forms.Label()
        Me.Relay30 = New System.Windows.Forms.Label()
        Me.Relay14 = New System.Windows.Forms.Label()
        Me.Relay29 = New System.Windows.Forms.Label()
        Me.Relay13 = New System.Windows.Forms.Label()
        Me.Relay28 = New System.Windows.Forms.Label()
        Me.Relay12 = New System.Windows.Forms.Label()
        Me.Relay27 = New System.Windows.Forms.Label()
        Me.Relay11 = New System.Windows.Forms.Label()
        Me.Relay26 = New System.Windows.Forms.Label()
        Me.Relay10 = New System.Windows.Forms.Label()
        Me.Relay25 = New System.Windows.Forms.Label()
        Me.Relay9 = New System.Windows.Forms.Label()
        Me.Relay24 = New System.Windows.Forms.Label()
        Me.Relay8 = New System.Windows.Forms.Label()
        Me.Relay23 = New System.Windows.Forms.Label()
        Me.Relay7 = New System.Windows.Forms.Label()
        Me.Relay22 = New System.Windows.Forms.Label()
        Me.Relay6 = New System.Windows.Forms.Label()
        Me.Relay21 = New System.Windows.Forms.Label()
        Me.Relay5 = New System.Windows.Forms.Label()
        Me.Relay20 = New System.Windows.Forms.Label()
        Me.Relay4 = New System.Windows.Forms.Label()
        Me.Relay19 = New System.Windows.Forms.Label()
        Me.Relay3 = New System.Windows.Forms.Label()
        Me.Relay18 = New System.Windows.Forms.Label()
        Me.Relay2 = New System.Windows.Forms.Label()
        Me.Relay17 = New System.Windows.Forms.Label()
        Me.Relay1 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Reactor1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Reactor17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Reactor2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Reactor18 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Reactor3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Reactor19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Reactor4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Reactor20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Reactor5 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Reactor21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Reactor6 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Reactor22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Reactor7 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Reactor23 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Reactor8 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Reactor24 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Reactor9 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Reactor25 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Reactor10 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Reactor26 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Reactor11 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Reactor27 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Reactor12 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Reactor28 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Reactor13 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Reactor29 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Reactor14 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Reactor30 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Reactor15 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Reactor31 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Reactor16 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Reactor32 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Ixbelio1 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Ixbelio17 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Ixbelio2 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Ixbelio18 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Ixbelio3 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Ixbelio19 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Ixbelio4 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Ixbelio20 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Ixbelio5 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Ixbelio21 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Ixbelio6 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Ixbelio22 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Ixbelio7 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Ixbelio23 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Ixbelio8 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Ixbelio24 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Ixbelio9 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Ixbelio25 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Ixbelio10 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Ixbelio26 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Ixbelio11 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Ixbelio27 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Ixbelio12 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Ixbelio28 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Ixbelio13 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Ixbelio29 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Ixbelio14 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Ixbelio30 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Ixbelio15 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Ixbelio31 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Ixbelio16 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Ixbelio32 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Override1 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Override17 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Override2 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Override18 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Override3 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Override19 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Override4 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Override20 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Override5 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Override21 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Override6 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Override22 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Override7 = New System.Windows.Forms.Label()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Override23 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.Override8 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Override24 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Override9 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Override25 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Override10 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Override26 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Override11 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Override27 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Override12 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Override28 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Override13 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Override29 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Override14 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Override30 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Override15 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Override31 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Override16 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Override32 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.ProXRControlled = New System.Windows.Forms.Label()
        Me.ReactorControlled = New System.Windows.Forms.Label()
        Me.IxbelioControlled = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ProXR1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProXR17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ProXR2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ProXR18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ProXR3 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ProXR19 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ProXR4 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ProXR20 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ProXR5 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ProXR21 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ProXR6 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ProXR22 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.ProXR7 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.ProXR23 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ProXR8 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ProXR24 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.ProXR9 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.ProXR25 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.ProXR10 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.ProXR26 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.ProXR11 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.ProXR27 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.ProXR12 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.ProXR28 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.ProXR13 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.ProXR29 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.ProXR14 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.ProXR30 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.ProXR15 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.ProXR31 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.ProXR16 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.ProXR32 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.ProXROn = New System.Windows.Forms.Label()
        Me.ReactorOn = New System.Windows.Forms.Label()
        Me.IxbelioOn = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MaskOR_On = New System.Windows.Forms.Label()
        Me.MaskAND_On = New System.Windows.Forms.Label()
        Me.MaskOR_Off = New System.Windows.Forms.Label()
        Me.MaskAND_Off = New System.Windows.Forms.Label()
        Me.OverrideController = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RSSI_Text = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.RSSI = New System.Windows.Forms.ProgressBar()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Flag8 = New System.Windows.Forms.Label()
        Me.Flag1 = New System.Windows.Forms.Label()
        Me.Flag2 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Flag7 = New System.Windows.Forms.Label()
        Me.Flag3 = New System.Windows.Forms.Label()
        Me.Flag4 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Flag5 = New System.Windows.Forms.Label()
        Me.Flag6 = New System.Windows.Forms.Label()
        Me.GiveControl.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 612)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(215, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Override Controller Quick Start Guide"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Relay32
        '
        Me.Relay32.BackColor = System.Drawing.Color.White
        Me.Relay32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay32.ContextMenuStrip = Me.GiveControl
        Me.Relay32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay32.Location = New System.Drawing.Point(61, 497)
        Me.Relay32.Name = "Relay32"
        Me.Relay32.Size = New System.Drawing.Size(23, 29)
        Me.Relay32.TabIndex = 1018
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
        Me.Relay16.Location = New System.Drawing.Point(33, 497)
        Me.Relay16.Name = "Relay16"
        Me.Relay16.Size = New System.Drawing.Size(23, 29)
        Me.Relay16.TabIndex = 1017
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
        Me.Relay31.Location = New System.Drawing.Point(61, 466)
        Me.Relay31.Name = "Relay31"
        Me.Relay31.Size = New System.Drawing.Size(23, 29)
        Me.Relay31.TabIndex = 1016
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
        Me.Relay15.Location = New System.Drawing.Point(33, 466)
        Me.Relay15.Name = "Relay15"
        Me.Relay15.Size = New System.Drawing.Size(23, 29)
        Me.Relay15.TabIndex = 1015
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
        Me.Relay30.Location = New System.Drawing.Point(61, 434)
        Me.Relay30.Name = "Relay30"
        Me.Relay30.Size = New System.Drawing.Size(23, 29)
        Me.Relay30.TabIndex = 1014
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
        Me.Relay14.Location = New System.Drawing.Point(33, 434)
        Me.Relay14.Name = "Relay14"
        Me.Relay14.Size = New System.Drawing.Size(23, 29)
        Me.Relay14.TabIndex = 1013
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
        Me.Relay29.Location = New System.Drawing.Point(61, 402)
        Me.Relay29.Name = "Relay29"
        Me.Relay29.Size = New System.Drawing.Size(23, 29)
        Me.Relay29.TabIndex = 1012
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
        Me.Relay13.Location = New System.Drawing.Point(33, 402)
        Me.Relay13.Name = "Relay13"
        Me.Relay13.Size = New System.Drawing.Size(23, 29)
        Me.Relay13.TabIndex = 1011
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
        Me.Relay28.Location = New System.Drawing.Point(61, 370)
        Me.Relay28.Name = "Relay28"
        Me.Relay28.Size = New System.Drawing.Size(23, 29)
        Me.Relay28.TabIndex = 1010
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
        Me.Relay12.Location = New System.Drawing.Point(33, 370)
        Me.Relay12.Name = "Relay12"
        Me.Relay12.Size = New System.Drawing.Size(23, 29)
        Me.Relay12.TabIndex = 1009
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
        Me.Relay27.Location = New System.Drawing.Point(61, 338)
        Me.Relay27.Name = "Relay27"
        Me.Relay27.Size = New System.Drawing.Size(23, 29)
        Me.Relay27.TabIndex = 1008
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
        Me.Relay11.Location = New System.Drawing.Point(33, 338)
        Me.Relay11.Name = "Relay11"
        Me.Relay11.Size = New System.Drawing.Size(23, 29)
        Me.Relay11.TabIndex = 1007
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
        Me.Relay26.Location = New System.Drawing.Point(61, 306)
        Me.Relay26.Name = "Relay26"
        Me.Relay26.Size = New System.Drawing.Size(23, 29)
        Me.Relay26.TabIndex = 1006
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
        Me.Relay10.Location = New System.Drawing.Point(33, 306)
        Me.Relay10.Name = "Relay10"
        Me.Relay10.Size = New System.Drawing.Size(23, 29)
        Me.Relay10.TabIndex = 1005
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
        Me.Relay25.Location = New System.Drawing.Point(61, 275)
        Me.Relay25.Name = "Relay25"
        Me.Relay25.Size = New System.Drawing.Size(23, 29)
        Me.Relay25.TabIndex = 1004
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
        Me.Relay9.Location = New System.Drawing.Point(33, 275)
        Me.Relay9.Name = "Relay9"
        Me.Relay9.Size = New System.Drawing.Size(23, 29)
        Me.Relay9.TabIndex = 1003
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
        Me.Relay24.Location = New System.Drawing.Point(61, 243)
        Me.Relay24.Name = "Relay24"
        Me.Relay24.Size = New System.Drawing.Size(23, 29)
        Me.Relay24.TabIndex = 1002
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
        Me.Relay8.Location = New System.Drawing.Point(33, 243)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Size = New System.Drawing.Size(23, 29)
        Me.Relay8.TabIndex = 1001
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
        Me.Relay23.Location = New System.Drawing.Point(61, 211)
        Me.Relay23.Name = "Relay23"
        Me.Relay23.Size = New System.Drawing.Size(23, 29)
        Me.Relay23.TabIndex = 1000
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
        Me.Relay7.Location = New System.Drawing.Point(33, 211)
        Me.Relay7.Name = "Relay7"
        Me.Relay7.Size = New System.Drawing.Size(23, 29)
        Me.Relay7.TabIndex = 999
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
        Me.Relay22.Location = New System.Drawing.Point(61, 180)
        Me.Relay22.Name = "Relay22"
        Me.Relay22.Size = New System.Drawing.Size(23, 29)
        Me.Relay22.TabIndex = 998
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
        Me.Relay6.Location = New System.Drawing.Point(33, 180)
        Me.Relay6.Name = "Relay6"
        Me.Relay6.Size = New System.Drawing.Size(23, 29)
        Me.Relay6.TabIndex = 997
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
        Me.Relay21.Location = New System.Drawing.Point(61, 148)
        Me.Relay21.Name = "Relay21"
        Me.Relay21.Size = New System.Drawing.Size(23, 29)
        Me.Relay21.TabIndex = 996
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
        Me.Relay5.Location = New System.Drawing.Point(33, 148)
        Me.Relay5.Name = "Relay5"
        Me.Relay5.Size = New System.Drawing.Size(23, 29)
        Me.Relay5.TabIndex = 995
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
        Me.Relay20.Location = New System.Drawing.Point(61, 116)
        Me.Relay20.Name = "Relay20"
        Me.Relay20.Size = New System.Drawing.Size(23, 29)
        Me.Relay20.TabIndex = 994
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
        Me.Relay4.Location = New System.Drawing.Point(33, 116)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Size = New System.Drawing.Size(23, 29)
        Me.Relay4.TabIndex = 993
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
        Me.Relay19.Location = New System.Drawing.Point(61, 84)
        Me.Relay19.Name = "Relay19"
        Me.Relay19.Size = New System.Drawing.Size(23, 29)
        Me.Relay19.TabIndex = 992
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
        Me.Relay3.Location = New System.Drawing.Point(33, 84)
        Me.Relay3.Name = "Relay3"
        Me.Relay3.Size = New System.Drawing.Size(23, 29)
        Me.Relay3.TabIndex = 991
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
        Me.Relay18.Location = New System.Drawing.Point(61, 53)
        Me.Relay18.Name = "Relay18"
        Me.Relay18.Size = New System.Drawing.Size(23, 29)
        Me.Relay18.TabIndex = 990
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
        Me.Relay2.Location = New System.Drawing.Point(33, 53)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(23, 29)
        Me.Relay2.TabIndex = 989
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
        Me.Relay17.Location = New System.Drawing.Point(61, 21)
        Me.Relay17.Name = "Relay17"
        Me.Relay17.Size = New System.Drawing.Size(23, 29)
        Me.Relay17.TabIndex = 988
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
        Me.Relay1.Location = New System.Drawing.Point(33, 21)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(23, 29)
        Me.Relay1.TabIndex = 987
        Me.Relay1.Tag = "1"
        Me.Relay1.Text = "0"
        Me.Relay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(4, 530)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(108, 29)
        Me.Label50.TabIndex = 1019
        Me.Label50.Text = "Actual State of Relays"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(4, 502)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 21)
        Me.Label51.TabIndex = 1035
        Me.Label51.Text = "16"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(4, 470)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 21)
        Me.Label52.TabIndex = 1034
        Me.Label52.Text = "15"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(4, 439)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(22, 21)
        Me.Label53.TabIndex = 1033
        Me.Label53.Text = "14"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(4, 407)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(22, 21)
        Me.Label54.TabIndex = 1032
        Me.Label54.Text = "13"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(4, 375)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(22, 21)
        Me.Label56.TabIndex = 1031
        Me.Label56.Text = "12"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(4, 344)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(22, 21)
        Me.Label57.TabIndex = 1030
        Me.Label57.Text = "11"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(4, 312)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(22, 21)
        Me.Label58.TabIndex = 1029
        Me.Label58.Text = "10"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(4, 280)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(22, 21)
        Me.Label59.TabIndex = 1028
        Me.Label59.Text = "9"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(4, 248)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(22, 21)
        Me.Label60.TabIndex = 1027
        Me.Label60.Text = "8"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(4, 216)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(22, 21)
        Me.Label61.TabIndex = 1026
        Me.Label61.Text = "7"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(4, 184)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(22, 21)
        Me.Label62.TabIndex = 1025
        Me.Label62.Text = "6"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(4, 153)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 21)
        Me.Label63.TabIndex = 1024
        Me.Label63.Text = "5"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub


End Class
