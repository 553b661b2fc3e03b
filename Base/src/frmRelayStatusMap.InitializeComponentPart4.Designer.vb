Partial Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GroupBox4.Controls.Add(Me.Label171)
        Me.GroupBox4.Controls.Add(Me.Override19)
        Me.GroupBox4.Controls.Add(Me.Label173)
        Me.GroupBox4.Controls.Add(Me.Override4)
        Me.GroupBox4.Controls.Add(Me.Label175)
        Me.GroupBox4.Controls.Add(Me.Override20)
        Me.GroupBox4.Controls.Add(Me.Label177)
        Me.GroupBox4.Controls.Add(Me.Override5)
        Me.GroupBox4.Controls.Add(Me.Label179)
        Me.GroupBox4.Controls.Add(Me.Override21)
        Me.GroupBox4.Controls.Add(Me.Label181)
        Me.GroupBox4.Controls.Add(Me.Override6)
        Me.GroupBox4.Controls.Add(Me.Label183)
        Me.GroupBox4.Controls.Add(Me.Override22)
        Me.GroupBox4.Controls.Add(Me.Label185)
        Me.GroupBox4.Controls.Add(Me.Override7)
        Me.GroupBox4.Controls.Add(Me.Label187)
        Me.GroupBox4.Controls.Add(Me.Override23)
        Me.GroupBox4.Controls.Add(Me.Label189)
        Me.GroupBox4.Controls.Add(Me.Override8)
        Me.GroupBox4.Controls.Add(Me.Label191)
        Me.GroupBox4.Controls.Add(Me.Override24)
        Me.GroupBox4.Controls.Add(Me.Label193)
        Me.GroupBox4.Controls.Add(Me.Override9)
        Me.GroupBox4.Controls.Add(Me.Label195)
        Me.GroupBox4.Controls.Add(Me.Override25)
        Me.GroupBox4.Controls.Add(Me.Label197)
        Me.GroupBox4.Controls.Add(Me.Override10)
        Me.GroupBox4.Controls.Add(Me.Label199)
        Me.GroupBox4.Controls.Add(Me.Override26)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.Override11)
        Me.GroupBox4.Controls.Add(Me.Label203)
        Me.GroupBox4.Controls.Add(Me.Override27)
        Me.GroupBox4.Controls.Add(Me.Label205)
        Me.GroupBox4.Controls.Add(Me.Override12)
        Me.GroupBox4.Controls.Add(Me.Label207)
        Me.GroupBox4.Controls.Add(Me.Override28)
        Me.GroupBox4.Controls.Add(Me.Label209)
        Me.GroupBox4.Controls.Add(Me.Override13)
        Me.GroupBox4.Controls.Add(Me.Label211)
        Me.GroupBox4.Controls.Add(Me.Override29)
        Me.GroupBox4.Controls.Add(Me.Label213)
        Me.GroupBox4.Controls.Add(Me.Override14)
        Me.GroupBox4.Controls.Add(Me.Label215)
        Me.GroupBox4.Controls.Add(Me.Override30)
        Me.GroupBox4.Controls.Add(Me.Label217)
        Me.GroupBox4.Controls.Add(Me.Override15)
        Me.GroupBox4.Controls.Add(Me.Label219)
        Me.GroupBox4.Controls.Add(Me.Override31)
        Me.GroupBox4.Controls.Add(Me.Label221)
        Me.GroupBox4.Controls.Add(Me.Override16)
        Me.GroupBox4.Controls.Add(Me.Label223)
        Me.GroupBox4.Controls.Add(Me.Override32)
        Me.GroupBox4.Controls.Add(Me.Label225)
        Me.GroupBox4.Location = New System.Drawing.Point(381, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(122, 561)
        Me.GroupBox4.TabIndex = 1055
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Who Controls Relay?"
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.Location = New System.Drawing.Point(5, 530)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(110, 29)
        Me.Label164.TabIndex = 1054
        Me.Label164.Text = "Right Click Boxes to Give Control"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override1
        '
        Me.Override1.BackColor = System.Drawing.Color.White
        Me.Override1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override1.ContextMenuStrip = Me.GiveControl
        Me.Override1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override1.Location = New System.Drawing.Point(34, 21)
        Me.Override1.Name = "Override1"
        Me.Override1.Size = New System.Drawing.Size(23, 29)
        Me.Override1.TabIndex = 1052
        Me.Override1.Tag = "1"
        Me.Override1.Text = "0"
        Me.Override1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(92, 502)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(22, 21)
        Me.Label163.TabIndex = 1115
        Me.Label163.Text = "32"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override17
        '
        Me.Override17.BackColor = System.Drawing.Color.White
        Me.Override17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override17.ContextMenuStrip = Me.GiveControl
        Me.Override17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override17.Location = New System.Drawing.Point(63, 21)
        Me.Override17.Name = "Override17"
        Me.Override17.Size = New System.Drawing.Size(23, 29)
        Me.Override17.TabIndex = 1053
        Me.Override17.Tag = "17"
        Me.Override17.Text = "0"
        Me.Override17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(92, 470)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(22, 21)
        Me.Label165.TabIndex = 1114
        Me.Label165.Text = "31"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override2
        '
        Me.Override2.BackColor = System.Drawing.Color.White
        Me.Override2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override2.ContextMenuStrip = Me.GiveControl
        Me.Override2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override2.Location = New System.Drawing.Point(34, 53)
        Me.Override2.Name = "Override2"
        Me.Override2.Size = New System.Drawing.Size(23, 29)
        Me.Override2.TabIndex = 1054
        Me.Override2.Tag = "2"
        Me.Override2.Text = "0"
        Me.Override2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(92, 439)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(22, 21)
        Me.Label167.TabIndex = 1113
        Me.Label167.Text = "30"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override18
        '
        Me.Override18.BackColor = System.Drawing.Color.White
        Me.Override18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override18.ContextMenuStrip = Me.GiveControl
        Me.Override18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override18.Location = New System.Drawing.Point(63, 53)
        Me.Override18.Name = "Override18"
        Me.Override18.Size = New System.Drawing.Size(23, 29)
        Me.Override18.TabIndex = 1055
        Me.Override18.Tag = "18"
        Me.Override18.Text = "0"
        Me.Override18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(92, 407)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(22, 21)
        Me.Label169.TabIndex = 1112
        Me.Label169.Text = "29"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override3
        '
        Me.Override3.BackColor = System.Drawing.Color.White
        Me.Override3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override3.ContextMenuStrip = Me.GiveControl
        Me.Override3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override3.Location = New System.Drawing.Point(34, 84)
        Me.Override3.Name = "Override3"
        Me.Override3.Size = New System.Drawing.Size(23, 29)
        Me.Override3.TabIndex = 1056
        Me.Override3.Tag = "3"
        Me.Override3.Text = "0"
        Me.Override3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(92, 375)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(22, 21)
        Me.Label171.TabIndex = 1111
        Me.Label171.Text = "28"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override19
        '
        Me.Override19.BackColor = System.Drawing.Color.White
        Me.Override19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override19.ContextMenuStrip = Me.GiveControl
        Me.Override19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override19.Location = New System.Drawing.Point(63, 84)
        Me.Override19.Name = "Override19"
        Me.Override19.Size = New System.Drawing.Size(23, 29)
        Me.Override19.TabIndex = 1057
        Me.Override19.Tag = "19"
        Me.Override19.Text = "0"
        Me.Override19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(92, 344)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(22, 21)
        Me.Label173.TabIndex = 1110
        Me.Label173.Text = "27"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override4
        '
        Me.Override4.BackColor = System.Drawing.Color.White
        Me.Override4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override4.ContextMenuStrip = Me.GiveControl
        Me.Override4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override4.Location = New System.Drawing.Point(34, 116)
        Me.Override4.Name = "Override4"
        Me.Override4.Size = New System.Drawing.Size(23, 29)
        Me.Override4.TabIndex = 1058
        Me.Override4.Tag = "4"
        Me.Override4.Text = "0"
        Me.Override4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.Location = New System.Drawing.Point(92, 312)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(22, 21)
        Me.Label175.TabIndex = 1109
        Me.Label175.Text = "26"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override20
        '
        Me.Override20.BackColor = System.Drawing.Color.White
        Me.Override20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override20.ContextMenuStrip = Me.GiveControl
        Me.Override20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override20.Location = New System.Drawing.Point(63, 116)
        Me.Override20.Name = "Override20"
        Me.Override20.Size = New System.Drawing.Size(23, 29)
        Me.Override20.TabIndex = 1059
        Me.Override20.Tag = "20"
        Me.Override20.Text = "0"
        Me.Override20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(92, 280)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(22, 21)
        Me.Label177.TabIndex = 1108
        Me.Label177.Text = "25"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override5
        '
        Me.Override5.BackColor = System.Drawing.Color.White
        Me.Override5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override5.ContextMenuStrip = Me.GiveControl
        Me.Override5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override5.Location = New System.Drawing.Point(34, 148)
        Me.Override5.Name = "Override5"
        Me.Override5.Size = New System.Drawing.Size(23, 29)
        Me.Override5.TabIndex = 1060
        Me.Override5.Tag = "5"
        Me.Override5.Text = "0"
        Me.Override5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(92, 249)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(22, 21)
        Me.Label179.TabIndex = 1107
        Me.Label179.Text = "24"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override21
        '
        Me.Override21.BackColor = System.Drawing.Color.White
        Me.Override21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override21.ContextMenuStrip = Me.GiveControl
        Me.Override21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override21.Location = New System.Drawing.Point(63, 148)
        Me.Override21.Name = "Override21"
        Me.Override21.Size = New System.Drawing.Size(23, 29)
        Me.Override21.TabIndex = 1061
        Me.Override21.Tag = "21"
        Me.Override21.Text = "0"
        Me.Override21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(92, 217)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(22, 21)
        Me.Label181.TabIndex = 1106
        Me.Label181.Text = "23"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override6
        '
        Me.Override6.BackColor = System.Drawing.Color.White
        Me.Override6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override6.ContextMenuStrip = Me.GiveControl
        Me.Override6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override6.Location = New System.Drawing.Point(34, 180)
        Me.Override6.Name = "Override6"
        Me.Override6.Size = New System.Drawing.Size(23, 29)
        Me.Override6.TabIndex = 1062
        Me.Override6.Tag = "6"
        Me.Override6.Text = "0"
        Me.Override6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(92, 184)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(22, 21)
        Me.Label183.TabIndex = 1105
        Me.Label183.Text = "22"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override22
        '
        Me.Override22.BackColor = System.Drawing.Color.White
        Me.Override22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override22.ContextMenuStrip = Me.GiveControl
        Me.Override22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override22.Location = New System.Drawing.Point(63, 180)
        Me.Override22.Name = "Override22"
        Me.Override22.Size = New System.Drawing.Size(23, 29)
        Me.Override22.TabIndex = 1063
        Me.Override22.Tag = "22"
        Me.Override22.Text = "0"
        Me.Override22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.Location = New System.Drawing.Point(92, 153)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(22, 21)
        Me.Label185.TabIndex = 1104
        Me.Label185.Text = "21"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override7
        '
        Me.Override7.BackColor = System.Drawing.Color.White
        Me.Override7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override7.ContextMenuStrip = Me.GiveControl
        Me.Override7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override7.Location = New System.Drawing.Point(34, 211)
        Me.Override7.Name = "Override7"
        Me.Override7.Size = New System.Drawing.Size(23, 29)
        Me.Override7.TabIndex = 1064
        Me.Override7.Tag = "7"
        Me.Override7.Text = "0"
        Me.Override7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(92, 121)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(22, 21)
        Me.Label187.TabIndex = 1103
        Me.Label187.Text = "20"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override23
        '
        Me.Override23.BackColor = System.Drawing.Color.White
        Me.Override23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override23.ContextMenuStrip = Me.GiveControl
        Me.Override23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override23.Location = New System.Drawing.Point(63, 211)
        Me.Override23.Name = "Override23"
        Me.Override23.Size = New System.Drawing.Size(23, 29)
        Me.Override23.TabIndex = 1065
        Me.Override23.Tag = "23"
        Me.Override23.Text = "0"
        Me.Override23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(92, 89)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(22, 21)
        Me.Label189.TabIndex = 1102
        Me.Label189.Text = "19"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override8
        '
        Me.Override8.BackColor = System.Drawing.Color.White
        Me.Override8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override8.ContextMenuStrip = Me.GiveControl
        Me.Override8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override8.Location = New System.Drawing.Point(34, 243)
        Me.Override8.Name = "Override8"
        Me.Override8.Size = New System.Drawing.Size(23, 29)
        Me.Override8.TabIndex = 1066
        Me.Override8.Tag = "8"
        Me.Override8.Text = "0"
        Me.Override8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.Location = New System.Drawing.Point(92, 58)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(22, 21)
        Me.Label191.TabIndex = 1101
        Me.Label191.Text = "18"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override24
        '
        Me.Override24.BackColor = System.Drawing.Color.White
        Me.Override24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override24.ContextMenuStrip = Me.GiveControl
        Me.Override24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override24.Location = New System.Drawing.Point(63, 243)
        Me.Override24.Name = "Override24"
        Me.Override24.Size = New System.Drawing.Size(23, 29)
        Me.Override24.TabIndex = 1067
        Me.Override24.Tag = "24"
        Me.Override24.Text = "0"
        Me.Override24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.Location = New System.Drawing.Point(92, 26)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(22, 21)
        Me.Label193.TabIndex = 1100
        Me.Label193.Text = "17"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override9
        '
        Me.Override9.BackColor = System.Drawing.Color.White
        Me.Override9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override9.ContextMenuStrip = Me.GiveControl
        Me.Override9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override9.Location = New System.Drawing.Point(34, 275)
        Me.Override9.Name = "Override9"
        Me.Override9.Size = New System.Drawing.Size(23, 29)
        Me.Override9.TabIndex = 1068
        Me.Override9.Tag = "9"
        Me.Override9.Text = "0"
        Me.Override9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(6, 502)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(22, 21)
        Me.Label195.TabIndex = 1099
        Me.Label195.Text = "16"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override25
        '
        Me.Override25.BackColor = System.Drawing.Color.White
        Me.Override25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override25.ContextMenuStrip = Me.GiveControl
        Me.Override25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override25.Location = New System.Drawing.Point(63, 275)
        Me.Override25.Name = "Override25"
        Me.Override25.Size = New System.Drawing.Size(23, 29)
        Me.Override25.TabIndex = 1069
        Me.Override25.Tag = "25"
        Me.Override25.Text = "0"
        Me.Override25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.Transparent
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(6, 470)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(22, 21)
        Me.Label197.TabIndex = 1098
        Me.Label197.Text = "15"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override10
        '
        Me.Override10.BackColor = System.Drawing.Color.White
        Me.Override10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override10.ContextMenuStrip = Me.GiveControl
        Me.Override10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override10.Location = New System.Drawing.Point(34, 307)
        Me.Override10.Name = "Override10"
        Me.Override10.Size = New System.Drawing.Size(23, 29)
        Me.Override10.TabIndex = 1070
        Me.Override10.Tag = "10"
        Me.Override10.Text = "0"
        Me.Override10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.Transparent
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(6, 439)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(22, 21)
        Me.Label199.TabIndex = 1097
        Me.Label199.Text = "14"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override26
        '
        Me.Override26.BackColor = System.Drawing.Color.White
        Me.Override26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override26.ContextMenuStrip = Me.GiveControl
        Me.Override26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override26.Location = New System.Drawing.Point(63, 307)
        Me.Override26.Name = "Override26"
        Me.Override26.Size = New System.Drawing.Size(23, 29)
        Me.Override26.TabIndex = 1071
        Me.Override26.Tag = "26"
        Me.Override26.Text = "0"
        Me.Override26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(6, 407)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(22, 21)
        Me.Label201.TabIndex = 1096
        Me.Label201.Text = "13"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override11
        '
        Me.Override11.BackColor = System.Drawing.Color.White
        Me.Override11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override11.ContextMenuStrip = Me.GiveControl
        Me.Override11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override11.Location = New System.Drawing.Point(34, 339)
        Me.Override11.Name = "Override11"
        Me.Override11.Size = New System.Drawing.Size(23, 29)
        Me.Override11.TabIndex = 1072
        Me.Override11.Tag = "11"
        Me.Override11.Text = "0"
        Me.Override11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(6, 375)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(22, 21)
        Me.Label203.TabIndex = 1095
        Me.Label203.Text = "12"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override27
        '
        Me.Override27.BackColor = System.Drawing.Color.White
        Me.Override27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override27.ContextMenuStrip = Me.GiveControl
        Me.Override27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override27.Location = New System.Drawing.Point(63, 339)
        Me.Override27.Name = "Override27"
        Me.Override27.Size = New System.Drawing.Size(23, 29)
        Me.Override27.TabIndex = 1073
        Me.Override27.Tag = "27"
        Me.Override27.Text = "0"
        Me.Override27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(6, 344)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(22, 21)
        Me.Label205.TabIndex = 1094
        Me.Label205.Text = "11"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override12
        '
        Me.Override12.BackColor = System.Drawing.Color.White
        Me.Override12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override12.ContextMenuStrip = Me.GiveControl
        Me.Override12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override12.Location = New System.Drawing.Point(34, 370)
        Me.Override12.Name = "Override12"
        Me.Override12.Size = New System.Drawing.Size(23, 29)
        Me.Override12.TabIndex = 1074
        Me.Override12.Tag = "12"
        Me.Override12.Text = "0"
        Me.Override12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(6, 312)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(22, 21)
        Me.Label207.TabIndex = 1093
        Me.Label207.Text = "10"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override28
        '
        Me.Override28.BackColor = System.Drawing.Color.White
        Me.Override28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override28.ContextMenuStrip = Me.GiveControl
        Me.Override28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override28.Location = New System.Drawing.Point(63, 370)
        Me.Override28.Name = "Override28"
        Me.Override28.Size = New System.Drawing.Size(23, 29)
        Me.Override28.TabIndex = 1075
        Me.Override28.Tag = "28"
        Me.Override28.Text = "0"
        Me.Override28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.Transparent
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(6, 280)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(22, 21)
        Me.Label209.TabIndex = 1092
        Me.Label209.Text = "9"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override13
        '
        Me.Override13.BackColor = System.Drawing.Color.White
        Me.Override13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override13.ContextMenuStrip = Me.GiveControl
        Me.Override13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override13.Location = New System.Drawing.Point(34, 402)
        Me.Override13.Name = "Override13"
        Me.Override13.Size = New System.Drawing.Size(23, 29)
        Me.Override13.TabIndex = 1076
        Me.Override13.Tag = "13"
        Me.Override13.Text = "0"
        Me.Override13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.Location = New System.Drawing.Point(6, 249)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(22, 21)
        Me.Label211.TabIndex = 1091
        Me.Label211.Text = "8"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override29
        '
        Me.Override29.BackColor = System.Drawing.Color.White
        Me.Override29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override29.ContextMenuStrip = Me.GiveControl
        Me.Override29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override29.Location = New System.Drawing.Point(63, 402)
        Me.Override29.Name = "Override29"
        Me.Override29.Size = New System.Drawing.Size(23, 29)
        Me.Override29.TabIndex = 1077
        Me.Override29.Tag = "29"
        Me.Override29.Text = "0"
        Me.Override29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.Location = New System.Drawing.Point(6, 217)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(22, 21)
        Me.Label213.TabIndex = 1090
        Me.Label213.Text = "7"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override14
        '
        Me.Override14.BackColor = System.Drawing.Color.White
        Me.Override14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override14.ContextMenuStrip = Me.GiveControl
        Me.Override14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override14.Location = New System.Drawing.Point(34, 434)
        Me.Override14.Name = "Override14"
        Me.Override14.Size = New System.Drawing.Size(23, 29)
        Me.Override14.TabIndex = 1078
        Me.Override14.Tag = "14"
        Me.Override14.Text = "0"
        Me.Override14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.Location = New System.Drawing.Point(6, 184)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(22, 21)
        Me.Label215.TabIndex = 1089
        Me.Label215.Text = "6"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override30
        '
        Me.Override30.BackColor = System.Drawing.Color.White
        Me.Override30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override30.ContextMenuStrip = Me.GiveControl
        Me.Override30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override30.Location = New System.Drawing.Point(63, 434)
        Me.Override30.Name = "Override30"
        Me.Override30.Size = New System.Drawing.Size(23, 29)
        Me.Override30.TabIndex = 1079
        Me.Override30.Tag = "30"
        Me.Override30.Text = "0"
        Me.Override30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.Location = New System.Drawing.Point(6, 153)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(22, 21)
        Me.Label217.TabIndex = 1088
        Me.Label217.Text = "5"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override15
        '
        Me.Override15.BackColor = System.Drawing.Color.White
        Me.Override15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override15.ContextMenuStrip = Me.GiveControl
        Me.Override15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override15.Location = New System.Drawing.Point(34, 466)
        Me.Override15.Name = "Override15"
        Me.Override15.Size = New System.Drawing.Size(23, 29)
        Me.Override15.TabIndex = 1080
        Me.Override15.Tag = "15"
        Me.Override15.Text = "0"
        Me.Override15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.Location = New System.Drawing.Point(6, 121)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(22, 21)
        Me.Label219.TabIndex = 1087
        Me.Label219.Text = "4"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override31
        '
        Me.Override31.BackColor = System.Drawing.Color.White
        Me.Override31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override31.ContextMenuStrip = Me.GiveControl
        Me.Override31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override31.Location = New System.Drawing.Point(63, 466)
        Me.Override31.Name = "Override31"
        Me.Override31.Size = New System.Drawing.Size(23, 29)
        Me.Override31.TabIndex = 1081
        Me.Override31.Tag = "31"
        Me.Override31.Text = "0"
        Me.Override31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.Location = New System.Drawing.Point(6, 89)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(22, 21)
        Me.Label221.TabIndex = 1086
        Me.Label221.Text = "3"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override16
        '
        Me.Override16.BackColor = System.Drawing.Color.White
        Me.Override16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override16.ContextMenuStrip = Me.GiveControl
        Me.Override16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override16.Location = New System.Drawing.Point(34, 497)
        Me.Override16.Name = "Override16"
        Me.Override16.Size = New System.Drawing.Size(23, 29)
        Me.Override16.TabIndex = 1082
        Me.Override16.Tag = "16"
        Me.Override16.Text = "0"
        Me.Override16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.Location = New System.Drawing.Point(6, 58)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(22, 21)
        Me.Label223.TabIndex = 1085
        Me.Label223.Text = "2"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Override32
        '
        Me.Override32.BackColor = System.Drawing.Color.White
        Me.Override32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Override32.ContextMenuStrip = Me.GiveControl
        Me.Override32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Override32.Location = New System.Drawing.Point(63, 497)
        Me.Override32.Name = "Override32"
        Me.Override32.Size = New System.Drawing.Size(23, 29)
        Me.Override32.TabIndex = 1083
        Me.Override32.Tag = "32"
        Me.Override32.Text = "0"
        Me.Override32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(6, 26)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(22, 21)
        Me.Label225.TabIndex = 1084
        Me.Label225.Text = "1"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXRControlled
        '
        Me.ProXRControlled.BackColor = System.Drawing.Color.ForestGreen
        Me.ProXRControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXRControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXRControlled.ForeColor = System.Drawing.Color.White
        Me.ProXRControlled.Location = New System.Drawing.Point(626, 442)
        Me.ProXRControlled.Name = "ProXRControlled"
        Me.ProXRControlled.Size = New System.Drawing.Size(200, 19)
        Me.ProXRControlled.TabIndex = 1057
        Me.ProXRControlled.Text = "ProXR has Control of Relay"
        Me.ProXRControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReactorControlled
        '
        Me.ReactorControlled.BackColor = System.Drawing.Color.DarkRed
        Me.ReactorControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReactorControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorControlled.ForeColor = System.Drawing.Color.White
        Me.ReactorControlled.Location = New System.Drawing.Point(626, 400)
        Me.ReactorControlled.Name = "ReactorControlled"
        Me.ReactorControlled.Size = New System.Drawing.Size(200, 19)
        Me.ReactorControlled.TabIndex = 1058
        Me.ReactorControlled.Text = "Reactor has Control of Relay"
        Me.ReactorControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IxbelioControlled
        '
        Me.IxbelioControlled.BackColor = System.Drawing.Color.Navy
        Me.IxbelioControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioControlled.ForeColor = System.Drawing.Color.White
        Me.IxbelioControlled.Location = New System.Drawing.Point(626, 358)
        Me.IxbelioControlled.Name = "IxbelioControlled"
        Me.IxbelioControlled.Size = New System.Drawing.Size(200, 19)
        Me.IxbelioControlled.TabIndex = 1059
        Me.IxbelioControlled.Text = "Ixbelio has Control of Relay"
        Me.IxbelioControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ProXR1)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.ProXR17)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.ProXR2)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.ProXR18)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.ProXR3)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.ProXR19)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.ProXR4)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.ProXR20)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.ProXR5)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.ProXR21)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.ProXR6)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.ProXR22)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.ProXR7)
        Me.GroupBox5.Controls.Add(Me.Label85)
        Me.GroupBox5.Controls.Add(Me.ProXR23)
        Me.GroupBox5.Controls.Add(Me.Label90)
        Me.GroupBox5.Controls.Add(Me.ProXR8)
        Me.GroupBox5.Controls.Add(Me.Label94)
        Me.GroupBox5.Controls.Add(Me.ProXR24)
        Me.GroupBox5.Controls.Add(Me.Label98)
        Me.GroupBox5.Controls.Add(Me.ProXR9)
        Me.GroupBox5.Controls.Add(Me.Label102)
        Me.GroupBox5.Controls.Add(Me.ProXR25)
        Me.GroupBox5.Controls.Add(Me.Label106)
        Me.GroupBox5.Controls.Add(Me.ProXR10)
        Me.GroupBox5.Controls.Add(Me.Label110)
        Me.GroupBox5.Controls.Add(Me.ProXR26)
        Me.GroupBox5.Controls.Add(Me.Label114)
        Me.GroupBox5.Controls.Add(Me.ProXR11)
        Me.GroupBox5.Controls.Add(Me.Label118)
        Me.GroupBox5.Controls.Add(Me.ProXR27)
        Me.GroupBox5.Controls.Add(Me.Label122)
        Me.GroupBox5.Controls.Add(Me.ProXR12)
        Me.GroupBox5.Controls.Add(Me.Label126)
        Me.GroupBox5.Controls.Add(Me.ProXR28)
        Me.GroupBox5.Controls.Add(Me.Label130)
        Me.GroupBox5.Controls.Add(Me.ProXR13)
        Me.GroupBox5.Controls.Add(Me.Label134)
        Me.GroupBox5.Controls.Add(Me.ProXR29)
        Me.GroupBox5.Controls.Add(Me.Label138)
        Me.GroupBox5.Controls.Add(Me.ProXR14)
        Me.GroupBox5.Controls.Add(Me.Label142)
        Me.GroupBox5.Controls.Add(Me.ProXR30)
        Me.GroupBox5.Controls.Add(Me.Label146)
        Me.GroupBox5.Controls.Add(Me.ProXR15)
        Me.GroupBox5.Controls.Add(Me.Label150)
        Me.GroupBox5.Controls.Add(Me.ProXR31)
        Me.GroupBox5.Controls.Add(Me.Label154)
        Me.GroupBox5.Controls.Add(Me.ProXR16)
        Me.GroupBox5.Controls.Add(Me.Label158)
        Me.GroupBox5.Controls.Add(Me.ProXR32)
        Me.GroupBox5.Controls.Add(Me.Label162)
        Me.GroupBox5.Location = New System.Drawing.Point(256, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(122, 561)
        Me.GroupBox5.TabIndex = 1061
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ProXR Relay Status"
        '
        'ProXR1
        '
        Me.ProXR1.BackColor = System.Drawing.Color.White
        Me.ProXR1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR1.ContextMenuStrip = Me.GiveControl
        Me.ProXR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR1.Location = New System.Drawing.Point(35, 21)
        Me.ProXR1.Name = "ProXR1"
        Me.ProXR1.Size = New System.Drawing.Size(23, 29)
        Me.ProXR1.TabIndex = 987
        Me.ProXR1.Tag = "1"
        Me.ProXR1.Text = "0"
        Me.ProXR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(92, 502)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 21)
        Me.Label3.TabIndex = 1051
        Me.Label3.Text = "32"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR17
        '
        Me.ProXR17.BackColor = System.Drawing.Color.White
        Me.ProXR17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR17.ContextMenuStrip = Me.GiveControl
        Me.ProXR17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR17.Location = New System.Drawing.Point(63, 21)
    End Sub
End Class
