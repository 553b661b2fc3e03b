Partial Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(4, 121)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(22, 21)
        Me.Label64.TabIndex = 1023
        Me.Label64.Text = "4"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label66
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(4, 89)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 21)
        Me.Label66.TabIndex = 1022
        Me.Label66.Text = "3"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label67
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(4, 58)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 21)
        Me.Label67.TabIndex = 1021
        Me.Label67.Text = "2"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label68
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(4, 26)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 21)
        Me.Label68.TabIndex = 1020
        Me.Label68.Text = "1"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label69
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(90, 502)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(22, 21)
        Me.Label69.TabIndex = 1051
        Me.Label69.Text = "32"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label70
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(90, 470)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(22, 21)
        Me.Label70.TabIndex = 1050
        Me.Label70.Text = "31"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label71
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(90, 439)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 21)
        Me.Label71.TabIndex = 1049
        Me.Label71.Text = "30"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label72
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(90, 407)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 21)
        Me.Label72.TabIndex = 1048
        Me.Label72.Text = "29"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label73
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(90, 375)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 21)
        Me.Label73.TabIndex = 1047
        Me.Label73.Text = "28"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label74
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(90, 344)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(22, 21)
        Me.Label74.TabIndex = 1046
        Me.Label74.Text = "27"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label76
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(90, 312)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(22, 21)
        Me.Label76.TabIndex = 1045
        Me.Label76.Text = "26"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label77
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(90, 280)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(22, 21)
        Me.Label77.TabIndex = 1044
        Me.Label77.Text = "25"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label78
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(90, 248)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(22, 21)
        Me.Label78.TabIndex = 1043
        Me.Label78.Text = "24"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label79
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(90, 216)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(22, 21)
        Me.Label79.TabIndex = 1042
        Me.Label79.Text = "23"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label80
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(90, 184)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(22, 21)
        Me.Label80.TabIndex = 1041
        Me.Label80.Text = "22"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label81
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(90, 153)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(22, 21)
        Me.Label81.TabIndex = 1040
        Me.Label81.Text = "21"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label82
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(90, 121)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(22, 21)
        Me.Label82.TabIndex = 1039
        Me.Label82.Text = "20"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label83
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(90, 89)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(22, 21)
        Me.Label83.TabIndex = 1038
        Me.Label83.Text = "19"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label84
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(90, 58)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(22, 21)
        Me.Label84.TabIndex = 1037
        Me.Label84.Text = "18"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label86
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(90, 26)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(22, 21)
        Me.Label86.TabIndex = 1036
        Me.Label86.Text = "17"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.Relay1)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Relay17)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Relay2)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Relay18)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Relay3)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.Relay19)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Relay4)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Relay20)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Relay5)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Relay21)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.Relay6)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Relay22)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.Relay7)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.Relay23)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.Relay8)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Relay24)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Relay9)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Relay25)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Relay10)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Relay26)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Relay11)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Relay27)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Relay12)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Relay28)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Relay13)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Relay29)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Relay14)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Relay30)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Relay15)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Relay31)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Relay16)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Relay32)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Location = New System.Drawing.Point(506, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(117, 561)
        Me.GroupBox1.TabIndex = 1052
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Actual Relay Status"
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.Label226)
        Me.GroupBox2.Controls.Add(Me.Reactor1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Reactor17)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Reactor2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Reactor18)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Reactor3)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Reactor19)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Reactor4)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Reactor20)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Reactor5)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Reactor21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Reactor6)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Reactor22)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Reactor7)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Reactor23)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Reactor8)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Reactor24)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Reactor9)
        Me.GroupBox2.Controls.Add(Me.Label34)
        Me.GroupBox2.Controls.Add(Me.Reactor25)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Reactor10)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Reactor26)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Reactor11)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Reactor27)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Reactor12)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Reactor28)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Reactor13)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.Reactor29)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.Reactor14)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.Reactor30)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.Reactor15)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.Reactor31)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Controls.Add(Me.Reactor16)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.Reactor32)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Location = New System.Drawing.Point(131, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(122, 561)
        Me.GroupBox2.TabIndex = 1053
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Reactor Relay Status"
        'Label226
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(4, 530)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(105, 29)
        Me.Label226.TabIndex = 1052
        Me.Label226.Text = "Reactor has Middle Priority"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor1
        Me.Reactor1.BackColor = System.Drawing.Color.White
        Me.Reactor1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor1.ContextMenuStrip = Me.GiveControl
        Me.Reactor1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor1.Location = New System.Drawing.Point(33, 21)
        Me.Reactor1.Name = "Reactor1"
        Me.Reactor1.Size = New System.Drawing.Size(23, 29)
        Me.Reactor1.TabIndex = 987
        Me.Reactor1.Tag = "1"
        Me.Reactor1.Text = "0"
        Me.Reactor1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label2
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(90, 502)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 21)
        Me.Label2.TabIndex = 1051
        Me.Label2.Text = "32"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor17
        Me.Reactor17.BackColor = System.Drawing.Color.White
        Me.Reactor17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor17.ContextMenuStrip = Me.GiveControl
        Me.Reactor17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor17.Location = New System.Drawing.Point(61, 21)
        Me.Reactor17.Name = "Reactor17"
        Me.Reactor17.Size = New System.Drawing.Size(23, 29)
        Me.Reactor17.TabIndex = 988
        Me.Reactor17.Tag = "17"
        Me.Reactor17.Text = "0"
        Me.Reactor17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label4
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(90, 470)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 21)
        Me.Label4.TabIndex = 1050
        Me.Label4.Text = "31"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor2
        Me.Reactor2.BackColor = System.Drawing.Color.White
        Me.Reactor2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor2.ContextMenuStrip = Me.GiveControl
        Me.Reactor2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor2.Location = New System.Drawing.Point(33, 53)
        Me.Reactor2.Name = "Reactor2"
        Me.Reactor2.Size = New System.Drawing.Size(23, 29)
        Me.Reactor2.TabIndex = 989
        Me.Reactor2.Tag = "2"
        Me.Reactor2.Text = "0"
        Me.Reactor2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label6
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(90, 439)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 21)
        Me.Label6.TabIndex = 1049
        Me.Label6.Text = "30"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor18
        Me.Reactor18.BackColor = System.Drawing.Color.White
        Me.Reactor18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor18.ContextMenuStrip = Me.GiveControl
        Me.Reactor18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor18.Location = New System.Drawing.Point(61, 53)
        Me.Reactor18.Name = "Reactor18"
        Me.Reactor18.Size = New System.Drawing.Size(23, 29)
        Me.Reactor18.TabIndex = 990
        Me.Reactor18.Tag = "18"
        Me.Reactor18.Text = "0"
        Me.Reactor18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(90, 407)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 21)
        Me.Label8.TabIndex = 1048
        Me.Label8.Text = "29"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor3
        Me.Reactor3.BackColor = System.Drawing.Color.White
        Me.Reactor3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor3.ContextMenuStrip = Me.GiveControl
        Me.Reactor3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor3.Location = New System.Drawing.Point(33, 84)
        Me.Reactor3.Name = "Reactor3"
        Me.Reactor3.Size = New System.Drawing.Size(23, 29)
        Me.Reactor3.TabIndex = 991
        Me.Reactor3.Tag = "3"
        Me.Reactor3.Text = "0"
        Me.Reactor3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label10
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(90, 375)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 21)
        Me.Label10.TabIndex = 1047
        Me.Label10.Text = "28"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor19
        Me.Reactor19.BackColor = System.Drawing.Color.White
        Me.Reactor19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor19.ContextMenuStrip = Me.GiveControl
        Me.Reactor19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor19.Location = New System.Drawing.Point(61, 84)
        Me.Reactor19.Name = "Reactor19"
        Me.Reactor19.Size = New System.Drawing.Size(23, 29)
        Me.Reactor19.TabIndex = 992
        Me.Reactor19.Tag = "19"
        Me.Reactor19.Text = "0"
        Me.Reactor19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label12
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(90, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 21)
        Me.Label12.TabIndex = 1046
        Me.Label12.Text = "27"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor4
        Me.Reactor4.BackColor = System.Drawing.Color.White
        Me.Reactor4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor4.ContextMenuStrip = Me.GiveControl
        Me.Reactor4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor4.Location = New System.Drawing.Point(33, 116)
        Me.Reactor4.Name = "Reactor4"
        Me.Reactor4.Size = New System.Drawing.Size(23, 29)
        Me.Reactor4.TabIndex = 993
        Me.Reactor4.Tag = "4"
        Me.Reactor4.Text = "0"
        Me.Reactor4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label14
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(90, 312)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 21)
        Me.Label14.TabIndex = 1045
        Me.Label14.Text = "26"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor20
        Me.Reactor20.BackColor = System.Drawing.Color.White
        Me.Reactor20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor20.ContextMenuStrip = Me.GiveControl
        Me.Reactor20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor20.Location = New System.Drawing.Point(61, 116)
        Me.Reactor20.Name = "Reactor20"
        Me.Reactor20.Size = New System.Drawing.Size(23, 29)
        Me.Reactor20.TabIndex = 994
        Me.Reactor20.Tag = "20"
        Me.Reactor20.Text = "0"
        Me.Reactor20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label16
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(90, 280)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 21)
        Me.Label16.TabIndex = 1044
        Me.Label16.Text = "25"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor5
        Me.Reactor5.BackColor = System.Drawing.Color.White
        Me.Reactor5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor5.ContextMenuStrip = Me.GiveControl
        Me.Reactor5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor5.Location = New System.Drawing.Point(33, 148)
        Me.Reactor5.Name = "Reactor5"
        Me.Reactor5.Size = New System.Drawing.Size(23, 29)
        Me.Reactor5.TabIndex = 995
        Me.Reactor5.Tag = "5"
        Me.Reactor5.Text = "0"
        Me.Reactor5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label18
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(90, 248)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(22, 21)
        Me.Label18.TabIndex = 1043
        Me.Label18.Text = "24"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor21
        Me.Reactor21.BackColor = System.Drawing.Color.White
        Me.Reactor21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor21.ContextMenuStrip = Me.GiveControl
        Me.Reactor21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor21.Location = New System.Drawing.Point(61, 148)
        Me.Reactor21.Name = "Reactor21"
        Me.Reactor21.Size = New System.Drawing.Size(23, 29)
        Me.Reactor21.TabIndex = 996
        Me.Reactor21.Tag = "21"
        Me.Reactor21.Text = "0"
        Me.Reactor21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label20
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(90, 216)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 21)
        Me.Label20.TabIndex = 1042
        Me.Label20.Text = "23"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor6
        Me.Reactor6.BackColor = System.Drawing.Color.White
        Me.Reactor6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor6.ContextMenuStrip = Me.GiveControl
        Me.Reactor6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor6.Location = New System.Drawing.Point(33, 180)
        Me.Reactor6.Name = "Reactor6"
        Me.Reactor6.Size = New System.Drawing.Size(23, 29)
        Me.Reactor6.TabIndex = 997
        Me.Reactor6.Tag = "6"
        Me.Reactor6.Text = "0"
        Me.Reactor6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label22
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(90, 184)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(22, 21)
        Me.Label22.TabIndex = 1041
        Me.Label22.Text = "22"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor22
        Me.Reactor22.BackColor = System.Drawing.Color.White
        Me.Reactor22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor22.ContextMenuStrip = Me.GiveControl
        Me.Reactor22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor22.Location = New System.Drawing.Point(61, 180)
        Me.Reactor22.Name = "Reactor22"
        Me.Reactor22.Size = New System.Drawing.Size(23, 29)
        Me.Reactor22.TabIndex = 998
        Me.Reactor22.Tag = "22"
        Me.Reactor22.Text = "0"
        Me.Reactor22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label24
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(90, 153)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(22, 21)
        Me.Label24.TabIndex = 1040
        Me.Label24.Text = "21"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor7
        Me.Reactor7.BackColor = System.Drawing.Color.White
        Me.Reactor7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor7.ContextMenuStrip = Me.GiveControl
        Me.Reactor7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor7.Location = New System.Drawing.Point(33, 211)
        Me.Reactor7.Name = "Reactor7"
        Me.Reactor7.Size = New System.Drawing.Size(23, 29)
        Me.Reactor7.TabIndex = 999
        Me.Reactor7.Tag = "7"
        Me.Reactor7.Text = "0"
        Me.Reactor7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label26
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(90, 121)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 21)
        Me.Label26.TabIndex = 1039
        Me.Label26.Text = "20"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor23
        Me.Reactor23.BackColor = System.Drawing.Color.White
        Me.Reactor23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor23.ContextMenuStrip = Me.GiveControl
        Me.Reactor23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor23.Location = New System.Drawing.Point(61, 211)
        Me.Reactor23.Name = "Reactor23"
        Me.Reactor23.Size = New System.Drawing.Size(23, 29)
        Me.Reactor23.TabIndex = 1000
        Me.Reactor23.Tag = "23"
        Me.Reactor23.Text = "0"
        Me.Reactor23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label28
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(90, 89)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 21)
        Me.Label28.TabIndex = 1038
        Me.Label28.Text = "19"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor8
        Me.Reactor8.BackColor = System.Drawing.Color.White
        Me.Reactor8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor8.ContextMenuStrip = Me.GiveControl
        Me.Reactor8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor8.Location = New System.Drawing.Point(33, 243)
        Me.Reactor8.Name = "Reactor8"
        Me.Reactor8.Size = New System.Drawing.Size(23, 29)
        Me.Reactor8.TabIndex = 1001
        Me.Reactor8.Tag = "8"
        Me.Reactor8.Text = "0"
        Me.Reactor8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label30
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(90, 58)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 21)
        Me.Label30.TabIndex = 1037
        Me.Label30.Text = "18"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor24
        Me.Reactor24.BackColor = System.Drawing.Color.White
        Me.Reactor24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor24.ContextMenuStrip = Me.GiveControl
        Me.Reactor24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor24.Location = New System.Drawing.Point(61, 243)
        Me.Reactor24.Name = "Reactor24"
        Me.Reactor24.Size = New System.Drawing.Size(23, 29)
        Me.Reactor24.TabIndex = 1002
        Me.Reactor24.Tag = "24"
        Me.Reactor24.Text = "0"
        Me.Reactor24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label32
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(90, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 21)
        Me.Label32.TabIndex = 1036
        Me.Label32.Text = "17"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor9
        Me.Reactor9.BackColor = System.Drawing.Color.White
        Me.Reactor9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor9.ContextMenuStrip = Me.GiveControl
        Me.Reactor9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor9.Location = New System.Drawing.Point(33, 275)
        Me.Reactor9.Name = "Reactor9"
        Me.Reactor9.Size = New System.Drawing.Size(23, 29)
        Me.Reactor9.TabIndex = 1003
        Me.Reactor9.Tag = "9"
        Me.Reactor9.Text = "0"
        Me.Reactor9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label34
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(4, 502)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 21)
        Me.Label34.TabIndex = 1035
        Me.Label34.Text = "16"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor25
        Me.Reactor25.BackColor = System.Drawing.Color.White
        Me.Reactor25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor25.ContextMenuStrip = Me.GiveControl
        Me.Reactor25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor25.Location = New System.Drawing.Point(61, 275)
        Me.Reactor25.Name = "Reactor25"
        Me.Reactor25.Size = New System.Drawing.Size(23, 29)
        Me.Reactor25.TabIndex = 1004
        Me.Reactor25.Tag = "25"
        Me.Reactor25.Text = "0"
        Me.Reactor25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label36
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(4, 470)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(22, 21)
        Me.Label36.TabIndex = 1034
        Me.Label36.Text = "15"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor10
        Me.Reactor10.BackColor = System.Drawing.Color.White
        Me.Reactor10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor10.ContextMenuStrip = Me.GiveControl
        Me.Reactor10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor10.Location = New System.Drawing.Point(33, 306)
        Me.Reactor10.Name = "Reactor10"
        Me.Reactor10.Size = New System.Drawing.Size(23, 29)
        Me.Reactor10.TabIndex = 1005
        Me.Reactor10.Tag = "10"
        Me.Reactor10.Text = "0"
        Me.Reactor10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label38
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(4, 439)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 21)
        Me.Label38.TabIndex = 1033
        Me.Label38.Text = "14"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor26
        Me.Reactor26.BackColor = System.Drawing.Color.White
        Me.Reactor26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor26.ContextMenuStrip = Me.GiveControl
        Me.Reactor26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor26.Location = New System.Drawing.Point(61, 306)
        Me.Reactor26.Name = "Reactor26"
        Me.Reactor26.Size = New System.Drawing.Size(23, 29)
        Me.Reactor26.TabIndex = 1006
        Me.Reactor26.Tag = "26"
        Me.Reactor26.Text = "0"
        Me.Reactor26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label40
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(4, 407)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(22, 21)
        Me.Label40.TabIndex = 1032
        Me.Label40.Text = "13"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor11
        Me.Reactor11.BackColor = System.Drawing.Color.White
        Me.Reactor11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor11.ContextMenuStrip = Me.GiveControl
        Me.Reactor11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor11.Location = New System.Drawing.Point(33, 338)
        Me.Reactor11.Name = "Reactor11"
        Me.Reactor11.Size = New System.Drawing.Size(23, 29)
        Me.Reactor11.TabIndex = 1007
        Me.Reactor11.Tag = "11"
        Me.Reactor11.Text = "0"
        Me.Reactor11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label42
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(4, 375)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(22, 21)
        Me.Label42.TabIndex = 1031
        Me.Label42.Text = "12"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor27
        Me.Reactor27.BackColor = System.Drawing.Color.White
        Me.Reactor27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor27.ContextMenuStrip = Me.GiveControl
        Me.Reactor27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor27.Location = New System.Drawing.Point(61, 338)
        Me.Reactor27.Name = "Reactor27"
        Me.Reactor27.Size = New System.Drawing.Size(23, 29)
        Me.Reactor27.TabIndex = 1008
        Me.Reactor27.Tag = "27"
        Me.Reactor27.Text = "0"
        Me.Reactor27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label44
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(4, 344)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(22, 21)
        Me.Label44.TabIndex = 1030
        Me.Label44.Text = "11"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor12
        Me.Reactor12.BackColor = System.Drawing.Color.White
        Me.Reactor12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor12.ContextMenuStrip = Me.GiveControl
        Me.Reactor12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor12.Location = New System.Drawing.Point(33, 370)
        Me.Reactor12.Name = "Reactor12"
        Me.Reactor12.Size = New System.Drawing.Size(23, 29)
        Me.Reactor12.TabIndex = 1009
        Me.Reactor12.Tag = "12"
        Me.Reactor12.Text = "0"
        Me.Reactor12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label46
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(4, 312)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(22, 21)
        Me.Label46.TabIndex = 1029
        Me.Label46.Text = "10"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor28
        Me.Reactor28.BackColor = System.Drawing.Color.White
        Me.Reactor28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor28.ContextMenuStrip = Me.GiveControl
        Me.Reactor28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor28.Location = New System.Drawing.Point(61, 370)
        Me.Reactor28.Name = "Reactor28"
        Me.Reactor28.Size = New System.Drawing.Size(23, 29)
        Me.Reactor28.TabIndex = 1010
        Me.Reactor28.Tag = "28"
        Me.Reactor28.Text = "0"
        Me.Reactor28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label48
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(4, 280)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 21)
        Me.Label48.TabIndex = 1028
        Me.Label48.Text = "9"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor13
        Me.Reactor13.BackColor = System.Drawing.Color.White
        Me.Reactor13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor13.ContextMenuStrip = Me.GiveControl
        Me.Reactor13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor13.Location = New System.Drawing.Point(33, 402)
        Me.Reactor13.Name = "Reactor13"
        Me.Reactor13.Size = New System.Drawing.Size(23, 29)
        Me.Reactor13.TabIndex = 1011
        Me.Reactor13.Tag = "13"
        Me.Reactor13.Text = "0"
        Me.Reactor13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label55
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(4, 248)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 21)
        Me.Label55.TabIndex = 1027
        Me.Label55.Text = "8"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor29
        Me.Reactor29.BackColor = System.Drawing.Color.White
        Me.Reactor29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor29.ContextMenuStrip = Me.GiveControl
        Me.Reactor29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor29.Location = New System.Drawing.Point(61, 402)
        Me.Reactor29.Name = "Reactor29"
        Me.Reactor29.Size = New System.Drawing.Size(23, 29)
        Me.Reactor29.TabIndex = 1012
        Me.Reactor29.Tag = "29"
        Me.Reactor29.Text = "0"
        Me.Reactor29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label75
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(4, 216)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(22, 21)
        Me.Label75.TabIndex = 1026
        Me.Label75.Text = "7"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Reactor14
        Me.Reactor14.BackColor = System.Drawing.Color.White
        Me.Reactor14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reactor14.ContextMenuStrip = Me.GiveControl
        Me.Reactor14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reactor14.Location = New System.Drawing.Point(33, 434)
        Me.Reactor14.Name = "Reactor14"
    End Sub

End Class
