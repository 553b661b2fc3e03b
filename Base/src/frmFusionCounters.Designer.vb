Partial Class frmFusionCounters
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Me.IxbelioOn.Location = New System.Drawing.Point(353, 621)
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
        Me.ReactorOn.Location = New System.Drawing.Point(514, 621)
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
        Me.ProXROn.Location = New System.Drawing.Point(675, 621)
        Me.ProXROn.Name = "ProXROn"
        Me.ProXROn.Size = New System.Drawing.Size(155, 19)
        Me.ProXROn.TabIndex = 1124
        Me.ProXROn.Text = "ProXR Relay On"
        Me.ProXROn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProXROn.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(267, 599)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 18)
        Me.Label16.TabIndex = 1123
        Me.Label16.Text = "Color Key:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Visible = False
        '
        'IxbelioControlled
        '
        Me.IxbelioControlled.BackColor = System.Drawing.Color.Navy
        Me.IxbelioControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioControlled.ForeColor = System.Drawing.Color.White
        Me.IxbelioControlled.Location = New System.Drawing.Point(353, 598)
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
        Me.ProXRControlled.Location = New System.Drawing.Point(675, 598)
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
        Me.ReactorControlled.Location = New System.Drawing.Point(514, 598)
        Me.ReactorControlled.Name = "ReactorControlled"
        Me.ReactorControlled.Size = New System.Drawing.Size(155, 19)
        Me.ReactorControlled.TabIndex = 1121
        Me.ReactorControlled.Text = "Reactor has Control of Relay"
        Me.ReactorControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReactorControlled.Visible = False
        '
        'MaskOR_Off
        '
        Me.MaskOR_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_Off.Location = New System.Drawing.Point(243, 645)
        Me.MaskOR_Off.Name = "MaskOR_Off"
        Me.MaskOR_Off.Size = New System.Drawing.Size(34, 19)
        Me.MaskOR_Off.TabIndex = 1130
        Me.MaskOR_Off.Text = "Off"
        Me.MaskOR_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskOR_Off.Visible = False
        '
        'MaskAND_On
        '
        Me.MaskAND_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_On.ForeColor = System.Drawing.Color.White
        Me.MaskAND_On.Location = New System.Drawing.Point(39, 621)
        Me.MaskAND_On.Name = "MaskAND_On"
        Me.MaskAND_On.Size = New System.Drawing.Size(200, 19)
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
        Me.MaskOR_On.Location = New System.Drawing.Point(39, 645)
        Me.MaskOR_On.Name = "MaskOR_On"
        Me.MaskOR_On.Size = New System.Drawing.Size(200, 19)
        Me.MaskOR_On.TabIndex = 1128
        Me.MaskOR_On.Text = "Ixbelio On OR Reactor On = Relay On"
        Me.MaskOR_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskOR_On.Visible = False
        '
        'MaskAND_Off
        '
        Me.MaskAND_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskAND_Off.Location = New System.Drawing.Point(245, 622)
        Me.MaskAND_Off.Name = "MaskAND_Off"
        Me.MaskAND_Off.Size = New System.Drawing.Size(32, 19)
        Me.MaskAND_Off.TabIndex = 1127
        Me.MaskAND_Off.Text = "Off"
        Me.MaskAND_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskAND_Off.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(179, 600)
        Me.ProgressBar1.Maximum = 31
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(656, 20)
        Me.ProgressBar1.TabIndex = 1136
        Me.ProgressBar1.Visible = False
        '
        'frmFusionCounters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 626)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.MaskOR_Off)
        Me.Controls.Add(Me.MaskAND_On)
        Me.Controls.Add(Me.MaskOR_On)
        Me.Controls.Add(Me.MaskAND_Off)
        Me.Controls.Add(Me.IxbelioOn)
        Me.Controls.Add(Me.ReactorOn)
        Me.Controls.Add(Me.ProXROn)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.IxbelioControlled)
        Me.Controls.Add(Me.ProXRControlled)
        Me.Controls.Add(Me.ReactorControlled)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.CounterType16)
        Me.Controls.Add(Me.PowerUp16)
        Me.Controls.Add(Me.Max16)
        Me.Controls.Add(Me.Min16)
        Me.Controls.Add(Me.TestUp16)
        Me.Controls.Add(Me.TestDown16)
        Me.Controls.Add(Me.CounterRaw16)
        Me.Controls.Add(Me.B0_16)
        Me.Controls.Add(Me.B1_16)
        Me.Controls.Add(Me.B2_16)
        Me.Controls.Add(Me.B3_16)
        Me.Controls.Add(Me.B4_16)
        Me.Controls.Add(Me.B5_16)
        Me.Controls.Add(Me.B6_16)
        Me.Controls.Add(Me.B7_16)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.CounterType15)
        Me.Controls.Add(Me.PowerUp15)
        Me.Controls.Add(Me.Max15)
        Me.Controls.Add(Me.Min15)
        Me.Controls.Add(Me.TestUp15)
        Me.Controls.Add(Me.TestDown15)
        Me.Controls.Add(Me.CounterRaw15)
        Me.Controls.Add(Me.B0_15)
        Me.Controls.Add(Me.B1_15)
        Me.Controls.Add(Me.B2_15)
        Me.Controls.Add(Me.B3_15)
        Me.Controls.Add(Me.B4_15)
        Me.Controls.Add(Me.B5_15)
        Me.Controls.Add(Me.B6_15)
        Me.Controls.Add(Me.B7_15)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.CounterType14)
        Me.Controls.Add(Me.PowerUp14)
        Me.Controls.Add(Me.Max14)
        Me.Controls.Add(Me.Min14)
        Me.Controls.Add(Me.TestUp14)
        Me.Controls.Add(Me.TestDown14)
        Me.Controls.Add(Me.CounterRaw14)
        Me.Controls.Add(Me.B0_14)
        Me.Controls.Add(Me.B1_14)
        Me.Controls.Add(Me.B2_14)
        Me.Controls.Add(Me.B3_14)
        Me.Controls.Add(Me.B4_14)
        Me.Controls.Add(Me.B5_14)
        Me.Controls.Add(Me.B6_14)
        Me.Controls.Add(Me.B7_14)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.CounterType13)
        Me.Controls.Add(Me.PowerUp13)
        Me.Controls.Add(Me.Max13)
        Me.Controls.Add(Me.Min13)
        Me.Controls.Add(Me.TestUp13)
        Me.Controls.Add(Me.TestDown13)
        Me.Controls.Add(Me.CounterRaw13)
        Me.Controls.Add(Me.B0_13)
        Me.Controls.Add(Me.B1_13)
        Me.Controls.Add(Me.B2_13)
        Me.Controls.Add(Me.B3_13)
        Me.Controls.Add(Me.B4_13)
        Me.Controls.Add(Me.B5_13)
        Me.Controls.Add(Me.B6_13)
        Me.Controls.Add(Me.B7_13)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.CounterType12)
        Me.Controls.Add(Me.PowerUp12)
        Me.Controls.Add(Me.Max12)
        Me.Controls.Add(Me.Min12)
        Me.Controls.Add(Me.TestUp12)
        Me.Controls.Add(Me.TestDown12)
        Me.Controls.Add(Me.CounterRaw12)

    End Sub

End Class
