Partial Class frmoverview
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'TriggerTimer6
        '
        Me.TriggerTimer6.Tag = "6"
        Me.TriggerTimer6.Text = "Trigger Timer 6"
        Me.TriggerTimer6.UseVisualStyleBackColor = True
        '
        'TriggerTimer5
        '
        Me.TriggerTimer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer5.Location = New System.Drawing.Point(585, 174)
        Me.TriggerTimer5.Name = "TriggerTimer5"
        Me.TriggerTimer5.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer5.TabIndex = 959
        Me.TriggerTimer5.Tag = "5"
        Me.TriggerTimer5.Text = "Trigger Timer 5"
        Me.TriggerTimer5.UseVisualStyleBackColor = True
        '
        'TriggerTimer4
        '
        Me.TriggerTimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer4.Location = New System.Drawing.Point(585, 139)
        Me.TriggerTimer4.Name = "TriggerTimer4"
        Me.TriggerTimer4.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer4.TabIndex = 958
        Me.TriggerTimer4.Tag = "4"
        Me.TriggerTimer4.Text = "Trigger Timer 4"
        Me.TriggerTimer4.UseVisualStyleBackColor = True
        '
        'TriggerTimer3
        '
        Me.TriggerTimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer3.Location = New System.Drawing.Point(585, 104)
        Me.TriggerTimer3.Name = "TriggerTimer3"
        Me.TriggerTimer3.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer3.TabIndex = 957
        Me.TriggerTimer3.Tag = "3"
        Me.TriggerTimer3.Text = "Trigger Timer 3"
        Me.TriggerTimer3.UseVisualStyleBackColor = True
        '
        'TriggerTimer2
        '
        Me.TriggerTimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer2.Location = New System.Drawing.Point(585, 69)
        Me.TriggerTimer2.Name = "TriggerTimer2"
        Me.TriggerTimer2.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer2.TabIndex = 956
        Me.TriggerTimer2.Tag = "2"
        Me.TriggerTimer2.Text = "Trigger Timer 2"
        Me.TriggerTimer2.UseVisualStyleBackColor = True
        '
        'TriggerTimer1
        '
        Me.TriggerTimer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer1.Location = New System.Drawing.Point(585, 34)
        Me.TriggerTimer1.Name = "TriggerTimer1"
        Me.TriggerTimer1.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer1.TabIndex = 955
        Me.TriggerTimer1.Tag = "1"
        Me.TriggerTimer1.Text = "Trigger Timer 1"
        Me.TriggerTimer1.UseVisualStyleBackColor = True
        '
        'CurrentTime16
        '
        Me.CurrentTime16.BackColor = System.Drawing.Color.White
        Me.CurrentTime16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime16.Location = New System.Drawing.Point(493, 559)
        Me.CurrentTime16.Name = "CurrentTime16"
        Me.CurrentTime16.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime16.TabIndex = 954
        Me.CurrentTime16.Text = "00:00:00"
        Me.CurrentTime16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime15
        '
        Me.CurrentTime15.BackColor = System.Drawing.Color.White
        Me.CurrentTime15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime15.Location = New System.Drawing.Point(493, 524)
        Me.CurrentTime15.Name = "CurrentTime15"
        Me.CurrentTime15.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime15.TabIndex = 953
        Me.CurrentTime15.Text = "00:00:00"
        Me.CurrentTime15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime14
        '
        Me.CurrentTime14.BackColor = System.Drawing.Color.White
        Me.CurrentTime14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime14.Location = New System.Drawing.Point(493, 489)
        Me.CurrentTime14.Name = "CurrentTime14"
        Me.CurrentTime14.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime14.TabIndex = 952
        Me.CurrentTime14.Text = "00:00:00"
        Me.CurrentTime14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime13
        '
        Me.CurrentTime13.BackColor = System.Drawing.Color.White
        Me.CurrentTime13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime13.Location = New System.Drawing.Point(493, 454)
        Me.CurrentTime13.Name = "CurrentTime13"
        Me.CurrentTime13.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime13.TabIndex = 951
        Me.CurrentTime13.Text = "00:00:00"
        Me.CurrentTime13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime12
        '
        Me.CurrentTime12.BackColor = System.Drawing.Color.White
        Me.CurrentTime12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime12.Location = New System.Drawing.Point(493, 419)
        Me.CurrentTime12.Name = "CurrentTime12"
        Me.CurrentTime12.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime12.TabIndex = 950
        Me.CurrentTime12.Text = "00:00:00"
        Me.CurrentTime12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime11
        '
        Me.CurrentTime11.BackColor = System.Drawing.Color.White
        Me.CurrentTime11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime11.Location = New System.Drawing.Point(493, 384)
        Me.CurrentTime11.Name = "CurrentTime11"
        Me.CurrentTime11.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime11.TabIndex = 949
        Me.CurrentTime11.Text = "00:00:00"
        Me.CurrentTime11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime10
        '
        Me.CurrentTime10.BackColor = System.Drawing.Color.White
        Me.CurrentTime10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime10.Location = New System.Drawing.Point(493, 349)
        Me.CurrentTime10.Name = "CurrentTime10"
        Me.CurrentTime10.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime10.TabIndex = 948
        Me.CurrentTime10.Text = "00:00:00"
        Me.CurrentTime10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime9
        '
        Me.CurrentTime9.BackColor = System.Drawing.Color.White
        Me.CurrentTime9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime9.Location = New System.Drawing.Point(493, 314)
        Me.CurrentTime9.Name = "CurrentTime9"
        Me.CurrentTime9.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime9.TabIndex = 947
        Me.CurrentTime9.Text = "00:00:00"
        Me.CurrentTime9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime8
        '
        Me.CurrentTime8.BackColor = System.Drawing.Color.White
        Me.CurrentTime8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime8.Location = New System.Drawing.Point(493, 279)
        Me.CurrentTime8.Name = "CurrentTime8"
        Me.CurrentTime8.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime8.TabIndex = 946
        Me.CurrentTime8.Text = "00:00:00"
        Me.CurrentTime8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime7
        '
        Me.CurrentTime7.BackColor = System.Drawing.Color.White
        Me.CurrentTime7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime7.Location = New System.Drawing.Point(493, 244)
        Me.CurrentTime7.Name = "CurrentTime7"
        Me.CurrentTime7.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime7.TabIndex = 945
        Me.CurrentTime7.Text = "00:00:00"
        Me.CurrentTime7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime6
        '
        Me.CurrentTime6.BackColor = System.Drawing.Color.White
        Me.CurrentTime6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime6.Location = New System.Drawing.Point(493, 209)
        Me.CurrentTime6.Name = "CurrentTime6"
        Me.CurrentTime6.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime6.TabIndex = 944
        Me.CurrentTime6.Text = "00:00:00"
        Me.CurrentTime6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime5
        '
        Me.CurrentTime5.BackColor = System.Drawing.Color.White
        Me.CurrentTime5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime5.Location = New System.Drawing.Point(493, 174)
        Me.CurrentTime5.Name = "CurrentTime5"
        Me.CurrentTime5.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime5.TabIndex = 943
        Me.CurrentTime5.Text = "00:00:00"
        Me.CurrentTime5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime4
        '
        Me.CurrentTime4.BackColor = System.Drawing.Color.White
        Me.CurrentTime4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime4.Location = New System.Drawing.Point(493, 139)
        Me.CurrentTime4.Name = "CurrentTime4"
        Me.CurrentTime4.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime4.TabIndex = 942
        Me.CurrentTime4.Text = "00:00:00"
        Me.CurrentTime4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime3
        '
        Me.CurrentTime3.BackColor = System.Drawing.Color.White
        Me.CurrentTime3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime3.Location = New System.Drawing.Point(493, 104)
        Me.CurrentTime3.Name = "CurrentTime3"
        Me.CurrentTime3.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime3.TabIndex = 941
        Me.CurrentTime3.Text = "00:00:00"
        Me.CurrentTime3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime2
        '
        Me.CurrentTime2.BackColor = System.Drawing.Color.White
        Me.CurrentTime2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime2.Location = New System.Drawing.Point(493, 69)
        Me.CurrentTime2.Name = "CurrentTime2"
        Me.CurrentTime2.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime2.TabIndex = 940
        Me.CurrentTime2.Text = "00:00:00"
        Me.CurrentTime2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CurrentTime1
        '
        Me.CurrentTime1.BackColor = System.Drawing.Color.White
        Me.CurrentTime1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CurrentTime1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentTime1.Location = New System.Drawing.Point(493, 35)
        Me.CurrentTime1.Name = "CurrentTime1"
        Me.CurrentTime1.Size = New System.Drawing.Size(86, 29)
        Me.CurrentTime1.TabIndex = 939
        Me.CurrentTime1.Text = "00:00:00"
        Me.CurrentTime1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay32
        '
        Me.Relay32.BackColor = System.Drawing.Color.White
        Me.Relay32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay32.ContextMenuStrip = Me.GiveControl
        Me.Relay32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay32.Location = New System.Drawing.Point(872, 558)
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
        Me.Relay16.Location = New System.Drawing.Point(843, 558)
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
        Me.Relay31.Location = New System.Drawing.Point(872, 523)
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
        Me.Relay15.Location = New System.Drawing.Point(843, 523)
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
        Me.Relay30.Location = New System.Drawing.Point(872, 488)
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
        Me.Relay14.Location = New System.Drawing.Point(843, 488)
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
        Me.Relay29.Location = New System.Drawing.Point(872, 453)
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
        Me.Relay13.Location = New System.Drawing.Point(843, 453)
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
        Me.Relay28.Location = New System.Drawing.Point(872, 418)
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
        Me.Relay12.Location = New System.Drawing.Point(843, 418)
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
        Me.Relay27.Location = New System.Drawing.Point(872, 383)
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
        Me.Relay11.Location = New System.Drawing.Point(843, 383)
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
        Me.Relay26.Location = New System.Drawing.Point(872, 348)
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
        Me.Relay10.Location = New System.Drawing.Point(843, 348)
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
        Me.Relay25.Location = New System.Drawing.Point(872, 313)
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
        Me.Relay9.Location = New System.Drawing.Point(843, 313)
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
        Me.Relay24.Location = New System.Drawing.Point(872, 278)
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
        Me.Relay8.Location = New System.Drawing.Point(843, 278)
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
        Me.Relay23.Location = New System.Drawing.Point(872, 243)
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
        Me.Relay7.Location = New System.Drawing.Point(843, 243)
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
        Me.Relay22.Location = New System.Drawing.Point(872, 208)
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
        Me.Relay6.Location = New System.Drawing.Point(843, 208)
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
        Me.Relay21.Location = New System.Drawing.Point(872, 173)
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
        Me.Relay5.Location = New System.Drawing.Point(843, 173)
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
        Me.Relay20.Location = New System.Drawing.Point(872, 138)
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
        Me.Relay4.Location = New System.Drawing.Point(843, 138)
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
        Me.Relay19.Location = New System.Drawing.Point(872, 103)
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
        Me.Relay3.Location = New System.Drawing.Point(843, 103)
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
        Me.Relay18.Location = New System.Drawing.Point(872, 68)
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
        Me.Relay2.Location = New System.Drawing.Point(843, 68)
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
        Me.Relay17.Location = New System.Drawing.Point(872, 33)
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
        Me.Relay1.Location = New System.Drawing.Point(843, 33)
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
        Me.Label50.Location = New System.Drawing.Point(818, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(105, 29)
        Me.Label50.TabIndex = 1019
        Me.Label50.Text = "Relay Status"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(815, 563)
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
        Me.Label52.Location = New System.Drawing.Point(815, 528)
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
        Me.Label53.Location = New System.Drawing.Point(815, 493)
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
        Me.Label54.Location = New System.Drawing.Point(815, 458)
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
        Me.Label56.Location = New System.Drawing.Point(815, 423)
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
        Me.Label57.Location = New System.Drawing.Point(815, 388)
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
        Me.Label58.Location = New System.Drawing.Point(815, 353)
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
        Me.Label59.Location = New System.Drawing.Point(815, 318)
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
        Me.Label60.Location = New System.Drawing.Point(815, 283)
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
        Me.Label61.Location = New System.Drawing.Point(815, 248)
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
        Me.Label62.Location = New System.Drawing.Point(815, 213)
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
        Me.Label63.Location = New System.Drawing.Point(815, 178)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 21)
        Me.Label63.TabIndex = 1024
        Me.Label63.Text = "5"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(815, 143)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(22, 21)
        Me.Label64.TabIndex = 1023
        Me.Label64.Text = "4"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(815, 108)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 21)
        Me.Label66.TabIndex = 1022
        Me.Label66.Text = "3"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(815, 73)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 21)
        Me.Label67.TabIndex = 1021
        Me.Label67.Text = "2"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(815, 38)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 21)
        Me.Label68.TabIndex = 1020
        Me.Label68.Text = "1"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(901, 563)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(22, 21)
        Me.Label69.TabIndex = 1051
        Me.Label69.Text = "32"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(901, 528)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(22, 21)
        Me.Label70.TabIndex = 1050
        Me.Label70.Text = "31"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(901, 493)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 21)
        Me.Label71.TabIndex = 1049
        Me.Label71.Text = "30"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(901, 458)
        Me.Label72.Name = "Label72"
    End Sub

End Class
