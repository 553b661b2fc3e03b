Partial Class frmoverview
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label72.Size = New System.Drawing.Size(22, 21)
        Me.Label72.TabIndex = 1048
        Me.Label72.Text = "29"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(901, 423)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 21)
        Me.Label73.TabIndex = 1047
        Me.Label73.Text = "28"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(901, 388)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(22, 21)
        Me.Label74.TabIndex = 1046
        Me.Label74.Text = "27"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(901, 353)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(22, 21)
        Me.Label76.TabIndex = 1045
        Me.Label76.Text = "26"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(901, 318)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(22, 21)
        Me.Label77.TabIndex = 1044
        Me.Label77.Text = "25"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(901, 283)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(22, 21)
        Me.Label78.TabIndex = 1043
        Me.Label78.Text = "24"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(901, 248)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(22, 21)
        Me.Label79.TabIndex = 1042
        Me.Label79.Text = "23"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(901, 213)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(22, 21)
        Me.Label80.TabIndex = 1041
        Me.Label80.Text = "22"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(901, 178)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(22, 21)
        Me.Label81.TabIndex = 1040
        Me.Label81.Text = "21"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(901, 143)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(22, 21)
        Me.Label82.TabIndex = 1039
        Me.Label82.Text = "20"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(901, 108)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(22, 21)
        Me.Label83.TabIndex = 1038
        Me.Label83.Text = "19"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(901, 73)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(22, 21)
        Me.Label84.TabIndex = 1037
        Me.Label84.Text = "18"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(901, 38)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(22, 21)
        Me.Label86.TabIndex = 1036
        Me.Label86.Text = "17"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sensor16
        '
        Me.Sensor16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor16.Location = New System.Drawing.Point(31, 564)
        Me.Sensor16.Name = "Sensor16"
        Me.Sensor16.Size = New System.Drawing.Size(71, 22)
        Me.Sensor16.TabIndex = 1067
        Me.Sensor16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor15
        '
        Me.Sensor15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor15.Location = New System.Drawing.Point(31, 529)
        Me.Sensor15.Name = "Sensor15"
        Me.Sensor15.Size = New System.Drawing.Size(71, 22)
        Me.Sensor15.TabIndex = 1066
        Me.Sensor15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor14
        '
        Me.Sensor14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor14.Location = New System.Drawing.Point(31, 494)
        Me.Sensor14.Name = "Sensor14"
        Me.Sensor14.Size = New System.Drawing.Size(71, 22)
        Me.Sensor14.TabIndex = 1065
        Me.Sensor14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor13
        '
        Me.Sensor13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor13.Location = New System.Drawing.Point(31, 459)
        Me.Sensor13.Name = "Sensor13"
        Me.Sensor13.Size = New System.Drawing.Size(71, 22)
        Me.Sensor13.TabIndex = 1064
        Me.Sensor13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor12
        '
        Me.Sensor12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor12.Location = New System.Drawing.Point(31, 424)
        Me.Sensor12.Name = "Sensor12"
        Me.Sensor12.Size = New System.Drawing.Size(71, 22)
        Me.Sensor12.TabIndex = 1063
        Me.Sensor12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor11
        '
        Me.Sensor11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor11.Location = New System.Drawing.Point(31, 389)
        Me.Sensor11.Name = "Sensor11"
        Me.Sensor11.Size = New System.Drawing.Size(71, 22)
        Me.Sensor11.TabIndex = 1062
        Me.Sensor11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor10
        '
        Me.Sensor10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor10.Location = New System.Drawing.Point(31, 354)
        Me.Sensor10.Name = "Sensor10"
        Me.Sensor10.Size = New System.Drawing.Size(71, 22)
        Me.Sensor10.TabIndex = 1061
        Me.Sensor10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor9
        '
        Me.Sensor9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor9.Location = New System.Drawing.Point(31, 319)
        Me.Sensor9.Name = "Sensor9"
        Me.Sensor9.Size = New System.Drawing.Size(71, 22)
        Me.Sensor9.TabIndex = 1060
        Me.Sensor9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor8
        '
        Me.Sensor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor8.Location = New System.Drawing.Point(31, 284)
        Me.Sensor8.Name = "Sensor8"
        Me.Sensor8.Size = New System.Drawing.Size(71, 22)
        Me.Sensor8.TabIndex = 1059
        Me.Sensor8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor7
        '
        Me.Sensor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor7.Location = New System.Drawing.Point(31, 249)
        Me.Sensor7.Name = "Sensor7"
        Me.Sensor7.Size = New System.Drawing.Size(71, 22)
        Me.Sensor7.TabIndex = 1058
        Me.Sensor7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor6
        '
        Me.Sensor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor6.Location = New System.Drawing.Point(31, 214)
        Me.Sensor6.Name = "Sensor6"
        Me.Sensor6.Size = New System.Drawing.Size(71, 22)
        Me.Sensor6.TabIndex = 1057
        Me.Sensor6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor5
        '
        Me.Sensor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor5.Location = New System.Drawing.Point(31, 179)
        Me.Sensor5.Name = "Sensor5"
        Me.Sensor5.Size = New System.Drawing.Size(71, 22)
        Me.Sensor5.TabIndex = 1056
        Me.Sensor5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor4
        '
        Me.Sensor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor4.Location = New System.Drawing.Point(31, 144)
        Me.Sensor4.Name = "Sensor4"
        Me.Sensor4.Size = New System.Drawing.Size(71, 22)
        Me.Sensor4.TabIndex = 1055
        Me.Sensor4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor3
        '
        Me.Sensor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor3.Location = New System.Drawing.Point(31, 109)
        Me.Sensor3.Name = "Sensor3"
        Me.Sensor3.Size = New System.Drawing.Size(71, 22)
        Me.Sensor3.TabIndex = 1054
        Me.Sensor3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor2
        '
        Me.Sensor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor2.Location = New System.Drawing.Point(31, 74)
        Me.Sensor2.Name = "Sensor2"
        Me.Sensor2.Size = New System.Drawing.Size(71, 22)
        Me.Sensor2.TabIndex = 1053
        Me.Sensor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor1
        '
        Me.Sensor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sensor1.Location = New System.Drawing.Point(31, 38)
        Me.Sensor1.Name = "Sensor1"
        Me.Sensor1.Size = New System.Drawing.Size(71, 22)
        Me.Sensor1.TabIndex = 1052
        Me.Sensor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 21)
        Me.Label11.TabIndex = 1068
        Me.Label11.Text = "Sensors:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(257, 595)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(158, 21)
        Me.Label12.TabIndex = 1069
        Me.Label12.Text = "Select Event to Trigger:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TriggerEvent
        '
        Me.TriggerEvent.DropDownWidth = 200
        Me.TriggerEvent.FormattingEnabled = True
        Me.TriggerEvent.Location = New System.Drawing.Point(412, 596)
        Me.TriggerEvent.Name = "TriggerEvent"
        Me.TriggerEvent.Size = New System.Drawing.Size(243, 21)
        Me.TriggerEvent.TabIndex = 1070
        Me.TriggerEvent.Text = "Do Nothing"
        '
        'TriggerAgain
        '
        Me.TriggerAgain.Location = New System.Drawing.Point(661, 593)
        Me.TriggerAgain.Name = "TriggerAgain"
        Me.TriggerAgain.Size = New System.Drawing.Size(128, 23)
        Me.TriggerAgain.TabIndex = 1071
        Me.TriggerAgain.Text = "Trigger Event"
        Me.TriggerAgain.UseVisualStyleBackColor = True
        '
        'DetailMap
        '
        Me.DetailMap.Location = New System.Drawing.Point(810, 593)
        Me.DetailMap.Name = "DetailMap"
        Me.DetailMap.Size = New System.Drawing.Size(113, 22)
        Me.DetailMap.TabIndex = 1118
        Me.DetailMap.Text = "Detail Map"
        Me.DetailMap.UseVisualStyleBackColor = True
        '
        'IxbelioOn
        '
        Me.IxbelioOn.BackColor = System.Drawing.Color.Blue
        Me.IxbelioOn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IxbelioOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioOn.ForeColor = System.Drawing.Color.White
        Me.IxbelioOn.Location = New System.Drawing.Point(444, 652)
        Me.IxbelioOn.Name = "IxbelioOn"
        Me.IxbelioOn.Size = New System.Drawing.Size(155, 19)
        Me.IxbelioOn.TabIndex = 1126
        Me.IxbelioOn.Text = "Ixbelio Relay On"
        Me.IxbelioOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReactorOn
        '
        Me.ReactorOn.BackColor = System.Drawing.Color.Red
        Me.ReactorOn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReactorOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorOn.Location = New System.Drawing.Point(605, 652)
        Me.ReactorOn.Name = "ReactorOn"
        Me.ReactorOn.Size = New System.Drawing.Size(155, 19)
        Me.ReactorOn.TabIndex = 1125
        Me.ReactorOn.Text = "Reactor Relay On"
        Me.ReactorOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXROn
        '
        Me.ProXROn.BackColor = System.Drawing.Color.Lime
        Me.ProXROn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProXROn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXROn.Location = New System.Drawing.Point(766, 652)
        Me.ProXROn.Name = "ProXROn"
        Me.ProXROn.Size = New System.Drawing.Size(155, 19)
        Me.ProXROn.TabIndex = 1124
        Me.ProXROn.Text = "ProXR Relay On"
        Me.ProXROn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(388, 681)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 18)
        Me.Label13.TabIndex = 1123
        Me.Label13.Text = "Color Key:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IxbelioControlled
        '
        Me.IxbelioControlled.BackColor = System.Drawing.Color.Navy
        Me.IxbelioControlled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IxbelioControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioControlled.ForeColor = System.Drawing.Color.White
        Me.IxbelioControlled.Location = New System.Drawing.Point(444, 629)
        Me.IxbelioControlled.Name = "IxbelioControlled"
        Me.IxbelioControlled.Size = New System.Drawing.Size(155, 19)
        Me.IxbelioControlled.TabIndex = 1122
        Me.IxbelioControlled.Text = "Ixbelio has Control of Relay"
        Me.IxbelioControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXRControlled
        '
        Me.ProXRControlled.BackColor = System.Drawing.Color.ForestGreen
        Me.ProXRControlled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProXRControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXRControlled.ForeColor = System.Drawing.Color.White
        Me.ProXRControlled.Location = New System.Drawing.Point(766, 629)
        Me.ProXRControlled.Name = "ProXRControlled"
        Me.ProXRControlled.Size = New System.Drawing.Size(155, 19)
        Me.ProXRControlled.TabIndex = 1120
        Me.ProXRControlled.Text = "ProXR has Control of Relay"
        Me.ProXRControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReactorControlled
        '
        Me.ReactorControlled.BackColor = System.Drawing.Color.DarkRed
        Me.ReactorControlled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReactorControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorControlled.ForeColor = System.Drawing.Color.White
        Me.ReactorControlled.Location = New System.Drawing.Point(605, 629)
        Me.ReactorControlled.Name = "ReactorControlled"
        Me.ReactorControlled.Size = New System.Drawing.Size(155, 19)
        Me.ReactorControlled.TabIndex = 1121
        Me.ReactorControlled.Text = "Reactor has Control of Relay"
        Me.ReactorControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskAND_Off
        '
        Me.MaskAND_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskAND_Off.Location = New System.Drawing.Point(11, 629)
        Me.MaskAND_Off.Name = "MaskAND_Off"
        Me.MaskAND_Off.Size = New System.Drawing.Size(210, 19)
        Me.MaskAND_Off.TabIndex = 1132
        Me.MaskAND_Off.Text = "Ixbelio AND Reactor Control this Relay"
        Me.MaskAND_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskAND_On
        '
        Me.MaskAND_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_On.ForeColor = System.Drawing.Color.White
        Me.MaskAND_On.Location = New System.Drawing.Point(11, 653)
        Me.MaskAND_On.Name = "MaskAND_On"
        Me.MaskAND_On.Size = New System.Drawing.Size(211, 19)
        Me.MaskAND_On.TabIndex = 1131
        Me.MaskAND_On.Text = "Ixbelio On + Reactor On = Relay On"
        Me.MaskAND_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskOR_Off
        '
        Me.MaskOR_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_Off.Location = New System.Drawing.Point(228, 629)
        Me.MaskOR_Off.Name = "MaskOR_Off"
        Me.MaskOR_Off.Size = New System.Drawing.Size(207, 19)
        Me.MaskOR_Off.TabIndex = 1134
        Me.MaskOR_Off.Text = "Ixbelio OR Reactor Control this Relay"
        Me.MaskOR_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskOR_On
        '
        Me.MaskOR_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_On.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_On.Location = New System.Drawing.Point(229, 653)
        Me.MaskOR_On.Name = "MaskOR_On"
        Me.MaskOR_On.Size = New System.Drawing.Size(207, 19)
        Me.MaskOR_On.TabIndex = 1133
        Me.MaskOR_On.Text = "Ixbelio On OR Reactor On = Relay On"
        Me.MaskOR_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(11, 619)
        Me.ProgressBar1.Maximum = 31
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(910, 10)
        Me.ProgressBar1.TabIndex = 1137
        Me.ProgressBar1.Visible = False
        '
        'frmoverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(931, 677)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.MaskOR_Off)
        Me.Controls.Add(Me.MaskOR_On)
        Me.Controls.Add(Me.MaskAND_Off)
        Me.Controls.Add(Me.MaskAND_On)
        Me.Controls.Add(Me.IxbelioOn)
        Me.Controls.Add(Me.ReactorOn)
        Me.Controls.Add(Me.ProXROn)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.IxbelioControlled)
        Me.Controls.Add(Me.ProXRControlled)
        Me.Controls.Add(Me.ReactorControlled)
        Me.Controls.Add(Me.DetailMap)
        Me.Controls.Add(Me.TriggerAgain)
        Me.Controls.Add(Me.TriggerEvent)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Sensor16)
        Me.Controls.Add(Me.Sensor15)
        Me.Controls.Add(Me.Sensor14)
        Me.Controls.Add(Me.Sensor13)
        Me.Controls.Add(Me.Sensor12)
        Me.Controls.Add(Me.Sensor11)
        Me.Controls.Add(Me.Sensor10)
        Me.Controls.Add(Me.Sensor9)
        Me.Controls.Add(Me.Sensor8)
        Me.Controls.Add(Me.Sensor7)
        Me.Controls.Add(Me.Sensor6)
        Me.Controls.Add(Me.Sensor5)
        Me.Controls.Add(Me.Sensor4)
        Me.Controls.Add(Me.Sensor3)
        Me.Controls.Add(Me.Sensor2)
        Me.Controls.Add(Me.Sensor1)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Relay32)
        Me.Controls.Add(Me.Relay16)
        Me.Controls.Add(Me.Relay31)
        Me.Controls.Add(Me.Relay15)
        Me.Controls.Add(Me.Relay30)
        Me.Controls.Add(Me.Relay14)
        Me.Controls.Add(Me.Relay29)
        Me.Controls.Add(Me.Relay13)
        Me.Controls.Add(Me.Relay28)
        Me.Controls.Add(Me.Relay12)
        Me.Controls.Add(Me.Relay27)
        Me.Controls.Add(Me.Relay11)
        Me.Controls.Add(Me.Relay26)
        Me.Controls.Add(Me.Relay10)
        Me.Controls.Add(Me.Relay25)
        Me.Controls.Add(Me.Relay9)
        Me.Controls.Add(Me.Relay24)
        Me.Controls.Add(Me.Relay8)
        Me.Controls.Add(Me.Relay23)
        Me.Controls.Add(Me.Relay7)
        Me.Controls.Add(Me.Relay22)
        Me.Controls.Add(Me.Relay6)
        Me.Controls.Add(Me.Relay21)
        Me.Controls.Add(Me.Relay5)
        Me.Controls.Add(Me.Relay20)
        Me.Controls.Add(Me.Relay4)
        Me.Controls.Add(Me.Relay19)
        Me.Controls.Add(Me.Relay3)
        Me.Controls.Add(Me.Relay18)
        Me.Controls.Add(Me.Relay2)
        Me.Controls.Add(Me.Relay17)
        Me.Controls.Add(Me.Relay1)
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
        Me.Controls.Add(Me.CurrentTime1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label155)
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
        Me.Controls.Add(Me.TestUp12)
        Me.Controls.Add(Me.TestDown12)
        Me.Controls.Add(Me.CounterRaw12)
        Me.Controls.Add(Me.B0_12)
        Me.Controls.Add(Me.B1_12)
        Me.Controls.Add(Me.B2_12)
        Me.Controls.Add(Me.B3_12)
        Me.Controls.Add(Me.B4_12)
        Me.Controls.Add(Me.B5_12)
        Me.Controls.Add(Me.B6_12)
        Me.Controls.Add(Me.B7_12)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.TestUp11)
        Me.Controls.Add(Me.TestDown11)
        Me.Controls.Add(Me.CounterRaw11)
        Me.Controls.Add(Me.B0_11)
        Me.Controls.Add(Me.B1_11)
        Me.Controls.Add(Me.B2_11)
        Me.Controls.Add(Me.B3_11)
        Me.Controls.Add(Me.B4_11)
        Me.Controls.Add(Me.B5_11)
        Me.Controls.Add(Me.B6_11)
        Me.Controls.Add(Me.B7_11)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.TestUp10)
        Me.Controls.Add(Me.TestDown10)
        Me.Controls.Add(Me.CounterRaw10)
        Me.Controls.Add(Me.B0_10)
        Me.Controls.Add(Me.B1_10)
        Me.Controls.Add(Me.B2_10)
        Me.Controls.Add(Me.B3_10)
        Me.Controls.Add(Me.B4_10)
        Me.Controls.Add(Me.B5_10)
        Me.Controls.Add(Me.B6_10)
        Me.Controls.Add(Me.B7_10)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.TestUp9)
        Me.Controls.Add(Me.TestDown9)
        Me.Controls.Add(Me.CounterRaw9)
        Me.Controls.Add(Me.B0_9)
        Me.Controls.Add(Me.B1_9)
        Me.Controls.Add(Me.B2_9)
        Me.Controls.Add(Me.B3_9)
        Me.Controls.Add(Me.B4_9)
        Me.Controls.Add(Me.B5_9)
        Me.Controls.Add(Me.B6_9)
        Me.Controls.Add(Me.B7_9)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.TestUp8)
        Me.Controls.Add(Me.TestDown8)
        Me.Controls.Add(Me.CounterRaw8)
        Me.Controls.Add(Me.B0_8)
        Me.Controls.Add(Me.B1_8)
        Me.Controls.Add(Me.B2_8)
        Me.Controls.Add(Me.B3_8)
        Me.Controls.Add(Me.B4_8)
        Me.Controls.Add(Me.B5_8)
        Me.Controls.Add(Me.B6_8)
        Me.Controls.Add(Me.B7_8)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.TestUp7)
        Me.Controls.Add(Me.TestDown7)
        Me.Controls.Add(Me.CounterRaw7)
        Me.Controls.Add(Me.B0_7)
        Me.Controls.Add(Me.B1_7)
        Me.Controls.Add(Me.B2_7)
        Me.Controls.Add(Me.B3_7)
        Me.Controls.Add(Me.B4_7)
        Me.Controls.Add(Me.B5_7)
        Me.Controls.Add(Me.B6_7)
        Me.Controls.Add(Me.B7_7)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TestUp6)
        Me.Controls.Add(Me.TestDown6)
        Me.Controls.Add(Me.CounterRaw6)
        Me.Controls.Add(Me.B0_6)
        Me.Controls.Add(Me.B1_6)
        Me.Controls.Add(Me.B2_6)
        Me.Controls.Add(Me.B3_6)
        Me.Controls.Add(Me.B4_6)
        Me.Controls.Add(Me.B5_6)
        Me.Controls.Add(Me.B6_6)
        Me.Controls.Add(Me.B7_6)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TestUp5)
        Me.Controls.Add(Me.TestDown5)
        Me.Controls.Add(Me.CounterRaw5)
        Me.Controls.Add(Me.B0_5)
        Me.Controls.Add(Me.B1_5)
        Me.Controls.Add(Me.B2_5)
        Me.Controls.Add(Me.B3_5)
        Me.Controls.Add(Me.B4_5)
        Me.Controls.Add(Me.B5_5)
        Me.Controls.Add(Me.B6_5)
        Me.Controls.Add(Me.B7_5)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TestUp4)
        Me.Controls.Add(Me.TestDown4)
        Me.Controls.Add(Me.CounterRaw4)
        Me.Controls.Add(Me.B0_4)
        Me.Controls.Add(Me.B1_4)
        Me.Controls.Add(Me.B2_4)
        Me.Controls.Add(Me.B3_4)
        Me.Controls.Add(Me.B4_4)
        Me.Controls.Add(Me.B5_4)
        Me.Controls.Add(Me.B6_4)
        Me.Controls.Add(Me.B7_4)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TestUp3)
        Me.Controls.Add(Me.TestDown3)
        Me.Controls.Add(Me.CounterRaw3)
        Me.Controls.Add(Me.B0_3)
        Me.Controls.Add(Me.B1_3)
        Me.Controls.Add(Me.B2_3)
        Me.Controls.Add(Me.B3_3)
        Me.Controls.Add(Me.B4_3)
        Me.Controls.Add(Me.B5_3)
        Me.Controls.Add(Me.B6_3)
        Me.Controls.Add(Me.B7_3)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TestUp2)
        Me.Controls.Add(Me.TestDown2)
        Me.Controls.Add(Me.CounterRaw2)
        Me.Controls.Add(Me.B0_2)
        Me.Controls.Add(Me.B1_2)
        Me.Controls.Add(Me.B2_2)
        Me.Controls.Add(Me.B3_2)
        Me.Controls.Add(Me.B4_2)
        Me.Controls.Add(Me.B5_2)
        Me.Controls.Add(Me.B6_2)
        Me.Controls.Add(Me.B7_2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TestUp1)
        Me.Controls.Add(Me.TestDown1)
        Me.Controls.Add(Me.CounterRaw1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.B0_1)
        Me.Controls.Add(Me.B1_1)
        Me.Controls.Add(Me.B2_1)
        Me.Controls.Add(Me.B3_1)
        Me.Controls.Add(Me.B4_1)
        Me.Controls.Add(Me.B5_1)
        Me.Controls.Add(Me.B6_1)
        Me.Controls.Add(Me.B7_1)
        Me.Controls.Add(Me.B7)
        Me.Controls.Add(Me.Events)
        Me.Controls.Add(Me.LinkLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmoverview"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fusion Reactor: Overview"
        Me.GiveControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
