Partial Class frmOverrideController_fusion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.IxbelioORReactor = New System.Windows.Forms.Button()
        Me.IxbelioANDReactor = New System.Windows.Forms.Button()
        Me.TOR8 = New System.Windows.Forms.Button()
        Me.TAR8 = New System.Windows.Forms.Button()
        Me.TOR7 = New System.Windows.Forms.Button()
        Me.TAR7 = New System.Windows.Forms.Button()
        Me.TOR6 = New System.Windows.Forms.Button()
        Me.TAR6 = New System.Windows.Forms.Button()
        Me.TOR5 = New System.Windows.Forms.Button()
        Me.TAR5 = New System.Windows.Forms.Button()
        Me.TOR4 = New System.Windows.Forms.Button()
        Me.TAR4 = New System.Windows.Forms.Button()
        Me.TOR3 = New System.Windows.Forms.Button()
        Me.TAR3 = New System.Windows.Forms.Button()
        Me.TOR2 = New System.Windows.Forms.Button()
        Me.TAR2 = New System.Windows.Forms.Button()
        Me.TOR1 = New System.Windows.Forms.Button()
        Me.TAR1 = New System.Windows.Forms.Button()
        Me.ReactorAll = New System.Windows.Forms.Button()
        Me.Reactor8 = New System.Windows.Forms.Button()
        Me.Reactor7 = New System.Windows.Forms.Button()
        Me.Reactor6 = New System.Windows.Forms.Button()
        Me.Reactor5 = New System.Windows.Forms.Button()
        Me.Reactor4 = New System.Windows.Forms.Button()
        Me.Reactor3 = New System.Windows.Forms.Button()
        Me.Reactor2 = New System.Windows.Forms.Button()
        Me.Reactor1 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlAll = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlAll = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR2 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR2 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR1 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.btnProXRLiteQueryR8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR2 = New System.Windows.Forms.Button()
        Me.lbProXRLiteControlR8 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR7 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR6 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR5 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR4 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR3 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR2 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR1 = New System.Windows.Forms.Label()
        Me.btnProXRLiteQueryR1 = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR8 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR7 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR6 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR5 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR4 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR3 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR2 = New System.Windows.Forms.Label()
        Me.btnProXRLiteReadAllRelays = New System.Windows.Forms.Button()
        Me.lbProXRLiteStatusR1 = New System.Windows.Forms.Label()
        Me.btnProXRLiteReadRelay8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay2 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay1 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.btnProXRLiteTurnOffAllRelays = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnOnAllRelays = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay2 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay1 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.scrollSetBank = New System.Windows.Forms.HScrollBar()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.IxbelioORReactor)
        Me.GroupBox19.Controls.Add(Me.IxbelioANDReactor)
        Me.GroupBox19.Controls.Add(Me.TOR8)
        Me.GroupBox19.Controls.Add(Me.TAR8)
        Me.GroupBox19.Controls.Add(Me.TOR7)
        Me.GroupBox19.Controls.Add(Me.TAR7)
        Me.GroupBox19.Controls.Add(Me.TOR6)
        Me.GroupBox19.Controls.Add(Me.TAR6)
        Me.GroupBox19.Controls.Add(Me.TOR5)
        Me.GroupBox19.Controls.Add(Me.TAR5)
        Me.GroupBox19.Controls.Add(Me.TOR4)
        Me.GroupBox19.Controls.Add(Me.TAR4)
        Me.GroupBox19.Controls.Add(Me.TOR3)
        Me.GroupBox19.Controls.Add(Me.TAR3)
        Me.GroupBox19.Controls.Add(Me.TOR2)
        Me.GroupBox19.Controls.Add(Me.TAR2)
        Me.GroupBox19.Controls.Add(Me.TOR1)
        Me.GroupBox19.Controls.Add(Me.TAR1)
        Me.GroupBox19.Controls.Add(Me.ReactorAll)
        Me.GroupBox19.Controls.Add(Me.Reactor8)
        Me.GroupBox19.Controls.Add(Me.Reactor7)
        Me.GroupBox19.Controls.Add(Me.Reactor6)
        Me.GroupBox19.Controls.Add(Me.Reactor5)
        Me.GroupBox19.Controls.Add(Me.Reactor4)
        Me.GroupBox19.Controls.Add(Me.Reactor3)
        Me.GroupBox19.Controls.Add(Me.Reactor2)
        Me.GroupBox19.Controls.Add(Me.Reactor1)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlAll)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlAll)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR8)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR8)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR7)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR7)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR6)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR6)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR5)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR5)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR4)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR4)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR3)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR3)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR2)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR2)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR1)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR1)
        Me.GroupBox19.Location = New System.Drawing.Point(5, 72)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox19.Size = New System.Drawing.Size(597, 559)
        Me.GroupBox19.TabIndex = 9
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Set Control of Relays"
        '
        'IxbelioORReactor
        '
        Me.IxbelioORReactor.Location = New System.Drawing.Point(305, 521)
        Me.IxbelioORReactor.Margin = New System.Windows.Forms.Padding(4)
        Me.IxbelioORReactor.Name = "IxbelioORReactor"
        Me.IxbelioORReactor.Size = New System.Drawing.Size(281, 28)
        Me.IxbelioORReactor.TabIndex = 49
        Me.IxbelioORReactor.Text = "Ixbelio OR Reactor Controls All Relays"
        Me.IxbelioORReactor.UseVisualStyleBackColor = True
        '
        'IxbelioANDReactor
        '
        Me.IxbelioANDReactor.Location = New System.Drawing.Point(16, 521)
        Me.IxbelioANDReactor.Margin = New System.Windows.Forms.Padding(4)
        Me.IxbelioANDReactor.Name = "IxbelioANDReactor"
        Me.IxbelioANDReactor.Size = New System.Drawing.Size(281, 28)
        Me.IxbelioANDReactor.TabIndex = 48
        Me.IxbelioANDReactor.Text = "Ixbelio AND Reactor Controls All Relays"
        Me.IxbelioANDReactor.UseVisualStyleBackColor = True
        '
        'TOR8
        '
        Me.TOR8.Location = New System.Drawing.Point(305, 492)
        Me.TOR8.Margin = New System.Windows.Forms.Padding(4)
        Me.TOR8.Name = "TOR8"
        Me.TOR8.Size = New System.Drawing.Size(281, 28)
        Me.TOR8.TabIndex = 47
        Me.TOR8.Tag = "7"
        Me.TOR8.Text = "Ixbelio OR Reactor Controls Relay 8"
        Me.TOR8.UseVisualStyleBackColor = True
        '
        'TAR8
        '
        Me.TAR8.Location = New System.Drawing.Point(16, 492)
        Me.TAR8.Margin = New System.Windows.Forms.Padding(4)
        Me.TAR8.Name = "TAR8"
        Me.TAR8.Size = New System.Drawing.Size(281, 28)
        Me.TAR8.TabIndex = 46
        Me.TAR8.Tag = "7"
        Me.TAR8.Text = "Ixbelio AND Reactor Controls Relay 8"
        Me.TAR8.UseVisualStyleBackColor = True
        '
        'TOR7
        '
        Me.TOR7.Location = New System.Drawing.Point(305, 463)
        Me.TOR7.Margin = New System.Windows.Forms.Padding(4)
        Me.TOR7.Name = "TOR7"
        Me.TOR7.Size = New System.Drawing.Size(281, 28)
        Me.TOR7.TabIndex = 45
        Me.TOR7.Tag = "6"
        Me.TOR7.Text = "Ixbelio OR Reactor Controls Relay 7"
        Me.TOR7.UseVisualStyleBackColor = True
        '
        'TAR7
        '
        Me.TAR7.Location = New System.Drawing.Point(16, 463)
        Me.TAR7.Margin = New System.Windows.Forms.Padding(4)
        Me.TAR7.Name = "TAR7"
        Me.TAR7.Size = New System.Drawing.Size(281, 28)
        Me.TAR7.TabIndex = 44
        Me.TAR7.Tag = "6"
        Me.TAR7.Text = "Ixbelio AND Reactor Controls Relay 7"
        Me.TAR7.UseVisualStyleBackColor = True
        '
        'TOR6
        '
        Me.TOR6.Location = New System.Drawing.Point(305, 434)
        Me.TOR6.Margin = New System.Windows.Forms.Padding(4)
        Me.TOR6.Name = "TOR6"
        Me.TOR6.Size = New System.Drawing.Size(281, 28)
        Me.TOR6.TabIndex = 43
        Me.TOR6.Tag = "5"
        Me.TOR6.Text = "Ixbelio OR Reactor Controls Relay 6"
        Me.TOR6.UseVisualStyleBackColor = True
        '
        'TAR6
        '
        Me.TAR6.Location = New System.Drawing.Point(16, 434)
        Me.TAR6.Margin = New System.Windows.Forms.Padding(4)
        Me.TAR6.Name = "TAR6"
        Me.TAR6.Size = New System.Drawing.Size(281, 28)
        Me.TAR6.TabIndex = 42
        Me.TAR6.Tag = "5"
        Me.TAR6.Text = "Ixbelio AND Reactor Controls Relay 6"
        Me.TAR6.UseVisualStyleBackColor = True
        '
        'TOR5
        '
        Me.TOR5.Location = New System.Drawing.Point(305, 405)
        Me.TOR5.Margin = New System.Windows.Forms.Padding(4)
        Me.TOR5.Name = "TOR5"
        Me.TOR5.Size = New System.Drawing.Size(281, 28)
        Me.TOR5.TabIndex = 41
        Me.TOR5.Tag = "4"
        Me.TOR5.Text = "Ixbelio OR Reactor Controls Relay 5"
        Me.TOR5.UseVisualStyleBackColor = True
        '
        'TAR5
        '
        Me.TAR5.Location = New System.Drawing.Point(16, 405)
        Me.TAR5.Margin = New System.Windows.Forms.Padding(4)
        Me.TAR5.Name = "TAR5"
        Me.TAR5.Size = New System.Drawing.Size(281, 28)
        Me.TAR5.TabIndex = 40
        Me.TAR5.Tag = "4"
        Me.TAR5.Text = "Ixbelio AND Reactor Controls Relay 5"
        Me.TAR5.UseVisualStyleBackColor = True
        '
        'TOR4
        '
        Me.TOR4.Location = New System.Drawing.Point(305, 375)
        Me.TOR4.Margin = New System.Windows.Forms.Padding(4)
        Me.TOR4.Name = "TOR4"
        Me.TOR4.Size = New System.Drawing.Size(281, 28)
        Me.TOR4.TabIndex = 39
        Me.TOR4.Tag = "3"
        Me.TOR4.Text = "Ixbelio OR Reactor Controls Relay 4"
        Me.TOR4.UseVisualStyleBackColor = True
        '
        'TAR4
        '
        Me.TAR4.Location = New System.Drawing.Point(16, 375)
        Me.TAR4.Margin = New System.Windows.Forms.Padding(4)
        Me.TAR4.Name = "TAR4"
        Me.TAR4.Size = New System.Drawing.Size(281, 28)
        Me.TAR4.TabIndex = 38
        Me.TAR4.Tag = "3"
        Me.TAR4.Text = "Ixbelio AND Reactor Controls Relay 4"
        Me.TAR4.UseVisualStyleBackColor = True
        '
        'TOR3
        '
        Me.TOR3.Location = New System.Drawing.Point(305, 345)
        Me.TOR3.Margin = New System.Windows.Forms.Padding(4)
        Me.TOR3.Name = "TOR3"
        Me.TOR3.Size = New System.Drawing.Size(281, 28)
        Me.TOR3.TabIndex = 37
        Me.TOR3.Tag = "2"
        Me.TOR3.Text = "Ixbelio OR Reactor Controls Relay 3"
        Me.TOR3.UseVisualStyleBackColor = True
        '
        'TAR3
        '
        Me.TAR3.Location = New System.Drawing.Point(16, 345)
        Me.TAR3.Margin = New System.Windows.Forms.Padding(4)
        Me.TAR3.Name = "TAR3"
        Me.TAR3.Size = New System.Drawing.Size(281, 28)
        Me.TAR3.TabIndex = 36
        Me.TAR3.Tag = "2"
        Me.TAR3.Text = "Ixbelio AND Reactor Controls Relay 3"
        Me.TAR3.UseVisualStyleBackColor = True
        '
        'TOR2
        '
        Me.TOR2.Location = New System.Drawing.Point(305, 315)
        Me.TOR2.Margin = New System.Windows.Forms.Padding(4)
        Me.TOR2.Name = "TOR2"
        Me.TOR2.Size = New System.Drawing.Size(281, 28)
        Me.TOR2.TabIndex = 35
        Me.TOR2.Tag = "1"
        Me.TOR2.Text = "Ixbelio OR Reactor Controls Relay 2"
        Me.TOR2.UseVisualStyleBackColor = True
        '
        'TAR2
        '
        Me.TAR2.Location = New System.Drawing.Point(16, 315)
        Me.TAR2.Margin = New System.Windows.Forms.Padding(4)
        Me.TAR2.Name = "TAR2"
        Me.TAR2.Size = New System.Drawing.Size(281, 28)
        Me.TAR2.TabIndex = 34
        Me.TAR2.Tag = "1"
        Me.TAR2.Text = "Ixbelio AND Reactor Controls Relay 2"
        Me.TAR2.UseVisualStyleBackColor = True
        '
        'TOR1
        '
        Me.TOR1.Location = New System.Drawing.Point(305, 286)
        Me.TOR1.Margin = New System.Windows.Forms.Padding(4)
        Me.TOR1.Name = "TOR1"
        Me.TOR1.Size = New System.Drawing.Size(281, 28)
        Me.TOR1.TabIndex = 33
        Me.TOR1.Tag = "0"
        Me.TOR1.Text = "Ixbelio OR Reactor Controls Relay 1"
        Me.TOR1.UseVisualStyleBackColor = True
        '
        'TAR1
        '
        Me.TAR1.Location = New System.Drawing.Point(16, 286)
        Me.TAR1.Margin = New System.Windows.Forms.Padding(4)
        Me.TAR1.Name = "TAR1"
        Me.TAR1.Size = New System.Drawing.Size(281, 28)
        Me.TAR1.TabIndex = 32
        Me.TAR1.Tag = "0"
        Me.TAR1.Text = "Ixbelio AND Reactor Controls Relay 1"
        Me.TAR1.UseVisualStyleBackColor = True
        '
        'ReactorAll
        '
        Me.ReactorAll.Location = New System.Drawing.Point(207, 254)
        Me.ReactorAll.Margin = New System.Windows.Forms.Padding(4)
        Me.ReactorAll.Name = "ReactorAll"
        Me.ReactorAll.Size = New System.Drawing.Size(187, 28)
        Me.ReactorAll.TabIndex = 31
        Me.ReactorAll.Text = "Reactor Controls All Relays"
        Me.ReactorAll.UseVisualStyleBackColor = True
        '
        'Reactor8
        '
        Me.Reactor8.Location = New System.Drawing.Point(207, 225)
        Me.Reactor8.Margin = New System.Windows.Forms.Padding(4)
        Me.Reactor8.Name = "Reactor8"
        Me.Reactor8.Size = New System.Drawing.Size(187, 28)
        Me.Reactor8.TabIndex = 30
        Me.Reactor8.Tag = "7"
        Me.Reactor8.Text = "Reactor Controls Relay 8"
        Me.Reactor8.UseVisualStyleBackColor = True
        '
        'Reactor7
        '
        Me.Reactor7.Location = New System.Drawing.Point(207, 195)
        Me.Reactor7.Margin = New System.Windows.Forms.Padding(4)
        Me.Reactor7.Name = "Reactor7"
        Me.Reactor7.Size = New System.Drawing.Size(187, 28)
        Me.Reactor7.TabIndex = 29
        Me.Reactor7.Tag = "6"
        Me.Reactor7.Text = "Reactor Controls Relay 7"
        Me.Reactor7.UseVisualStyleBackColor = True
        '
        'Reactor6
        '
        Me.Reactor6.Location = New System.Drawing.Point(207, 165)
        Me.Reactor6.Margin = New System.Windows.Forms.Padding(4)
        Me.Reactor6.Name = "Reactor6"
        Me.Reactor6.Size = New System.Drawing.Size(187, 28)
        Me.Reactor6.TabIndex = 28
        Me.Reactor6.Tag = "5"
        Me.Reactor6.Text = "Reactor Controls Relay 6"
        Me.Reactor6.UseVisualStyleBackColor = True
        '
        'Reactor5
        '
        Me.Reactor5.Location = New System.Drawing.Point(207, 136)
        Me.Reactor5.Margin = New System.Windows.Forms.Padding(4)
        Me.Reactor5.Name = "Reactor5"
        Me.Reactor5.Size = New System.Drawing.Size(187, 28)
        Me.Reactor5.TabIndex = 27
        Me.Reactor5.Tag = "4"
        Me.Reactor5.Text = "Reactor Controls Relay 5"
        Me.Reactor5.UseVisualStyleBackColor = True
        '
        'Reactor4
        '
        Me.Reactor4.Location = New System.Drawing.Point(207, 107)
        Me.Reactor4.Margin = New System.Windows.Forms.Padding(4)
        Me.Reactor4.Name = "Reactor4"
        Me.Reactor4.Size = New System.Drawing.Size(187, 28)
        Me.Reactor4.TabIndex = 26
        Me.Reactor4.Tag = "3"
        Me.Reactor4.Text = "Reactor Controls Relay 4"
        Me.Reactor4.UseVisualStyleBackColor = True
        '
        'Reactor3
        '
        Me.Reactor3.Location = New System.Drawing.Point(207, 78)
        Me.Reactor3.Margin = New System.Windows.Forms.Padding(4)
        Me.Reactor3.Name = "Reactor3"
        Me.Reactor3.Size = New System.Drawing.Size(187, 28)
        Me.Reactor3.TabIndex = 25
        Me.Reactor3.Tag = "2"
        Me.Reactor3.Text = "Reactor Controls Relay 3"
        Me.Reactor3.UseVisualStyleBackColor = True
        '
        'Reactor2
        '
        Me.Reactor2.Location = New System.Drawing.Point(207, 49)
        Me.Reactor2.Margin = New System.Windows.Forms.Padding(4)
        Me.Reactor2.Name = "Reactor2"
        Me.Reactor2.Size = New System.Drawing.Size(187, 28)
        Me.Reactor2.TabIndex = 24
        Me.Reactor2.Tag = "1"
        Me.Reactor2.Text = "Reactor Controls Relay 2"
        Me.Reactor2.UseVisualStyleBackColor = True
        '
        'Reactor1
        '
        Me.Reactor1.Location = New System.Drawing.Point(207, 20)
        Me.Reactor1.Margin = New System.Windows.Forms.Padding(4)
        Me.Reactor1.Name = "Reactor1"
        Me.Reactor1.Size = New System.Drawing.Size(187, 28)
        Me.Reactor1.TabIndex = 23
        Me.Reactor1.Tag = "0"
        Me.Reactor1.Text = "Reactor Controls Relay 1"
        Me.Reactor1.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlAll
        '
        Me.btnProXRLiteDeviceControlAll.Location = New System.Drawing.Point(16, 254)
        Me.btnProXRLiteDeviceControlAll.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlAll.Name = "btnProXRLiteDeviceControlAll"
        Me.btnProXRLiteDeviceControlAll.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlAll.TabIndex = 22
        Me.btnProXRLiteDeviceControlAll.Text = "Ixbelio Controls All Relays"
        Me.btnProXRLiteDeviceControlAll.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlAll
        '
        Me.btnProXRLiteComputerControlAll.Location = New System.Drawing.Point(399, 254)
        Me.btnProXRLiteComputerControlAll.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlAll.Name = "btnProXRLiteComputerControlAll"
        Me.btnProXRLiteComputerControlAll.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlAll.TabIndex = 21
        Me.btnProXRLiteComputerControlAll.Text = "ProXR Controls All Relays"
        Me.btnProXRLiteComputerControlAll.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR8
        '
        Me.btnProXRLiteDeviceControlR8.Location = New System.Drawing.Point(16, 225)
        Me.btnProXRLiteDeviceControlR8.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlR8.Name = "btnProXRLiteDeviceControlR8"
        Me.btnProXRLiteDeviceControlR8.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlR8.TabIndex = 20
        Me.btnProXRLiteDeviceControlR8.Tag = "7"
        Me.btnProXRLiteDeviceControlR8.Text = "Ixbelio Controls Relay 8"
        Me.btnProXRLiteDeviceControlR8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR8
        '
        Me.btnProXRLiteComputerControlR8.Location = New System.Drawing.Point(399, 225)
        Me.btnProXRLiteComputerControlR8.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlR8.Name = "btnProXRLiteComputerControlR8"
        Me.btnProXRLiteComputerControlR8.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlR8.TabIndex = 19
        Me.btnProXRLiteComputerControlR8.Tag = "7"
        Me.btnProXRLiteComputerControlR8.Text = "ProXR Controls Relay 8"
        Me.btnProXRLiteComputerControlR8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR7
        '
        Me.btnProXRLiteDeviceControlR7.Location = New System.Drawing.Point(16, 195)
        Me.btnProXRLiteDeviceControlR7.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlR7.Name = "btnProXRLiteDeviceControlR7"
        Me.btnProXRLiteDeviceControlR7.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlR7.TabIndex = 18
        Me.btnProXRLiteDeviceControlR7.Tag = "6"
        Me.btnProXRLiteDeviceControlR7.Text = "Ixbelio Controls Relay 7"
        Me.btnProXRLiteDeviceControlR7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR7
        '
        Me.btnProXRLiteComputerControlR7.Location = New System.Drawing.Point(399, 195)
        Me.btnProXRLiteComputerControlR7.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlR7.Name = "btnProXRLiteComputerControlR7"
        Me.btnProXRLiteComputerControlR7.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlR7.TabIndex = 17
        Me.btnProXRLiteComputerControlR7.Tag = "6"
        Me.btnProXRLiteComputerControlR7.Text = "ProXR Controls Relay 7"
        Me.btnProXRLiteComputerControlR7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR6
        '
        Me.btnProXRLiteDeviceControlR6.Location = New System.Drawing.Point(16, 165)
        Me.btnProXRLiteDeviceControlR6.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlR6.Name = "btnProXRLiteDeviceControlR6"
        Me.btnProXRLiteDeviceControlR6.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlR6.TabIndex = 16
        Me.btnProXRLiteDeviceControlR6.Tag = "5"
        Me.btnProXRLiteDeviceControlR6.Text = "Ixbelio Controls Relay 6"
        Me.btnProXRLiteDeviceControlR6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR6
        '
        Me.btnProXRLiteComputerControlR6.Location = New System.Drawing.Point(399, 165)
        Me.btnProXRLiteComputerControlR6.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlR6.Name = "btnProXRLiteComputerControlR6"
        Me.btnProXRLiteComputerControlR6.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlR6.TabIndex = 15
        Me.btnProXRLiteComputerControlR6.Tag = "5"
        Me.btnProXRLiteComputerControlR6.Text = "ProXR Controls Relay 6"
        Me.btnProXRLiteComputerControlR6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR5
        '
        Me.btnProXRLiteDeviceControlR5.Location = New System.Drawing.Point(16, 136)
        Me.btnProXRLiteDeviceControlR5.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlR5.Name = "btnProXRLiteDeviceControlR5"
        Me.btnProXRLiteDeviceControlR5.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlR5.TabIndex = 14
        Me.btnProXRLiteDeviceControlR5.Tag = "4"
        Me.btnProXRLiteDeviceControlR5.Text = "Ixbelio Controls Relay 5"
        Me.btnProXRLiteDeviceControlR5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR5
        '
        Me.btnProXRLiteComputerControlR5.Location = New System.Drawing.Point(399, 136)
        Me.btnProXRLiteComputerControlR5.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlR5.Name = "btnProXRLiteComputerControlR5"
        Me.btnProXRLiteComputerControlR5.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlR5.TabIndex = 13
        Me.btnProXRLiteComputerControlR5.Tag = "4"
        Me.btnProXRLiteComputerControlR5.Text = "ProXR Controls Relay 5"
        Me.btnProXRLiteComputerControlR5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR4
        '
        Me.btnProXRLiteDeviceControlR4.Location = New System.Drawing.Point(16, 107)
        Me.btnProXRLiteDeviceControlR4.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlR4.Name = "btnProXRLiteDeviceControlR4"
        Me.btnProXRLiteDeviceControlR4.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlR4.TabIndex = 12
        Me.btnProXRLiteDeviceControlR4.Tag = "3"
        Me.btnProXRLiteDeviceControlR4.Text = "Ixbelio Controls Relay 4"
        Me.btnProXRLiteDeviceControlR4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR4
        '
        Me.btnProXRLiteComputerControlR4.Location = New System.Drawing.Point(399, 107)
        Me.btnProXRLiteComputerControlR4.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlR4.Name = "btnProXRLiteComputerControlR4"
        Me.btnProXRLiteComputerControlR4.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlR4.TabIndex = 11
        Me.btnProXRLiteComputerControlR4.Tag = "3"
        Me.btnProXRLiteComputerControlR4.Text = "ProXR Controls Relay 4"
        Me.btnProXRLiteComputerControlR4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR3
        '
        Me.btnProXRLiteDeviceControlR3.Location = New System.Drawing.Point(16, 78)
        Me.btnProXRLiteDeviceControlR3.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlR3.Name = "btnProXRLiteDeviceControlR3"
        Me.btnProXRLiteDeviceControlR3.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlR3.TabIndex = 10
        Me.btnProXRLiteDeviceControlR3.Tag = "2"
        Me.btnProXRLiteDeviceControlR3.Text = "Ixbelio Controls Relay 3"
        Me.btnProXRLiteDeviceControlR3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR3
        '
        Me.btnProXRLiteComputerControlR3.Location = New System.Drawing.Point(399, 78)
        Me.btnProXRLiteComputerControlR3.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlR3.Name = "btnProXRLiteComputerControlR3"
        Me.btnProXRLiteComputerControlR3.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlR3.TabIndex = 9
        Me.btnProXRLiteComputerControlR3.Tag = "2"
        Me.btnProXRLiteComputerControlR3.Text = "ProXR Controls Relay 3"
        Me.btnProXRLiteComputerControlR3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR2
        '
        Me.btnProXRLiteDeviceControlR2.Location = New System.Drawing.Point(16, 49)
        Me.btnProXRLiteDeviceControlR2.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlR2.Name = "btnProXRLiteDeviceControlR2"
        Me.btnProXRLiteDeviceControlR2.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlR2.TabIndex = 8
        Me.btnProXRLiteDeviceControlR2.Tag = "1"
        Me.btnProXRLiteDeviceControlR2.Text = "Ixbelio Controls Relay 2"
        Me.btnProXRLiteDeviceControlR2.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR2
        '
        Me.btnProXRLiteComputerControlR2.Location = New System.Drawing.Point(399, 49)
        Me.btnProXRLiteComputerControlR2.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlR2.Name = "btnProXRLiteComputerControlR2"
        Me.btnProXRLiteComputerControlR2.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlR2.TabIndex = 7
        Me.btnProXRLiteComputerControlR2.Tag = "1"
        Me.btnProXRLiteComputerControlR2.Text = "ProXR Controls Relay 2"
        Me.btnProXRLiteComputerControlR2.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR1
        '
        Me.btnProXRLiteDeviceControlR1.Location = New System.Drawing.Point(16, 20)
        Me.btnProXRLiteDeviceControlR1.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteDeviceControlR1.Name = "btnProXRLiteDeviceControlR1"
        Me.btnProXRLiteDeviceControlR1.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteDeviceControlR1.TabIndex = 6
        Me.btnProXRLiteDeviceControlR1.Tag = "0"
        Me.btnProXRLiteDeviceControlR1.Text = "Ixbelio Controls Relay 1"
        Me.btnProXRLiteDeviceControlR1.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR1
        '
        Me.btnProXRLiteComputerControlR1.Location = New System.Drawing.Point(399, 20)
        Me.btnProXRLiteComputerControlR1.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteComputerControlR1.Name = "btnProXRLiteComputerControlR1"
        Me.btnProXRLiteComputerControlR1.Size = New System.Drawing.Size(187, 28)
        Me.btnProXRLiteComputerControlR1.TabIndex = 5
        Me.btnProXRLiteComputerControlR1.Tag = "0"
        Me.btnProXRLiteComputerControlR1.Text = "ProXR Controls Relay 1"
        Me.btnProXRLiteComputerControlR1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(611, 612)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(450, 20)
        Me.Label2.TabIndex = 24
        Me.Label2.Tag = "7"
        Me.Label2.Text = "This Control Panel Alters the Power-Up Default State of Relays!"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR8)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR7)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR6)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR5)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR4)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR3)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR2)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR8)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR7)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR6)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR5)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR4)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR3)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR2)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR1)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR1)
        Me.GroupBox18.Location = New System.Drawing.Point(611, 4)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox18.Size = New System.Drawing.Size(450, 283)
        Me.GroupBox18.TabIndex = 8
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Who Has Control of Relays?"
        '
        'btnProXRLiteQueryR8
        '
        Me.btnProXRLiteQueryR8.Location = New System.Drawing.Point(12, 251)
        Me.btnProXRLiteQueryR8.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteQueryR8.Name = "btnProXRLiteQueryR8"
        Me.btnProXRLiteQueryR8.Size = New System.Drawing.Size(164, 28)
        Me.btnProXRLiteQueryR8.TabIndex = 22
        Me.btnProXRLiteQueryR8.Tag = "7"
        Me.btnProXRLiteQueryR8.Text = "Who Controls Relay 8"
        Me.btnProXRLiteQueryR8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR7
        '
        Me.btnProXRLiteQueryR7.Location = New System.Drawing.Point(12, 218)
        Me.btnProXRLiteQueryR7.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteQueryR7.Name = "btnProXRLiteQueryR7"
        Me.btnProXRLiteQueryR7.Size = New System.Drawing.Size(164, 28)
        Me.btnProXRLiteQueryR7.TabIndex = 21
        Me.btnProXRLiteQueryR7.Tag = "6"
        Me.btnProXRLiteQueryR7.Text = "Who Controls Relay 7"
        Me.btnProXRLiteQueryR7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR6
        '
        Me.btnProXRLiteQueryR6.Location = New System.Drawing.Point(12, 187)
        Me.btnProXRLiteQueryR6.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteQueryR6.Name = "btnProXRLiteQueryR6"
        Me.btnProXRLiteQueryR6.Size = New System.Drawing.Size(164, 28)
        Me.btnProXRLiteQueryR6.TabIndex = 20
        Me.btnProXRLiteQueryR6.Tag = "5"
        Me.btnProXRLiteQueryR6.Text = "Who Controls Relay 6"
        Me.btnProXRLiteQueryR6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR5
        '
        Me.btnProXRLiteQueryR5.Location = New System.Drawing.Point(12, 154)
        Me.btnProXRLiteQueryR5.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteQueryR5.Name = "btnProXRLiteQueryR5"
        Me.btnProXRLiteQueryR5.Size = New System.Drawing.Size(164, 28)
        Me.btnProXRLiteQueryR5.TabIndex = 19
        Me.btnProXRLiteQueryR5.Tag = "4"
        Me.btnProXRLiteQueryR5.Text = "Who Controls Relay 5"
        Me.btnProXRLiteQueryR5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR4
        '
        Me.btnProXRLiteQueryR4.Location = New System.Drawing.Point(12, 121)
        Me.btnProXRLiteQueryR4.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteQueryR4.Name = "btnProXRLiteQueryR4"
        Me.btnProXRLiteQueryR4.Size = New System.Drawing.Size(164, 28)
        Me.btnProXRLiteQueryR4.TabIndex = 18
        Me.btnProXRLiteQueryR4.Tag = "3"
        Me.btnProXRLiteQueryR4.Text = "Who Controls Relay 4"
        Me.btnProXRLiteQueryR4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR3
        '
        Me.btnProXRLiteQueryR3.Location = New System.Drawing.Point(12, 89)
        Me.btnProXRLiteQueryR3.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteQueryR3.Name = "btnProXRLiteQueryR3"
        Me.btnProXRLiteQueryR3.Size = New System.Drawing.Size(164, 28)
        Me.btnProXRLiteQueryR3.TabIndex = 17
        Me.btnProXRLiteQueryR3.Tag = "2"
        Me.btnProXRLiteQueryR3.Text = "Who Controls Relay 3"
        Me.btnProXRLiteQueryR3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR2
        '
        Me.btnProXRLiteQueryR2.Location = New System.Drawing.Point(12, 56)
        Me.btnProXRLiteQueryR2.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteQueryR2.Name = "btnProXRLiteQueryR2"
        Me.btnProXRLiteQueryR2.Size = New System.Drawing.Size(164, 28)
        Me.btnProXRLiteQueryR2.TabIndex = 16
        Me.btnProXRLiteQueryR2.Tag = "1"
        Me.btnProXRLiteQueryR2.Text = "Who Controls Relay 2"
        Me.btnProXRLiteQueryR2.UseVisualStyleBackColor = True
        '
        'lbProXRLiteControlR8
        '
        Me.lbProXRLiteControlR8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteControlR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProXRLiteControlR8.Location = New System.Drawing.Point(180, 250)
        Me.lbProXRLiteControlR8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteControlR8.Name = "lbProXRLiteControlR8"
        Me.lbProXRLiteControlR8.Size = New System.Drawing.Size(259, 28)
        Me.lbProXRLiteControlR8.TabIndex = 15
        Me.lbProXRLiteControlR8.Tag = "7"
        Me.lbProXRLiteControlR8.Text = "???"
        Me.lbProXRLiteControlR8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbProXRLiteControlR7
        '
        Me.lbProXRLiteControlR7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteControlR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProXRLiteControlR7.Location = New System.Drawing.Point(180, 217)
        Me.lbProXRLiteControlR7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteControlR7.Name = "lbProXRLiteControlR7"
        Me.lbProXRLiteControlR7.Size = New System.Drawing.Size(259, 28)
        Me.lbProXRLiteControlR7.TabIndex = 14
        Me.lbProXRLiteControlR7.Tag = "6"
        Me.lbProXRLiteControlR7.Text = "???"
        Me.lbProXRLiteControlR7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbProXRLiteControlR6
        '
        Me.lbProXRLiteControlR6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteControlR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProXRLiteControlR6.Location = New System.Drawing.Point(180, 186)
        Me.lbProXRLiteControlR6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteControlR6.Name = "lbProXRLiteControlR6"
        Me.lbProXRLiteControlR6.Size = New System.Drawing.Size(259, 27)
        Me.lbProXRLiteControlR6.TabIndex = 13
        Me.lbProXRLiteControlR6.Tag = "5"
        Me.lbProXRLiteControlR6.Text = "???"
        Me.lbProXRLiteControlR6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbProXRLiteControlR5
        '
        Me.lbProXRLiteControlR5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteControlR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProXRLiteControlR5.Location = New System.Drawing.Point(180, 153)
        Me.lbProXRLiteControlR5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteControlR5.Name = "lbProXRLiteControlR5"
        Me.lbProXRLiteControlR5.Size = New System.Drawing.Size(259, 28)
        Me.lbProXRLiteControlR5.TabIndex = 12
        Me.lbProXRLiteControlR5.Tag = "4"
        Me.lbProXRLiteControlR5.Text = "???"
        Me.lbProXRLiteControlR5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbProXRLiteControlR4
        '
        Me.lbProXRLiteControlR4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteControlR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProXRLiteControlR4.Location = New System.Drawing.Point(180, 120)
        Me.lbProXRLiteControlR4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteControlR4.Name = "lbProXRLiteControlR4"
        Me.lbProXRLiteControlR4.Size = New System.Drawing.Size(259, 28)
        Me.lbProXRLiteControlR4.TabIndex = 11
        Me.lbProXRLiteControlR4.Tag = "3"
        Me.lbProXRLiteControlR4.Text = "???"
        Me.lbProXRLiteControlR4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbProXRLiteControlR3
        '
        Me.lbProXRLiteControlR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteControlR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProXRLiteControlR3.Location = New System.Drawing.Point(180, 88)
        Me.lbProXRLiteControlR3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteControlR3.Name = "lbProXRLiteControlR3"
        Me.lbProXRLiteControlR3.Size = New System.Drawing.Size(259, 28)
        Me.lbProXRLiteControlR3.TabIndex = 10
        Me.lbProXRLiteControlR3.Tag = "2"
        Me.lbProXRLiteControlR3.Text = "???"
        Me.lbProXRLiteControlR3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbProXRLiteControlR2
        '
        Me.lbProXRLiteControlR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteControlR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProXRLiteControlR2.Location = New System.Drawing.Point(183, 55)
        Me.lbProXRLiteControlR2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteControlR2.Name = "lbProXRLiteControlR2"
        Me.lbProXRLiteControlR2.Size = New System.Drawing.Size(256, 28)
        Me.lbProXRLiteControlR2.TabIndex = 9
        Me.lbProXRLiteControlR2.Tag = "1"
        Me.lbProXRLiteControlR2.Text = "???"
        Me.lbProXRLiteControlR2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbProXRLiteControlR1
        '
        Me.lbProXRLiteControlR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteControlR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbProXRLiteControlR1.Location = New System.Drawing.Point(183, 22)
        Me.lbProXRLiteControlR1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteControlR1.Name = "lbProXRLiteControlR1"
        Me.lbProXRLiteControlR1.Size = New System.Drawing.Size(256, 28)
        Me.lbProXRLiteControlR1.TabIndex = 3
        Me.lbProXRLiteControlR1.Tag = "0"
        Me.lbProXRLiteControlR1.Text = "???"
        Me.lbProXRLiteControlR1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnProXRLiteQueryR1
        '
        Me.btnProXRLiteQueryR1.Location = New System.Drawing.Point(12, 23)
        Me.btnProXRLiteQueryR1.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteQueryR1.Name = "btnProXRLiteQueryR1"
        Me.btnProXRLiteQueryR1.Size = New System.Drawing.Size(164, 28)
        Me.btnProXRLiteQueryR1.TabIndex = 0
        Me.btnProXRLiteQueryR1.Tag = "0"
        Me.btnProXRLiteQueryR1.Text = "Who Controls Relay 1"
        Me.btnProXRLiteQueryR1.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label3)
        Me.GroupBox14.Controls.Add(Me.Label8)
        Me.GroupBox14.Controls.Add(Me.Label9)
        Me.GroupBox14.Controls.Add(Me.Label10)
        Me.GroupBox14.Controls.Add(Me.Label11)
        Me.GroupBox14.Controls.Add(Me.Label12)
        Me.GroupBox14.Controls.Add(Me.Label13)
        Me.GroupBox14.Controls.Add(Me.Label14)
        Me.GroupBox14.Controls.Add(Me.Label1)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR8)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR7)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR6)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR5)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR4)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR3)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR2)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadAllRelays)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR1)
        Me.GroupBox14.Location = New System.Drawing.Point(795, 288)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox14.Size = New System.Drawing.Size(266, 325)
        Me.GroupBox14.TabIndex = 7
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Read ACTUAL Status of Relays 1-8"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(192, 224)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 25)
        Me.Label3.TabIndex = 31
        Me.Label3.Tag = "7"
        Me.Label3.Text = "Relay 8"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(192, 196)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 25)
        Me.Label8.TabIndex = 30
        Me.Label8.Tag = "6"
        Me.Label8.Text = "Relay 7"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(192, 168)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 25)
        Me.Label9.TabIndex = 29
        Me.Label9.Tag = "5"
        Me.Label9.Text = "Relay 6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(191, 139)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 25)
        Me.Label10.TabIndex = 28
        Me.Label10.Tag = "4"
        Me.Label10.Text = "Relay 5"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(192, 111)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 25)
        Me.Label11.TabIndex = 27
        Me.Label11.Tag = "3"
        Me.Label11.Text = "Relay 4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(192, 82)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 25)
        Me.Label12.TabIndex = 26
        Me.Label12.Tag = "2"
        Me.Label12.Text = "Relay 3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(191, 53)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 25)
        Me.Label13.TabIndex = 25
        Me.Label13.Tag = "1"
        Me.Label13.Text = "Relay 2"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(192, 25)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 25)
        Me.Label14.TabIndex = 24
        Me.Label14.Tag = "0"
        Me.Label14.Text = "Relay 1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 252)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(244, 65)
        Me.Label1.TabIndex = 23
        Me.Label1.Tag = "7"
        Me.Label1.Text = "These Controls Report ACTUAL Relay Status, Not Specific to ProXR, Ixbelio, or Re" & _
            "actor!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbProXRLiteStatusR8
        '
        Me.lbProXRLiteStatusR8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteStatusR8.Location = New System.Drawing.Point(139, 224)
        Me.lbProXRLiteStatusR8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteStatusR8.Name = "lbProXRLiteStatusR8"
        Me.lbProXRLiteStatusR8.Size = New System.Drawing.Size(45, 25)
        Me.lbProXRLiteStatusR8.TabIndex = 15
        Me.lbProXRLiteStatusR8.Tag = "7"
        Me.lbProXRLiteStatusR8.Text = "OFF"
        Me.lbProXRLiteStatusR8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbProXRLiteStatusR7
        '
        Me.lbProXRLiteStatusR7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteStatusR7.Location = New System.Drawing.Point(139, 196)
        Me.lbProXRLiteStatusR7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteStatusR7.Name = "lbProXRLiteStatusR7"
        Me.lbProXRLiteStatusR7.Size = New System.Drawing.Size(45, 25)
        Me.lbProXRLiteStatusR7.TabIndex = 14
        Me.lbProXRLiteStatusR7.Tag = "6"
        Me.lbProXRLiteStatusR7.Text = "OFF"
        Me.lbProXRLiteStatusR7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbProXRLiteStatusR6
        '
        Me.lbProXRLiteStatusR6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteStatusR6.Location = New System.Drawing.Point(139, 168)
        Me.lbProXRLiteStatusR6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteStatusR6.Name = "lbProXRLiteStatusR6"
        Me.lbProXRLiteStatusR6.Size = New System.Drawing.Size(45, 25)
        Me.lbProXRLiteStatusR6.TabIndex = 13
        Me.lbProXRLiteStatusR6.Tag = "5"
        Me.lbProXRLiteStatusR6.Text = "OFF"
        Me.lbProXRLiteStatusR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbProXRLiteStatusR5
        '
        Me.lbProXRLiteStatusR5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteStatusR5.Location = New System.Drawing.Point(138, 139)
        Me.lbProXRLiteStatusR5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteStatusR5.Name = "lbProXRLiteStatusR5"
        Me.lbProXRLiteStatusR5.Size = New System.Drawing.Size(45, 25)
        Me.lbProXRLiteStatusR5.TabIndex = 12
        Me.lbProXRLiteStatusR5.Tag = "4"
        Me.lbProXRLiteStatusR5.Text = "OFF"
        Me.lbProXRLiteStatusR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbProXRLiteStatusR4
        '
        Me.lbProXRLiteStatusR4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteStatusR4.Location = New System.Drawing.Point(139, 111)
        Me.lbProXRLiteStatusR4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteStatusR4.Name = "lbProXRLiteStatusR4"
        Me.lbProXRLiteStatusR4.Size = New System.Drawing.Size(45, 25)
        Me.lbProXRLiteStatusR4.TabIndex = 11
        Me.lbProXRLiteStatusR4.Tag = "3"
        Me.lbProXRLiteStatusR4.Text = "OFF"
        Me.lbProXRLiteStatusR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbProXRLiteStatusR3
        '
        Me.lbProXRLiteStatusR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteStatusR3.Location = New System.Drawing.Point(139, 82)
        Me.lbProXRLiteStatusR3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteStatusR3.Name = "lbProXRLiteStatusR3"
        Me.lbProXRLiteStatusR3.Size = New System.Drawing.Size(45, 25)
        Me.lbProXRLiteStatusR3.TabIndex = 10
        Me.lbProXRLiteStatusR3.Tag = "2"
        Me.lbProXRLiteStatusR3.Text = "OFF"
        Me.lbProXRLiteStatusR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbProXRLiteStatusR2
        '
        Me.lbProXRLiteStatusR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteStatusR2.Location = New System.Drawing.Point(138, 53)
        Me.lbProXRLiteStatusR2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteStatusR2.Name = "lbProXRLiteStatusR2"
        Me.lbProXRLiteStatusR2.Size = New System.Drawing.Size(45, 25)
        Me.lbProXRLiteStatusR2.TabIndex = 9
        Me.lbProXRLiteStatusR2.Tag = "1"
        Me.lbProXRLiteStatusR2.Text = "OFF"
        Me.lbProXRLiteStatusR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnProXRLiteReadAllRelays
        '
        Me.btnProXRLiteReadAllRelays.Location = New System.Drawing.Point(8, 25)
        Me.btnProXRLiteReadAllRelays.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadAllRelays.Name = "btnProXRLiteReadAllRelays"
        Me.btnProXRLiteReadAllRelays.Size = New System.Drawing.Size(123, 59)
        Me.btnProXRLiteReadAllRelays.TabIndex = 8
        Me.btnProXRLiteReadAllRelays.Text = "Read Status of All Relays"
        Me.btnProXRLiteReadAllRelays.UseVisualStyleBackColor = True
        '
        'lbProXRLiteStatusR1
        '
        Me.lbProXRLiteStatusR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbProXRLiteStatusR1.Location = New System.Drawing.Point(139, 25)
        Me.lbProXRLiteStatusR1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbProXRLiteStatusR1.Name = "lbProXRLiteStatusR1"
        Me.lbProXRLiteStatusR1.Size = New System.Drawing.Size(45, 25)
        Me.lbProXRLiteStatusR1.TabIndex = 3
        Me.lbProXRLiteStatusR1.Tag = "0"
        Me.lbProXRLiteStatusR1.Text = "OFF"
        Me.lbProXRLiteStatusR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnProXRLiteReadRelay8
        '
        Me.btnProXRLiteReadRelay8.Location = New System.Drawing.Point(1303, 603)
        Me.btnProXRLiteReadRelay8.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadRelay8.Name = "btnProXRLiteReadRelay8"
        Me.btnProXRLiteReadRelay8.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteReadRelay8.TabIndex = 7
        Me.btnProXRLiteReadRelay8.Tag = "7"
        Me.btnProXRLiteReadRelay8.Text = "Read Relay 8 Status"
        Me.btnProXRLiteReadRelay8.UseVisualStyleBackColor = True
        Me.btnProXRLiteReadRelay8.Visible = False
        '
        'btnProXRLiteReadRelay7
        '
        Me.btnProXRLiteReadRelay7.Location = New System.Drawing.Point(1303, 567)
        Me.btnProXRLiteReadRelay7.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadRelay7.Name = "btnProXRLiteReadRelay7"
        Me.btnProXRLiteReadRelay7.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteReadRelay7.TabIndex = 6
        Me.btnProXRLiteReadRelay7.Tag = "6"
        Me.btnProXRLiteReadRelay7.Text = "Read Relay 7 Status"
        Me.btnProXRLiteReadRelay7.UseVisualStyleBackColor = True
        Me.btnProXRLiteReadRelay7.Visible = False
        '
        'btnProXRLiteReadRelay6
        '
        Me.btnProXRLiteReadRelay6.Location = New System.Drawing.Point(1303, 533)
        Me.btnProXRLiteReadRelay6.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadRelay6.Name = "btnProXRLiteReadRelay6"
        Me.btnProXRLiteReadRelay6.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteReadRelay6.TabIndex = 5
        Me.btnProXRLiteReadRelay6.Tag = "5"
        Me.btnProXRLiteReadRelay6.Text = "Read Relay 6 Status"
        Me.btnProXRLiteReadRelay6.UseVisualStyleBackColor = True
        Me.btnProXRLiteReadRelay6.Visible = False
        '
        'btnProXRLiteReadRelay5
        '
        Me.btnProXRLiteReadRelay5.Location = New System.Drawing.Point(1303, 497)
        Me.btnProXRLiteReadRelay5.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadRelay5.Name = "btnProXRLiteReadRelay5"
        Me.btnProXRLiteReadRelay5.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteReadRelay5.TabIndex = 4
        Me.btnProXRLiteReadRelay5.Tag = "4"
        Me.btnProXRLiteReadRelay5.Text = "Read Relay 5 Status"
        Me.btnProXRLiteReadRelay5.UseVisualStyleBackColor = True
        Me.btnProXRLiteReadRelay5.Visible = False
        '
        'btnProXRLiteReadRelay4
        '
        Me.btnProXRLiteReadRelay4.Location = New System.Drawing.Point(1303, 461)
        Me.btnProXRLiteReadRelay4.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadRelay4.Name = "btnProXRLiteReadRelay4"
        Me.btnProXRLiteReadRelay4.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteReadRelay4.TabIndex = 3
        Me.btnProXRLiteReadRelay4.Tag = "3"
        Me.btnProXRLiteReadRelay4.Text = "Read Relay 4 Status"
        Me.btnProXRLiteReadRelay4.UseVisualStyleBackColor = True
        Me.btnProXRLiteReadRelay4.Visible = False
        '
        'btnProXRLiteReadRelay3
        '
        Me.btnProXRLiteReadRelay3.Location = New System.Drawing.Point(1303, 426)
        Me.btnProXRLiteReadRelay3.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadRelay3.Name = "btnProXRLiteReadRelay3"
        Me.btnProXRLiteReadRelay3.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteReadRelay3.TabIndex = 2
        Me.btnProXRLiteReadRelay3.Tag = "2"
        Me.btnProXRLiteReadRelay3.Text = "Read Relay 3 Status"
        Me.btnProXRLiteReadRelay3.UseVisualStyleBackColor = True
        Me.btnProXRLiteReadRelay3.Visible = False
        '
        'btnProXRLiteReadRelay2
        '
        Me.btnProXRLiteReadRelay2.Location = New System.Drawing.Point(1303, 390)
        Me.btnProXRLiteReadRelay2.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadRelay2.Name = "btnProXRLiteReadRelay2"
        Me.btnProXRLiteReadRelay2.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteReadRelay2.TabIndex = 1
        Me.btnProXRLiteReadRelay2.Tag = "1"
        Me.btnProXRLiteReadRelay2.Text = "Read Relay 2 Status"
        Me.btnProXRLiteReadRelay2.UseVisualStyleBackColor = True
        Me.btnProXRLiteReadRelay2.Visible = False
        '
        'btnProXRLiteReadRelay1
        '
        Me.btnProXRLiteReadRelay1.Location = New System.Drawing.Point(1303, 354)
        Me.btnProXRLiteReadRelay1.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteReadRelay1.Name = "btnProXRLiteReadRelay1"
        Me.btnProXRLiteReadRelay1.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteReadRelay1.TabIndex = 0
        Me.btnProXRLiteReadRelay1.Tag = "0"
        Me.btnProXRLiteReadRelay1.Text = "Read Relay 1 Status"
        Me.btnProXRLiteReadRelay1.UseVisualStyleBackColor = True
        Me.btnProXRLiteReadRelay1.Visible = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnOffAllRelays)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay8)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay7)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnOnAllRelays)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay6)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay5)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay4)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay3)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay2)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay1)
        Me.GroupBox13.Location = New System.Drawing.Point(610, 288)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox13.Size = New System.Drawing.Size(177, 325)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Control Relays 1-8"
        '
        'btnProXRLiteTurnOffAllRelays
        '
        Me.btnProXRLiteTurnOffAllRelays.Location = New System.Drawing.Point(12, 252)
        Me.btnProXRLiteTurnOffAllRelays.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnOffAllRelays.Name = "btnProXRLiteTurnOffAllRelays"
        Me.btnProXRLiteTurnOffAllRelays.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnOffAllRelays.TabIndex = 9
        Me.btnProXRLiteTurnOffAllRelays.Text = "Turn Off All Relays"
        Me.btnProXRLiteTurnOffAllRelays.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay8
        '
        Me.btnProXRLiteTurnRelay8.Location = New System.Drawing.Point(12, 223)
        Me.btnProXRLiteTurnRelay8.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnRelay8.Name = "btnProXRLiteTurnRelay8"
        Me.btnProXRLiteTurnRelay8.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnRelay8.TabIndex = 7
        Me.btnProXRLiteTurnRelay8.Tag = "7"
        Me.btnProXRLiteTurnRelay8.Text = "Turn Relay 8 On"
        Me.btnProXRLiteTurnRelay8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay7
        '
        Me.btnProXRLiteTurnRelay7.Location = New System.Drawing.Point(12, 194)
        Me.btnProXRLiteTurnRelay7.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnRelay7.Name = "btnProXRLiteTurnRelay7"
        Me.btnProXRLiteTurnRelay7.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnRelay7.TabIndex = 6
        Me.btnProXRLiteTurnRelay7.Tag = "6"
        Me.btnProXRLiteTurnRelay7.Text = "Turn Relay 7 On"
        Me.btnProXRLiteTurnRelay7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnOnAllRelays
        '
        Me.btnProXRLiteTurnOnAllRelays.Location = New System.Drawing.Point(12, 281)
        Me.btnProXRLiteTurnOnAllRelays.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnOnAllRelays.Name = "btnProXRLiteTurnOnAllRelays"
        Me.btnProXRLiteTurnOnAllRelays.Size = New System.Drawing.Size(151, 28)
        Me.btnProXRLiteTurnOnAllRelays.TabIndex = 8
        Me.btnProXRLiteTurnOnAllRelays.Text = "Turn On All Relays"
        Me.btnProXRLiteTurnOnAllRelays.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay6
        '
        Me.btnProXRLiteTurnRelay6.Location = New System.Drawing.Point(12, 165)
        Me.btnProXRLiteTurnRelay6.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnRelay6.Name = "btnProXRLiteTurnRelay6"
        Me.btnProXRLiteTurnRelay6.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnRelay6.TabIndex = 5
        Me.btnProXRLiteTurnRelay6.Tag = "5"
        Me.btnProXRLiteTurnRelay6.Text = "Turn Relay 6 On"
        Me.btnProXRLiteTurnRelay6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay5
        '
        Me.btnProXRLiteTurnRelay5.Location = New System.Drawing.Point(12, 136)
        Me.btnProXRLiteTurnRelay5.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnRelay5.Name = "btnProXRLiteTurnRelay5"
        Me.btnProXRLiteTurnRelay5.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnRelay5.TabIndex = 4
        Me.btnProXRLiteTurnRelay5.Tag = "4"
        Me.btnProXRLiteTurnRelay5.Text = "Turn Relay 5 On"
        Me.btnProXRLiteTurnRelay5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay4
        '
        Me.btnProXRLiteTurnRelay4.Location = New System.Drawing.Point(12, 107)
        Me.btnProXRLiteTurnRelay4.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnRelay4.Name = "btnProXRLiteTurnRelay4"
        Me.btnProXRLiteTurnRelay4.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnRelay4.TabIndex = 3
        Me.btnProXRLiteTurnRelay4.Tag = "3"
        Me.btnProXRLiteTurnRelay4.Text = "Turn Relay 4 On"
        Me.btnProXRLiteTurnRelay4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay3
        '
        Me.btnProXRLiteTurnRelay3.Location = New System.Drawing.Point(11, 78)
        Me.btnProXRLiteTurnRelay3.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnRelay3.Name = "btnProXRLiteTurnRelay3"
        Me.btnProXRLiteTurnRelay3.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnRelay3.TabIndex = 2
        Me.btnProXRLiteTurnRelay3.Tag = "2"
        Me.btnProXRLiteTurnRelay3.Text = "Turn Relay 3 On"
        Me.btnProXRLiteTurnRelay3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay2
        '
        Me.btnProXRLiteTurnRelay2.Location = New System.Drawing.Point(11, 49)
        Me.btnProXRLiteTurnRelay2.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnRelay2.Name = "btnProXRLiteTurnRelay2"
        Me.btnProXRLiteTurnRelay2.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnRelay2.TabIndex = 1
        Me.btnProXRLiteTurnRelay2.Tag = "1"
        Me.btnProXRLiteTurnRelay2.Text = "Turn Relay 2 On"
        Me.btnProXRLiteTurnRelay2.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay1
        '
        Me.btnProXRLiteTurnRelay1.Location = New System.Drawing.Point(12, 20)
        Me.btnProXRLiteTurnRelay1.Margin = New System.Windows.Forms.Padding(4)
        Me.btnProXRLiteTurnRelay1.Name = "btnProXRLiteTurnRelay1"
        Me.btnProXRLiteTurnRelay1.Size = New System.Drawing.Size(152, 28)
        Me.btnProXRLiteTurnRelay1.TabIndex = 0
        Me.btnProXRLiteTurnRelay1.Tag = "0"
        Me.btnProXRLiteTurnRelay1.Text = "Turn Relay 1 On"
        Me.btnProXRLiteTurnRelay1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.scrollSetBank)
        Me.GroupBox12.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox12.Size = New System.Drawing.Size(597, 58)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Send Commands to Relay Bank: 1"
        '
        'scrollSetBank
        '
        Me.scrollSetBank.LargeChange = 1
        Me.scrollSetBank.Location = New System.Drawing.Point(12, 22)
        Me.scrollSetBank.Maximum = 32
        Me.scrollSetBank.Name = "scrollSetBank"
        Me.scrollSetBank.Size = New System.Drawing.Size(574, 19)
        Me.scrollSetBank.TabIndex = 1
        Me.scrollSetBank.Value = 1
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label7)
        Me.GroupBox23.Controls.Add(Me.Label4)
        Me.GroupBox23.Controls.Add(Me.Label6)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(5, 637)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox23.Size = New System.Drawing.Size(1056, 128)
        Me.GroupBox23.TabIndex = 102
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
        Me.CMD_Description.Size = New System.Drawing.Size(937, 25)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(35, 100)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 18)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Method"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 22)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 18)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 74)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 18)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Receive"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(27, 48)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 18)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(108, 96)
        Me.CMD_Method.Margin = New System.Windows.Forms.Padding(4)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(937, 25)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(937, 25)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(937, 25)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 769)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(290, 17)
        Me.LinkLabel1.TabIndex = 458
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Override Controller Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(967, -2)
        Me.MORE.Margin = New System.Windows.Forms.Padding(4)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(84, 28)
        Me.MORE.TabIndex = 480
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmOverrideController_fusion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1068, 636)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.btnProXRLiteReadRelay8)
        Me.Controls.Add(Me.btnProXRLiteReadRelay1)
        Me.Controls.Add(Me.btnProXRLiteReadRelay2)
        Me.Controls.Add(Me.btnProXRLiteReadRelay7)
        Me.Controls.Add(Me.btnProXRLiteReadRelay3)
        Me.Controls.Add(Me.btnProXRLiteReadRelay6)
        Me.Controls.Add(Me.btnProXRLiteReadRelay4)
        Me.Controls.Add(Me.btnProXRLiteReadRelay5)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmOverrideController_fusion"
        Me.Text = "Fusion Series Override Controller"
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
