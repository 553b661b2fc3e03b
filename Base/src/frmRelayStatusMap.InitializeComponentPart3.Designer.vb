Partial Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        '
        'Reactor14
        '
        Me.Reactor14.Size = New System.Drawing.Size(23, 29)
        Me.Reactor14.TabIndex = 1013
        Me.Reactor14.Tag = "14"
        Me.Reactor14.Text = "0"
        Me.Reactor14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(4, 184)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(22, 21)
        Me.Label87.TabIndex = 1025
        Me.Label87.Text = "6"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Reactor30
        '
        Me.Reactor30.BackColor = System.Drawing.Color.White
        Me.Reactor30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor30.ContextMenuStrip = Me.GiveControl
        Me.Reactor30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor30.Location = New System.Drawing.Point(61, 434)
        Me.Reactor30.Name = "Reactor30"
        Me.Reactor30.Size = New System.Drawing.Size(23, 29)
        Me.Reactor30.TabIndex = 1014
        Me.Reactor30.Tag = "30"
        Me.Reactor30.Text = "0"
        Me.Reactor30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(4, 153)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(22, 21)
        Me.Label89.TabIndex = 1024
        Me.Label89.Text = "5"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Reactor15
        '
        Me.Reactor15.BackColor = System.Drawing.Color.White
        Me.Reactor15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor15.ContextMenuStrip = Me.GiveControl
        Me.Reactor15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor15.Location = New System.Drawing.Point(33, 466)
        Me.Reactor15.Name = "Reactor15"
        Me.Reactor15.Size = New System.Drawing.Size(23, 29)
        Me.Reactor15.TabIndex = 1015
        Me.Reactor15.Tag = "15"
        Me.Reactor15.Text = "0"
        Me.Reactor15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(4, 121)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(22, 21)
        Me.Label91.TabIndex = 1023
        Me.Label91.Text = "4"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Reactor31
        '
        Me.Reactor31.BackColor = System.Drawing.Color.White
        Me.Reactor31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor31.ContextMenuStrip = Me.GiveControl
        Me.Reactor31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor31.Location = New System.Drawing.Point(61, 466)
        Me.Reactor31.Name = "Reactor31"
        Me.Reactor31.Size = New System.Drawing.Size(23, 29)
        Me.Reactor31.TabIndex = 1016
        Me.Reactor31.Tag = "31"
        Me.Reactor31.Text = "0"
        Me.Reactor31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(4, 89)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(22, 21)
        Me.Label93.TabIndex = 1022
        Me.Label93.Text = "3"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Reactor16
        '
        Me.Reactor16.BackColor = System.Drawing.Color.White
        Me.Reactor16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor16.ContextMenuStrip = Me.GiveControl
        Me.Reactor16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor16.Location = New System.Drawing.Point(33, 497)
        Me.Reactor16.Name = "Reactor16"
        Me.Reactor16.Size = New System.Drawing.Size(23, 29)
        Me.Reactor16.TabIndex = 1017
        Me.Reactor16.Tag = "16"
        Me.Reactor16.Text = "0"
        Me.Reactor16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(4, 58)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(22, 21)
        Me.Label95.TabIndex = 1021
        Me.Label95.Text = "2"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Reactor32
        '
        Me.Reactor32.BackColor = System.Drawing.Color.White
        Me.Reactor32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor32.ContextMenuStrip = Me.GiveControl
        Me.Reactor32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor32.Location = New System.Drawing.Point(61, 497)
        Me.Reactor32.Name = "Reactor32"
        Me.Reactor32.Size = New System.Drawing.Size(23, 29)
        Me.Reactor32.TabIndex = 1018
        Me.Reactor32.Tag = "32"
        Me.Reactor32.Text = "0"
        Me.Reactor32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(4, 26)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(22, 21)
        Me.Label97.TabIndex = 1020
        Me.Label97.Text = "1"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label230)
        Me.GroupBox3.Controls.Add(Me.Ixbelio1)
        Me.GroupBox3.Controls.Add(Me.Label99)
        Me.GroupBox3.Controls.Add(Me.Ixbelio17)
        Me.GroupBox3.Controls.Add(Me.Label101)
        Me.GroupBox3.Controls.Add(Me.Ixbelio2)
        Me.GroupBox3.Controls.Add(Me.Label103)
        Me.GroupBox3.Controls.Add(Me.Ixbelio18)
        Me.GroupBox3.Controls.Add(Me.Label105)
        Me.GroupBox3.Controls.Add(Me.Ixbelio3)
        Me.GroupBox3.Controls.Add(Me.Label107)
        Me.GroupBox3.Controls.Add(Me.Ixbelio19)
        Me.GroupBox3.Controls.Add(Me.Label109)
        Me.GroupBox3.Controls.Add(Me.Ixbelio4)
        Me.GroupBox3.Controls.Add(Me.Label111)
        Me.GroupBox3.Controls.Add(Me.Ixbelio20)
        Me.GroupBox3.Controls.Add(Me.Label113)
        Me.GroupBox3.Controls.Add(Me.Ixbelio5)
        Me.GroupBox3.Controls.Add(Me.Label115)
        Me.GroupBox3.Controls.Add(Me.Ixbelio21)
        Me.GroupBox3.Controls.Add(Me.Label117)
        Me.GroupBox3.Controls.Add(Me.Ixbelio6)
        Me.GroupBox3.Controls.Add(Me.Label119)
        Me.GroupBox3.Controls.Add(Me.Ixbelio22)
        Me.GroupBox3.Controls.Add(Me.Label121)
        Me.GroupBox3.Controls.Add(Me.Ixbelio7)
        Me.GroupBox3.Controls.Add(Me.Label123)
        Me.GroupBox3.Controls.Add(Me.Ixbelio23)
        Me.GroupBox3.Controls.Add(Me.Label125)
        Me.GroupBox3.Controls.Add(Me.Ixbelio8)
        Me.GroupBox3.Controls.Add(Me.Label127)
        Me.GroupBox3.Controls.Add(Me.Ixbelio24)
        Me.GroupBox3.Controls.Add(Me.Label129)
        Me.GroupBox3.Controls.Add(Me.Ixbelio9)
        Me.GroupBox3.Controls.Add(Me.Label131)
        Me.GroupBox3.Controls.Add(Me.Ixbelio25)
        Me.GroupBox3.Controls.Add(Me.Label133)
        Me.GroupBox3.Controls.Add(Me.Ixbelio10)
        Me.GroupBox3.Controls.Add(Me.Label135)
        Me.GroupBox3.Controls.Add(Me.Ixbelio26)
        Me.GroupBox3.Controls.Add(Me.Label137)
        Me.GroupBox3.Controls.Add(Me.Ixbelio11)
        Me.GroupBox3.Controls.Add(Me.Label139)
        Me.GroupBox3.Controls.Add(Me.Ixbelio27)
        Me.GroupBox3.Controls.Add(Me.Label141)
        Me.GroupBox3.Controls.Add(Me.Ixbelio12)
        Me.GroupBox3.Controls.Add(Me.Label143)
        Me.GroupBox3.Controls.Add(Me.Ixbelio28)
        Me.GroupBox3.Controls.Add(Me.Label145)
        Me.GroupBox3.Controls.Add(Me.Ixbelio13)
        Me.GroupBox3.Controls.Add(Me.Label147)
        Me.GroupBox3.Controls.Add(Me.Ixbelio29)
        Me.GroupBox3.Controls.Add(Me.Label149)
        Me.GroupBox3.Controls.Add(Me.Ixbelio14)
        Me.GroupBox3.Controls.Add(Me.Label151)
        Me.GroupBox3.Controls.Add(Me.Ixbelio30)
        Me.GroupBox3.Controls.Add(Me.Label153)
        Me.GroupBox3.Controls.Add(Me.Ixbelio15)
        Me.GroupBox3.Controls.Add(Me.Label155)
        Me.GroupBox3.Controls.Add(Me.Ixbelio31)
        Me.GroupBox3.Controls.Add(Me.Label157)
        Me.GroupBox3.Controls.Add(Me.Ixbelio16)
        Me.GroupBox3.Controls.Add(Me.Label159)
        Me.GroupBox3.Controls.Add(Me.Ixbelio32)
        Me.GroupBox3.Controls.Add(Me.Label161)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(122, 561)
        Me.GroupBox3.TabIndex = 1054
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Ixbelio Relay Status"
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.Transparent
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(6, 530)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(105, 29)
        Me.Label230.TabIndex = 1053
        Me.Label230.Text = "Ixbelio has Lowest Priority"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio1
        '
        Me.Ixbelio1.BackColor = System.Drawing.Color.White
        Me.Ixbelio1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio1.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio1.Location = New System.Drawing.Point(34, 21)
        Me.Ixbelio1.Name = "Ixbelio1"
        Me.Ixbelio1.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio1.TabIndex = 987
        Me.Ixbelio1.Tag = "1"
        Me.Ixbelio1.Text = "0"
        Me.Ixbelio1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(92, 502)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(22, 21)
        Me.Label99.TabIndex = 1051
        Me.Label99.Text = "32"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio17
        '
        Me.Ixbelio17.BackColor = System.Drawing.Color.White
        Me.Ixbelio17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio17.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio17.Location = New System.Drawing.Point(63, 21)
        Me.Ixbelio17.Name = "Ixbelio17"
        Me.Ixbelio17.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio17.TabIndex = 988
        Me.Ixbelio17.Tag = "17"
        Me.Ixbelio17.Text = "0"
        Me.Ixbelio17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(92, 470)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(22, 21)
        Me.Label101.TabIndex = 1050
        Me.Label101.Text = "31"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio2
        '
        Me.Ixbelio2.BackColor = System.Drawing.Color.White
        Me.Ixbelio2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio2.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio2.Location = New System.Drawing.Point(34, 53)
        Me.Ixbelio2.Name = "Ixbelio2"
        Me.Ixbelio2.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio2.TabIndex = 989
        Me.Ixbelio2.Tag = "2"
        Me.Ixbelio2.Text = "0"
        Me.Ixbelio2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(92, 439)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(22, 21)
        Me.Label103.TabIndex = 1049
        Me.Label103.Text = "30"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio18
        '
        Me.Ixbelio18.BackColor = System.Drawing.Color.White
        Me.Ixbelio18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio18.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio18.Location = New System.Drawing.Point(63, 53)
        Me.Ixbelio18.Name = "Ixbelio18"
        Me.Ixbelio18.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio18.TabIndex = 990
        Me.Ixbelio18.Tag = "18"
        Me.Ixbelio18.Text = "0"
        Me.Ixbelio18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(92, 407)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(22, 21)
        Me.Label105.TabIndex = 1048
        Me.Label105.Text = "29"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio3
        '
        Me.Ixbelio3.BackColor = System.Drawing.Color.White
        Me.Ixbelio3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio3.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio3.Location = New System.Drawing.Point(34, 84)
        Me.Ixbelio3.Name = "Ixbelio3"
        Me.Ixbelio3.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio3.TabIndex = 991
        Me.Ixbelio3.Tag = "3"
        Me.Ixbelio3.Text = "0"
        Me.Ixbelio3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(92, 375)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(22, 21)
        Me.Label107.TabIndex = 1047
        Me.Label107.Text = "28"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio19
        '
        Me.Ixbelio19.BackColor = System.Drawing.Color.White
        Me.Ixbelio19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio19.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio19.Location = New System.Drawing.Point(63, 84)
        Me.Ixbelio19.Name = "Ixbelio19"
        Me.Ixbelio19.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio19.TabIndex = 992
        Me.Ixbelio19.Tag = "19"
        Me.Ixbelio19.Text = "0"
        Me.Ixbelio19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(92, 344)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(22, 21)
        Me.Label109.TabIndex = 1046
        Me.Label109.Text = "27"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio4
        '
        Me.Ixbelio4.BackColor = System.Drawing.Color.White
        Me.Ixbelio4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio4.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio4.Location = New System.Drawing.Point(34, 116)
        Me.Ixbelio4.Name = "Ixbelio4"
        Me.Ixbelio4.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio4.TabIndex = 993
        Me.Ixbelio4.Tag = "4"
        Me.Ixbelio4.Text = "0"
        Me.Ixbelio4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(92, 312)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(22, 21)
        Me.Label111.TabIndex = 1045
        Me.Label111.Text = "26"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio20
        '
        Me.Ixbelio20.BackColor = System.Drawing.Color.White
        Me.Ixbelio20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio20.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio20.Location = New System.Drawing.Point(63, 116)
        Me.Ixbelio20.Name = "Ixbelio20"
        Me.Ixbelio20.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio20.TabIndex = 994
        Me.Ixbelio20.Tag = "20"
        Me.Ixbelio20.Text = "0"
        Me.Ixbelio20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(92, 280)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(22, 21)
        Me.Label113.TabIndex = 1044
        Me.Label113.Text = "25"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio5
        '
        Me.Ixbelio5.BackColor = System.Drawing.Color.White
        Me.Ixbelio5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio5.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio5.Location = New System.Drawing.Point(34, 148)
        Me.Ixbelio5.Name = "Ixbelio5"
        Me.Ixbelio5.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio5.TabIndex = 995
        Me.Ixbelio5.Tag = "5"
        Me.Ixbelio5.Text = "0"
        Me.Ixbelio5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(92, 248)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(22, 21)
        Me.Label115.TabIndex = 1043
        Me.Label115.Text = "24"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio21
        '
        Me.Ixbelio21.BackColor = System.Drawing.Color.White
        Me.Ixbelio21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio21.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio21.Location = New System.Drawing.Point(63, 148)
        Me.Ixbelio21.Name = "Ixbelio21"
        Me.Ixbelio21.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio21.TabIndex = 996
        Me.Ixbelio21.Tag = "21"
        Me.Ixbelio21.Text = "0"
        Me.Ixbelio21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(92, 216)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(22, 21)
        Me.Label117.TabIndex = 1042
        Me.Label117.Text = "23"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio6
        '
        Me.Ixbelio6.BackColor = System.Drawing.Color.White
        Me.Ixbelio6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio6.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio6.Location = New System.Drawing.Point(34, 180)
        Me.Ixbelio6.Name = "Ixbelio6"
        Me.Ixbelio6.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio6.TabIndex = 997
        Me.Ixbelio6.Tag = "6"
        Me.Ixbelio6.Text = "0"
        Me.Ixbelio6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(92, 184)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(22, 21)
        Me.Label119.TabIndex = 1041
        Me.Label119.Text = "22"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio22
        '
        Me.Ixbelio22.BackColor = System.Drawing.Color.White
        Me.Ixbelio22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio22.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio22.Location = New System.Drawing.Point(63, 180)
        Me.Ixbelio22.Name = "Ixbelio22"
        Me.Ixbelio22.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio22.TabIndex = 998
        Me.Ixbelio22.Tag = "22"
        Me.Ixbelio22.Text = "0"
        Me.Ixbelio22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(92, 153)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(22, 21)
        Me.Label121.TabIndex = 1040
        Me.Label121.Text = "21"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio7
        '
        Me.Ixbelio7.BackColor = System.Drawing.Color.White
        Me.Ixbelio7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio7.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio7.Location = New System.Drawing.Point(34, 211)
        Me.Ixbelio7.Name = "Ixbelio7"
        Me.Ixbelio7.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio7.TabIndex = 999
        Me.Ixbelio7.Tag = "7"
        Me.Ixbelio7.Text = "0"
        Me.Ixbelio7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(92, 121)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(22, 21)
        Me.Label123.TabIndex = 1039
        Me.Label123.Text = "20"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio23
        '
        Me.Ixbelio23.BackColor = System.Drawing.Color.White
        Me.Ixbelio23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio23.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio23.Location = New System.Drawing.Point(63, 211)
        Me.Ixbelio23.Name = "Ixbelio23"
        Me.Ixbelio23.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio23.TabIndex = 1000
        Me.Ixbelio23.Tag = "23"
        Me.Ixbelio23.Text = "0"
        Me.Ixbelio23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(92, 89)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(22, 21)
        Me.Label125.TabIndex = 1038
        Me.Label125.Text = "19"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio8
        '
        Me.Ixbelio8.BackColor = System.Drawing.Color.White
        Me.Ixbelio8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio8.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio8.Location = New System.Drawing.Point(34, 243)
        Me.Ixbelio8.Name = "Ixbelio8"
        Me.Ixbelio8.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio8.TabIndex = 1001
        Me.Ixbelio8.Tag = "8"
        Me.Ixbelio8.Text = "0"
        Me.Ixbelio8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(92, 58)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(22, 21)
        Me.Label127.TabIndex = 1037
        Me.Label127.Text = "18"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio24
        '
        Me.Ixbelio24.BackColor = System.Drawing.Color.White
        Me.Ixbelio24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio24.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio24.Location = New System.Drawing.Point(63, 243)
        Me.Ixbelio24.Name = "Ixbelio24"
        Me.Ixbelio24.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio24.TabIndex = 1002
        Me.Ixbelio24.Tag = "24"
        Me.Ixbelio24.Text = "0"
        Me.Ixbelio24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(92, 26)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(22, 21)
        Me.Label129.TabIndex = 1036
        Me.Label129.Text = "17"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio9
        '
        Me.Ixbelio9.BackColor = System.Drawing.Color.White
        Me.Ixbelio9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio9.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio9.Location = New System.Drawing.Point(34, 275)
        Me.Ixbelio9.Name = "Ixbelio9"
        Me.Ixbelio9.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio9.TabIndex = 1003
        Me.Ixbelio9.Tag = "9"
        Me.Ixbelio9.Text = "0"
        Me.Ixbelio9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(6, 502)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(22, 21)
        Me.Label131.TabIndex = 1035
        Me.Label131.Text = "16"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio25
        '
        Me.Ixbelio25.BackColor = System.Drawing.Color.White
        Me.Ixbelio25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio25.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio25.Location = New System.Drawing.Point(63, 275)
        Me.Ixbelio25.Name = "Ixbelio25"
        Me.Ixbelio25.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio25.TabIndex = 1004
        Me.Ixbelio25.Tag = "25"
        Me.Ixbelio25.Text = "0"
        Me.Ixbelio25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Transparent
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.Location = New System.Drawing.Point(6, 470)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(22, 21)
        Me.Label133.TabIndex = 1034
        Me.Label133.Text = "15"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio10
        '
        Me.Ixbelio10.BackColor = System.Drawing.Color.White
        Me.Ixbelio10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio10.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio10.Location = New System.Drawing.Point(34, 306)
        Me.Ixbelio10.Name = "Ixbelio10"
        Me.Ixbelio10.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio10.TabIndex = 1005
        Me.Ixbelio10.Tag = "10"
        Me.Ixbelio10.Text = "0"
        Me.Ixbelio10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.Location = New System.Drawing.Point(6, 439)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(22, 21)
        Me.Label135.TabIndex = 1033
        Me.Label135.Text = "14"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio26
        '
        Me.Ixbelio26.BackColor = System.Drawing.Color.White
        Me.Ixbelio26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio26.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio26.Location = New System.Drawing.Point(63, 306)
        Me.Ixbelio26.Name = "Ixbelio26"
        Me.Ixbelio26.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio26.TabIndex = 1006
        Me.Ixbelio26.Tag = "26"
        Me.Ixbelio26.Text = "0"
        Me.Ixbelio26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Transparent
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(6, 407)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(22, 21)
        Me.Label137.TabIndex = 1032
        Me.Label137.Text = "13"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio11
        '
        Me.Ixbelio11.BackColor = System.Drawing.Color.White
        Me.Ixbelio11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio11.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio11.Location = New System.Drawing.Point(34, 338)
        Me.Ixbelio11.Name = "Ixbelio11"
        Me.Ixbelio11.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio11.TabIndex = 1007
        Me.Ixbelio11.Tag = "11"
        Me.Ixbelio11.Text = "0"
        Me.Ixbelio11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.Location = New System.Drawing.Point(6, 375)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(22, 21)
        Me.Label139.TabIndex = 1031
        Me.Label139.Text = "12"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio27
        '
        Me.Ixbelio27.BackColor = System.Drawing.Color.White
        Me.Ixbelio27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio27.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio27.Location = New System.Drawing.Point(63, 338)
        Me.Ixbelio27.Name = "Ixbelio27"
        Me.Ixbelio27.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio27.TabIndex = 1008
        Me.Ixbelio27.Tag = "27"
        Me.Ixbelio27.Text = "0"
        Me.Ixbelio27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.Location = New System.Drawing.Point(6, 344)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(22, 21)
        Me.Label141.TabIndex = 1030
        Me.Label141.Text = "11"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio12
        '
        Me.Ixbelio12.BackColor = System.Drawing.Color.White
        Me.Ixbelio12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio12.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio12.Location = New System.Drawing.Point(34, 370)
        Me.Ixbelio12.Name = "Ixbelio12"
        Me.Ixbelio12.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio12.TabIndex = 1009
        Me.Ixbelio12.Tag = "12"
        Me.Ixbelio12.Text = "0"
        Me.Ixbelio12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.Location = New System.Drawing.Point(6, 312)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(22, 21)
        Me.Label143.TabIndex = 1029
        Me.Label143.Text = "10"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio28
        '
        Me.Ixbelio28.BackColor = System.Drawing.Color.White
        Me.Ixbelio28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio28.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio28.Location = New System.Drawing.Point(63, 370)
        Me.Ixbelio28.Name = "Ixbelio28"
        Me.Ixbelio28.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio28.TabIndex = 1010
        Me.Ixbelio28.Tag = "28"
        Me.Ixbelio28.Text = "0"
        Me.Ixbelio28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(6, 280)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(22, 21)
        Me.Label145.TabIndex = 1028
        Me.Label145.Text = "9"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio13
        '
        Me.Ixbelio13.BackColor = System.Drawing.Color.White
        Me.Ixbelio13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio13.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio13.Location = New System.Drawing.Point(34, 402)
        Me.Ixbelio13.Name = "Ixbelio13"
        Me.Ixbelio13.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio13.TabIndex = 1011
        Me.Ixbelio13.Tag = "13"
        Me.Ixbelio13.Text = "0"
        Me.Ixbelio13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.Location = New System.Drawing.Point(6, 248)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(22, 21)
        Me.Label147.TabIndex = 1027
        Me.Label147.Text = "8"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio29
        '
        Me.Ixbelio29.BackColor = System.Drawing.Color.White
        Me.Ixbelio29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio29.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio29.Location = New System.Drawing.Point(63, 402)
        Me.Ixbelio29.Name = "Ixbelio29"
        Me.Ixbelio29.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio29.TabIndex = 1012
        Me.Ixbelio29.Tag = "29"
        Me.Ixbelio29.Text = "0"
        Me.Ixbelio29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.Location = New System.Drawing.Point(6, 216)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(22, 21)
        Me.Label149.TabIndex = 1026
        Me.Label149.Text = "7"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio14
        '
        Me.Ixbelio14.BackColor = System.Drawing.Color.White
        Me.Ixbelio14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio14.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio14.Location = New System.Drawing.Point(34, 434)
        Me.Ixbelio14.Name = "Ixbelio14"
        Me.Ixbelio14.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio14.TabIndex = 1013
        Me.Ixbelio14.Tag = "14"
        Me.Ixbelio14.Text = "0"
        Me.Ixbelio14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(6, 184)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(22, 21)
        Me.Label151.TabIndex = 1025
        Me.Label151.Text = "6"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio30
        '
        Me.Ixbelio30.BackColor = System.Drawing.Color.White
        Me.Ixbelio30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio30.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio30.Location = New System.Drawing.Point(63, 434)
        Me.Ixbelio30.Name = "Ixbelio30"
        Me.Ixbelio30.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio30.TabIndex = 1014
        Me.Ixbelio30.Tag = "30"
        Me.Ixbelio30.Text = "0"
        Me.Ixbelio30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(6, 153)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(22, 21)
        Me.Label153.TabIndex = 1024
        Me.Label153.Text = "5"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio15
        '
        Me.Ixbelio15.BackColor = System.Drawing.Color.White
        Me.Ixbelio15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio15.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio15.Location = New System.Drawing.Point(34, 466)
        Me.Ixbelio15.Name = "Ixbelio15"
        Me.Ixbelio15.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio15.TabIndex = 1015
        Me.Ixbelio15.Tag = "15"
        Me.Ixbelio15.Text = "0"
        Me.Ixbelio15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(6, 121)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(22, 21)
        Me.Label155.TabIndex = 1023
        Me.Label155.Text = "4"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio31
        '
        Me.Ixbelio31.BackColor = System.Drawing.Color.White
        Me.Ixbelio31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio31.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio31.Location = New System.Drawing.Point(63, 466)
        Me.Ixbelio31.Name = "Ixbelio31"
        Me.Ixbelio31.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio31.TabIndex = 1016
        Me.Ixbelio31.Tag = "31"
        Me.Ixbelio31.Text = "0"
        Me.Ixbelio31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(6, 89)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(22, 21)
        Me.Label157.TabIndex = 1022
        Me.Label157.Text = "3"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio16
        '
        Me.Ixbelio16.BackColor = System.Drawing.Color.White
        Me.Ixbelio16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio16.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio16.Location = New System.Drawing.Point(34, 497)
        Me.Ixbelio16.Name = "Ixbelio16"
        Me.Ixbelio16.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio16.TabIndex = 1017
        Me.Ixbelio16.Tag = "16"
        Me.Ixbelio16.Text = "0"
        Me.Ixbelio16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(6, 58)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(22, 21)
        Me.Label159.TabIndex = 1021
        Me.Label159.Text = "2"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ixbelio32
        '
        Me.Ixbelio32.BackColor = System.Drawing.Color.White
        Me.Ixbelio32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ixbelio32.ContextMenuStrip = Me.GiveControl
        Me.Ixbelio32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ixbelio32.Location = New System.Drawing.Point(63, 497)
        Me.Ixbelio32.Name = "Ixbelio32"
        Me.Ixbelio32.Size = New System.Drawing.Size(23, 29)
        Me.Ixbelio32.TabIndex = 1018
        Me.Ixbelio32.Tag = "32"
        Me.Ixbelio32.Text = "0"
        Me.Ixbelio32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(6, 26)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(22, 21)
        Me.Label161.TabIndex = 1020
        Me.Label161.Text = "1"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label164)
        Me.GroupBox4.Controls.Add(Me.Override1)
        Me.GroupBox4.Controls.Add(Me.Label163)
        Me.GroupBox4.Controls.Add(Me.Override17)
        Me.GroupBox4.Controls.Add(Me.Label165)
        Me.GroupBox4.Controls.Add(Me.Override2)
        Me.GroupBox4.Controls.Add(Me.Label167)
        Me.GroupBox4.Controls.Add(Me.Override18)
        Me.GroupBox4.Controls.Add(Me.Label169)
        Me.GroupBox4.Controls.Add(Me.Override3)

    End Sub
End Class
