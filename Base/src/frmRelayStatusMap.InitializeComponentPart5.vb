Imports NCD.Intelligent_Devices
Imports System.Net.Sockets
Imports System.Math
Partial Public Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ProXR17.Name = "ProXR17"
        Me.ProXR17.Size = New System.Drawing.Size(23, 29)
        Me.ProXR17.TabIndex = 988
        Me.ProXR17.Tag = "17"
        Me.ProXR17.Text = "0"
        Me.ProXR17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(92, 470)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 21)
        Me.Label7.TabIndex = 1050
        Me.Label7.Text = "31"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 530)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 29)
        Me.Label9.TabIndex = 1019
        Me.Label9.Text = "ProXR has Highest Priority"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR2
        '
        Me.ProXR2.BackColor = System.Drawing.Color.White
        Me.ProXR2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR2.ContextMenuStrip = Me.GiveControl
        Me.ProXR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR2.Location = New System.Drawing.Point(35, 53)
        Me.ProXR2.Name = "ProXR2"
        Me.ProXR2.Size = New System.Drawing.Size(23, 29)
        Me.ProXR2.TabIndex = 989
        Me.ProXR2.Tag = "2"
        Me.ProXR2.Text = "0"
        Me.ProXR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(92, 439)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(22, 21)
        Me.Label13.TabIndex = 1049
        Me.Label13.Text = "30"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR18
        '
        Me.ProXR18.BackColor = System.Drawing.Color.White
        Me.ProXR18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR18.ContextMenuStrip = Me.GiveControl
        Me.ProXR18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR18.Location = New System.Drawing.Point(63, 53)
        Me.ProXR18.Name = "ProXR18"
        Me.ProXR18.Size = New System.Drawing.Size(23, 29)
        Me.ProXR18.TabIndex = 990
        Me.ProXR18.Tag = "18"
        Me.ProXR18.Text = "0"
        Me.ProXR18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(92, 407)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(22, 21)
        Me.Label17.TabIndex = 1048
        Me.Label17.Text = "29"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR3
        '
        Me.ProXR3.BackColor = System.Drawing.Color.White
        Me.ProXR3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR3.ContextMenuStrip = Me.GiveControl
        Me.ProXR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR3.Location = New System.Drawing.Point(35, 84)
        Me.ProXR3.Name = "ProXR3"
        Me.ProXR3.Size = New System.Drawing.Size(23, 29)
        Me.ProXR3.TabIndex = 991
        Me.ProXR3.Tag = "3"
        Me.ProXR3.Text = "0"
        Me.ProXR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(92, 375)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(22, 21)
        Me.Label21.TabIndex = 1047
        Me.Label21.Text = "28"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR19
        '
        Me.ProXR19.BackColor = System.Drawing.Color.White
        Me.ProXR19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR19.ContextMenuStrip = Me.GiveControl
        Me.ProXR19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR19.Location = New System.Drawing.Point(63, 84)
        Me.ProXR19.Name = "ProXR19"
        Me.ProXR19.Size = New System.Drawing.Size(23, 29)
        Me.ProXR19.TabIndex = 992
        Me.ProXR19.Tag = "19"
        Me.ProXR19.Text = "0"
        Me.ProXR19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(92, 344)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 21)
        Me.Label25.TabIndex = 1046
        Me.Label25.Text = "27"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR4
        '
        Me.ProXR4.BackColor = System.Drawing.Color.White
        Me.ProXR4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR4.ContextMenuStrip = Me.GiveControl
        Me.ProXR4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR4.Location = New System.Drawing.Point(35, 116)
        Me.ProXR4.Name = "ProXR4"
        Me.ProXR4.Size = New System.Drawing.Size(23, 29)
        Me.ProXR4.TabIndex = 993
        Me.ProXR4.Tag = "4"
        Me.ProXR4.Text = "0"
        Me.ProXR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(92, 312)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 21)
        Me.Label29.TabIndex = 1045
        Me.Label29.Text = "26"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR20
        '
        Me.ProXR20.BackColor = System.Drawing.Color.White
        Me.ProXR20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR20.ContextMenuStrip = Me.GiveControl
        Me.ProXR20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR20.Location = New System.Drawing.Point(63, 116)
        Me.ProXR20.Name = "ProXR20"
        Me.ProXR20.Size = New System.Drawing.Size(23, 29)
        Me.ProXR20.TabIndex = 994
        Me.ProXR20.Tag = "20"
        Me.ProXR20.Text = "0"
        Me.ProXR20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(92, 280)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(22, 21)
        Me.Label33.TabIndex = 1044
        Me.Label33.Text = "25"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR5
        '
        Me.ProXR5.BackColor = System.Drawing.Color.White
        Me.ProXR5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR5.ContextMenuStrip = Me.GiveControl
        Me.ProXR5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR5.Location = New System.Drawing.Point(35, 148)
        Me.ProXR5.Name = "ProXR5"
        Me.ProXR5.Size = New System.Drawing.Size(23, 29)
        Me.ProXR5.TabIndex = 995
        Me.ProXR5.Tag = "5"
        Me.ProXR5.Text = "0"
        Me.ProXR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(92, 248)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 21)
        Me.Label37.TabIndex = 1043
        Me.Label37.Text = "24"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR21
        '
        Me.ProXR21.BackColor = System.Drawing.Color.White
        Me.ProXR21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR21.ContextMenuStrip = Me.GiveControl
        Me.ProXR21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR21.Location = New System.Drawing.Point(63, 148)
        Me.ProXR21.Name = "ProXR21"
        Me.ProXR21.Size = New System.Drawing.Size(23, 29)
        Me.ProXR21.TabIndex = 996
        Me.ProXR21.Tag = "21"
        Me.ProXR21.Text = "0"
        Me.ProXR21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(92, 216)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(22, 21)
        Me.Label41.TabIndex = 1042
        Me.Label41.Text = "23"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR6
        '
        Me.ProXR6.BackColor = System.Drawing.Color.White
        Me.ProXR6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR6.ContextMenuStrip = Me.GiveControl
        Me.ProXR6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR6.Location = New System.Drawing.Point(35, 180)
        Me.ProXR6.Name = "ProXR6"
        Me.ProXR6.Size = New System.Drawing.Size(23, 29)
        Me.ProXR6.TabIndex = 997
        Me.ProXR6.Tag = "6"
        Me.ProXR6.Text = "0"
        Me.ProXR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(92, 184)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(22, 21)
        Me.Label45.TabIndex = 1041
        Me.Label45.Text = "22"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR22
        '
        Me.ProXR22.BackColor = System.Drawing.Color.White
        Me.ProXR22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR22.ContextMenuStrip = Me.GiveControl
        Me.ProXR22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR22.Location = New System.Drawing.Point(63, 180)
        Me.ProXR22.Name = "ProXR22"
        Me.ProXR22.Size = New System.Drawing.Size(23, 29)
        Me.ProXR22.TabIndex = 998
        Me.ProXR22.Tag = "22"
        Me.ProXR22.Text = "0"
        Me.ProXR22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(92, 153)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(22, 21)
        Me.Label49.TabIndex = 1040
        Me.Label49.Text = "21"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR7
        '
        Me.ProXR7.BackColor = System.Drawing.Color.White
        Me.ProXR7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR7.ContextMenuStrip = Me.GiveControl
        Me.ProXR7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR7.Location = New System.Drawing.Point(35, 211)
        Me.ProXR7.Name = "ProXR7"
        Me.ProXR7.Size = New System.Drawing.Size(23, 29)
        Me.ProXR7.TabIndex = 999
        Me.ProXR7.Tag = "7"
        Me.ProXR7.Text = "0"
        Me.ProXR7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(92, 121)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(22, 21)
        Me.Label85.TabIndex = 1039
        Me.Label85.Text = "20"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR23
        '
        Me.ProXR23.BackColor = System.Drawing.Color.White
        Me.ProXR23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR23.ContextMenuStrip = Me.GiveControl
        Me.ProXR23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR23.Location = New System.Drawing.Point(63, 211)
        Me.ProXR23.Name = "ProXR23"
        Me.ProXR23.Size = New System.Drawing.Size(23, 29)
        Me.ProXR23.TabIndex = 1000
        Me.ProXR23.Tag = "23"
        Me.ProXR23.Text = "0"
        Me.ProXR23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(92, 89)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(22, 21)
        Me.Label90.TabIndex = 1038
        Me.Label90.Text = "19"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR8
        '
        Me.ProXR8.BackColor = System.Drawing.Color.White
        Me.ProXR8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR8.ContextMenuStrip = Me.GiveControl
        Me.ProXR8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR8.Location = New System.Drawing.Point(35, 243)
        Me.ProXR8.Name = "ProXR8"
        Me.ProXR8.Size = New System.Drawing.Size(23, 29)
        Me.ProXR8.TabIndex = 1001
        Me.ProXR8.Tag = "8"
        Me.ProXR8.Text = "0"
        Me.ProXR8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(92, 58)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(22, 21)
        Me.Label94.TabIndex = 1037
        Me.Label94.Text = "18"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR24
        '
        Me.ProXR24.BackColor = System.Drawing.Color.White
        Me.ProXR24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR24.ContextMenuStrip = Me.GiveControl
        Me.ProXR24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR24.Location = New System.Drawing.Point(63, 243)
        Me.ProXR24.Name = "ProXR24"
        Me.ProXR24.Size = New System.Drawing.Size(23, 29)
        Me.ProXR24.TabIndex = 1002
        Me.ProXR24.Tag = "24"
        Me.ProXR24.Text = "0"
        Me.ProXR24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(92, 26)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(22, 21)
        Me.Label98.TabIndex = 1036
        Me.Label98.Text = "17"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR9
        '
        Me.ProXR9.BackColor = System.Drawing.Color.White
        Me.ProXR9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR9.ContextMenuStrip = Me.GiveControl
        Me.ProXR9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR9.Location = New System.Drawing.Point(35, 275)
        Me.ProXR9.Name = "ProXR9"
        Me.ProXR9.Size = New System.Drawing.Size(23, 29)
        Me.ProXR9.TabIndex = 1003
        Me.ProXR9.Tag = "9"
        Me.ProXR9.Text = "0"
        Me.ProXR9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(6, 502)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(22, 21)
        Me.Label102.TabIndex = 1035
        Me.Label102.Text = "16"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR25
        '
        Me.ProXR25.BackColor = System.Drawing.Color.White
        Me.ProXR25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR25.ContextMenuStrip = Me.GiveControl
        Me.ProXR25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR25.Location = New System.Drawing.Point(63, 275)
        Me.ProXR25.Name = "ProXR25"
        Me.ProXR25.Size = New System.Drawing.Size(23, 29)
        Me.ProXR25.TabIndex = 1004
        Me.ProXR25.Tag = "25"
        Me.ProXR25.Text = "0"
        Me.ProXR25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(6, 470)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(22, 21)
        Me.Label106.TabIndex = 1034
        Me.Label106.Text = "15"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR10
        '
        Me.ProXR10.BackColor = System.Drawing.Color.White
        Me.ProXR10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR10.ContextMenuStrip = Me.GiveControl
        Me.ProXR10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR10.Location = New System.Drawing.Point(35, 306)
        Me.ProXR10.Name = "ProXR10"
        Me.ProXR10.Size = New System.Drawing.Size(23, 29)
        Me.ProXR10.TabIndex = 1005
        Me.ProXR10.Tag = "10"
        Me.ProXR10.Text = "0"
        Me.ProXR10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(6, 439)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(22, 21)
        Me.Label110.TabIndex = 1033
        Me.Label110.Text = "14"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR26
        '
        Me.ProXR26.BackColor = System.Drawing.Color.White
        Me.ProXR26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR26.ContextMenuStrip = Me.GiveControl
        Me.ProXR26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR26.Location = New System.Drawing.Point(63, 306)
        Me.ProXR26.Name = "ProXR26"
        Me.ProXR26.Size = New System.Drawing.Size(23, 29)
        Me.ProXR26.TabIndex = 1006
        Me.ProXR26.Tag = "26"
        Me.ProXR26.Text = "0"
        Me.ProXR26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(6, 407)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(22, 21)
        Me.Label114.TabIndex = 1032
        Me.Label114.Text = "13"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR11
        '
        Me.ProXR11.BackColor = System.Drawing.Color.White
        Me.ProXR11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR11.ContextMenuStrip = Me.GiveControl
        Me.ProXR11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR11.Location = New System.Drawing.Point(35, 338)
        Me.ProXR11.Name = "ProXR11"
        Me.ProXR11.Size = New System.Drawing.Size(23, 29)
        Me.ProXR11.TabIndex = 1007
        Me.ProXR11.Tag = "11"
        Me.ProXR11.Text = "0"
        Me.ProXR11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(6, 375)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(22, 21)
        Me.Label118.TabIndex = 1031
        Me.Label118.Text = "12"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR27
        '
        Me.ProXR27.BackColor = System.Drawing.Color.White
        Me.ProXR27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR27.ContextMenuStrip = Me.GiveControl
        Me.ProXR27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR27.Location = New System.Drawing.Point(63, 338)
        Me.ProXR27.Name = "ProXR27"
        Me.ProXR27.Size = New System.Drawing.Size(23, 29)
        Me.ProXR27.TabIndex = 1008
        Me.ProXR27.Tag = "27"
        Me.ProXR27.Text = "0"
        Me.ProXR27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(6, 344)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(22, 21)
        Me.Label122.TabIndex = 1030
        Me.Label122.Text = "11"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR12
        '
        Me.ProXR12.BackColor = System.Drawing.Color.White
        Me.ProXR12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR12.ContextMenuStrip = Me.GiveControl
        Me.ProXR12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR12.Location = New System.Drawing.Point(35, 370)
        Me.ProXR12.Name = "ProXR12"
        Me.ProXR12.Size = New System.Drawing.Size(23, 29)
        Me.ProXR12.TabIndex = 1009
        Me.ProXR12.Tag = "12"
        Me.ProXR12.Text = "0"
        Me.ProXR12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(6, 312)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(22, 21)
        Me.Label126.TabIndex = 1029
        Me.Label126.Text = "10"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR28
        '
        Me.ProXR28.BackColor = System.Drawing.Color.White
        Me.ProXR28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR28.ContextMenuStrip = Me.GiveControl
        Me.ProXR28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR28.Location = New System.Drawing.Point(63, 370)
        Me.ProXR28.Name = "ProXR28"
        Me.ProXR28.Size = New System.Drawing.Size(23, 29)
        Me.ProXR28.TabIndex = 1010
        Me.ProXR28.Tag = "28"
        Me.ProXR28.Text = "0"
        Me.ProXR28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(6, 280)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(22, 21)
        Me.Label130.TabIndex = 1028
        Me.Label130.Text = "9"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR13
        '
        Me.ProXR13.BackColor = System.Drawing.Color.White
        Me.ProXR13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR13.ContextMenuStrip = Me.GiveControl
        Me.ProXR13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR13.Location = New System.Drawing.Point(35, 402)
        Me.ProXR13.Name = "ProXR13"
        Me.ProXR13.Size = New System.Drawing.Size(23, 29)
        Me.ProXR13.TabIndex = 1011
        Me.ProXR13.Tag = "13"
        Me.ProXR13.Text = "0"
        Me.ProXR13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(6, 248)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(22, 21)
        Me.Label134.TabIndex = 1027
        Me.Label134.Text = "8"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR29
        '
        Me.ProXR29.BackColor = System.Drawing.Color.White
        Me.ProXR29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR29.ContextMenuStrip = Me.GiveControl
        Me.ProXR29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR29.Location = New System.Drawing.Point(63, 402)
        Me.ProXR29.Name = "ProXR29"
        Me.ProXR29.Size = New System.Drawing.Size(23, 29)
        Me.ProXR29.TabIndex = 1012
        Me.ProXR29.Tag = "29"
        Me.ProXR29.Text = "0"
        Me.ProXR29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(6, 216)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(22, 21)
        Me.Label138.TabIndex = 1026
        Me.Label138.Text = "7"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR14
        '
        Me.ProXR14.BackColor = System.Drawing.Color.White
        Me.ProXR14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR14.ContextMenuStrip = Me.GiveControl
        Me.ProXR14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR14.Location = New System.Drawing.Point(35, 434)
        Me.ProXR14.Name = "ProXR14"
        Me.ProXR14.Size = New System.Drawing.Size(23, 29)
        Me.ProXR14.TabIndex = 1013
        Me.ProXR14.Tag = "14"
        Me.ProXR14.Text = "0"
        Me.ProXR14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.Location = New System.Drawing.Point(6, 184)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(22, 21)
        Me.Label142.TabIndex = 1025
        Me.Label142.Text = "6"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR30
        '
        Me.ProXR30.BackColor = System.Drawing.Color.White
        Me.ProXR30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR30.ContextMenuStrip = Me.GiveControl
        Me.ProXR30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR30.Location = New System.Drawing.Point(63, 434)
        Me.ProXR30.Name = "ProXR30"
        Me.ProXR30.Size = New System.Drawing.Size(23, 29)
        Me.ProXR30.TabIndex = 1014
        Me.ProXR30.Tag = "30"
        Me.ProXR30.Text = "0"
        Me.ProXR30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.Location = New System.Drawing.Point(6, 153)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(22, 21)
        Me.Label146.TabIndex = 1024
        Me.Label146.Text = "5"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR15
        '
        Me.ProXR15.BackColor = System.Drawing.Color.White
        Me.ProXR15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR15.ContextMenuStrip = Me.GiveControl
        Me.ProXR15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR15.Location = New System.Drawing.Point(35, 466)
        Me.ProXR15.Name = "ProXR15"
        Me.ProXR15.Size = New System.Drawing.Size(23, 29)
        Me.ProXR15.TabIndex = 1015
        Me.ProXR15.Tag = "15"
        Me.ProXR15.Text = "0"
        Me.ProXR15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.Location = New System.Drawing.Point(6, 121)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(22, 21)
        Me.Label150.TabIndex = 1023
        Me.Label150.Text = "4"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR31
        '
        Me.ProXR31.BackColor = System.Drawing.Color.White
        Me.ProXR31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR31.ContextMenuStrip = Me.GiveControl
        Me.ProXR31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR31.Location = New System.Drawing.Point(63, 466)
        Me.ProXR31.Name = "ProXR31"
        Me.ProXR31.Size = New System.Drawing.Size(23, 29)
        Me.ProXR31.TabIndex = 1016
        Me.ProXR31.Tag = "31"
        Me.ProXR31.Text = "0"
        Me.ProXR31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(6, 89)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(22, 21)
        Me.Label154.TabIndex = 1022
        Me.Label154.Text = "3"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR16
        '
        Me.ProXR16.BackColor = System.Drawing.Color.White
        Me.ProXR16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR16.ContextMenuStrip = Me.GiveControl
        Me.ProXR16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR16.Location = New System.Drawing.Point(35, 497)
        Me.ProXR16.Name = "ProXR16"
        Me.ProXR16.Size = New System.Drawing.Size(23, 29)
        Me.ProXR16.TabIndex = 1017
        Me.ProXR16.Tag = "16"
        Me.ProXR16.Text = "0"
        Me.ProXR16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(6, 58)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(22, 21)
        Me.Label158.TabIndex = 1021
        Me.Label158.Text = "2"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXR32
        '
        Me.ProXR32.BackColor = System.Drawing.Color.White
        Me.ProXR32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXR32.ContextMenuStrip = Me.GiveControl
        Me.ProXR32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXR32.Location = New System.Drawing.Point(63, 497)
        Me.ProXR32.Name = "ProXR32"
        Me.ProXR32.Size = New System.Drawing.Size(23, 29)
        Me.ProXR32.TabIndex = 1018
        Me.ProXR32.Tag = "32"
        Me.ProXR32.Text = "0"
        Me.ProXR32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(6, 26)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(22, 21)
        Me.Label162.TabIndex = 1020
        Me.Label162.Text = "1"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXROn
        '
        Me.ProXROn.BackColor = System.Drawing.Color.Lime
        Me.ProXROn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXROn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXROn.Location = New System.Drawing.Point(626, 463)
        Me.ProXROn.Name = "ProXROn"
        Me.ProXROn.Size = New System.Drawing.Size(200, 19)
        Me.ProXROn.TabIndex = 1117
        Me.ProXROn.Text = "ProXR Relay On"
        Me.ProXROn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReactorOn
        '
        Me.ReactorOn.BackColor = System.Drawing.Color.Red
        Me.ReactorOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReactorOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorOn.Location = New System.Drawing.Point(626, 421)
        Me.ReactorOn.Name = "ReactorOn"
        Me.ReactorOn.Size = New System.Drawing.Size(200, 19)
        Me.ReactorOn.TabIndex = 1118
        Me.ReactorOn.Text = "Reactor Relay On"
        Me.ReactorOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IxbelioOn
        '
        Me.IxbelioOn.BackColor = System.Drawing.Color.Blue
        Me.IxbelioOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioOn.ForeColor = System.Drawing.Color.White
        Me.IxbelioOn.Location = New System.Drawing.Point(626, 379)
        Me.IxbelioOn.Name = "IxbelioOn"
        Me.IxbelioOn.Size = New System.Drawing.Size(200, 19)
        Me.IxbelioOn.TabIndex = 1119
        Me.IxbelioOn.Text = "Ixbelio Relay On"
        Me.IxbelioOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(257, 615)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(428, 16)
        Me.Label5.TabIndex = 1120
        Me.Label5.Text = "HINT: Right-Click on Relay Boxes to Re-Assign Priorities and Change Activation Method"
        '
        'MaskOR_On
        '
        Me.MaskOR_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_On.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_On.Location = New System.Drawing.Point(626, 505)
        Me.MaskOR_On.Name = "MaskOR_On"
        Me.MaskOR_On.Size = New System.Drawing.Size(200, 19)
        Me.MaskOR_On.TabIndex = 1122
        Me.MaskOR_On.Text = "Ixbelio On OR Reactor On = Relay On"
        Me.MaskOR_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskAND_On
        '
        Me.MaskAND_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_On.ForeColor = System.Drawing.Color.White
        Me.MaskAND_On.Location = New System.Drawing.Point(626, 547)
        Me.MaskAND_On.Name = "MaskAND_On"
        Me.MaskAND_On.Size = New System.Drawing.Size(200, 19)
        Me.MaskAND_On.TabIndex = 1123
        Me.MaskAND_On.Text = "Ixbelio On + Reactor On = Relay On"
        Me.MaskAND_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskOR_Off
        '
        Me.MaskOR_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_Off.Location = New System.Drawing.Point(626, 484)
        Me.MaskOR_Off.Name = "MaskOR_Off"
        Me.MaskOR_Off.Size = New System.Drawing.Size(200, 19)
        Me.MaskOR_Off.TabIndex = 1131
        Me.MaskOR_Off.Text = "Ixbelio OR Reactor Control this Relay"
        Me.MaskOR_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskAND_Off
        '
        Me.MaskAND_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskAND_Off.Location = New System.Drawing.Point(626, 526)
        Me.MaskAND_Off.Name = "MaskAND_Off"
        Me.MaskAND_Off.Size = New System.Drawing.Size(200, 19)
        Me.MaskAND_Off.TabIndex = 1130
        Me.MaskAND_Off.Text = "Ixbelio AND Reactor Control this Relay"
        Me.MaskAND_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OverrideController
        '
        Me.OverrideController.Location = New System.Drawing.Point(7, 573)
        Me.OverrideController.Name = "OverrideController"
        Me.OverrideController.Size = New System.Drawing.Size(234, 23)
        Me.OverrideController.TabIndex = 1132
        Me.OverrideController.Text = "Complete Override Controller"
        Me.OverrideController.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(258, 593)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(426, 19)
        Me.Label1.TabIndex = 1133
        Me.Label1.Tag = "7"
        Me.Label1.Text = "This Control Panel Alters the Power-Up Default State of Relays!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(254, 570)
        Me.ProgressBar1.Maximum = 31
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(572, 20)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 1134
        Me.ProgressBar1.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RSSI_Text)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.RSSI)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Flag8)
        Me.GroupBox6.Controls.Add(Me.Flag1)
        Me.GroupBox6.Controls.Add(Me.Flag2)
        Me.GroupBox6.Controls.Add(Me.Label88)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Flag7)
        Me.GroupBox6.Controls.Add(Me.Flag3)
        Me.GroupBox6.Controls.Add(Me.Flag4)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Flag5)
        Me.GroupBox6.Controls.Add(Me.Flag6)
        Me.GroupBox6.Location = New System.Drawing.Point(626, 6)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
    End Sub

End Class
