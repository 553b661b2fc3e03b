<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProXRRelayFlashers
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProXRRelayFlashers))
        Me.FlashRate = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.AllOff = New System.Windows.Forms.Button
        Me.AllOn = New System.Windows.Forms.Button
        Me.Flash16 = New System.Windows.Forms.CheckBox
        Me.Flash15 = New System.Windows.Forms.CheckBox
        Me.Flash14 = New System.Windows.Forms.CheckBox
        Me.Flash13 = New System.Windows.Forms.CheckBox
        Me.Flash12 = New System.Windows.Forms.CheckBox
        Me.Flash11 = New System.Windows.Forms.CheckBox
        Me.Flash10 = New System.Windows.Forms.CheckBox
        Me.Flash9 = New System.Windows.Forms.CheckBox
        Me.Flash8 = New System.Windows.Forms.CheckBox
        Me.Flash7 = New System.Windows.Forms.CheckBox
        Me.Flash6 = New System.Windows.Forms.CheckBox
        Me.Flash5 = New System.Windows.Forms.CheckBox
        Me.Flash4 = New System.Windows.Forms.CheckBox
        Me.Flash3 = New System.Windows.Forms.CheckBox
        Me.Flash2 = New System.Windows.Forms.CheckBox
        Me.Flash1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SPEED = New System.Windows.Forms.Label
        Me.SetSpeed = New System.Windows.Forms.HScrollBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Timer3 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.CMD_Description = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CMD_Method = New System.Windows.Forms.TextBox
        Me.CMD_Transmit = New System.Windows.Forms.TextBox
        Me.CMD_Receive = New System.Windows.Forms.TextBox
        Me.MORE = New System.Windows.Forms.Button
        Me.FlashRate.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlashRate
        '
        Me.FlashRate.Controls.Add(Me.Label3)
        Me.FlashRate.Controls.Add(Me.Label2)
        Me.FlashRate.Controls.Add(Me.AllOff)
        Me.FlashRate.Controls.Add(Me.AllOn)
        Me.FlashRate.Controls.Add(Me.Flash16)
        Me.FlashRate.Controls.Add(Me.Flash15)
        Me.FlashRate.Controls.Add(Me.Flash14)
        Me.FlashRate.Controls.Add(Me.Flash13)
        Me.FlashRate.Controls.Add(Me.Flash12)
        Me.FlashRate.Controls.Add(Me.Flash11)
        Me.FlashRate.Controls.Add(Me.Flash10)
        Me.FlashRate.Controls.Add(Me.Flash9)
        Me.FlashRate.Controls.Add(Me.Flash8)
        Me.FlashRate.Controls.Add(Me.Flash7)
        Me.FlashRate.Controls.Add(Me.Flash6)
        Me.FlashRate.Controls.Add(Me.Flash5)
        Me.FlashRate.Controls.Add(Me.Flash4)
        Me.FlashRate.Controls.Add(Me.Flash3)
        Me.FlashRate.Controls.Add(Me.Flash2)
        Me.FlashRate.Controls.Add(Me.Flash1)
        Me.FlashRate.Controls.Add(Me.Label1)
        Me.FlashRate.Controls.Add(Me.SPEED)
        Me.FlashRate.Controls.Add(Me.SetSpeed)
        Me.FlashRate.Location = New System.Drawing.Point(16, 15)
        Me.FlashRate.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FlashRate.Name = "FlashRate"
        Me.FlashRate.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FlashRate.Size = New System.Drawing.Size(571, 240)
        Me.FlashRate.TabIndex = 1
        Me.FlashRate.TabStop = False
        Me.FlashRate.Text = "Relay Flash Control"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(400, 20)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 17)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "Slow"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(97, 20)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 17)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "Fast"
        '
        'AllOff
        '
        Me.AllOff.Location = New System.Drawing.Point(156, 198)
        Me.AllOff.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AllOff.Name = "AllOff"
        Me.AllOff.Size = New System.Drawing.Size(100, 28)
        Me.AllOff.TabIndex = 132
        Me.AllOff.Text = "All Off"
        Me.AllOff.UseVisualStyleBackColor = True
        '
        'AllOn
        '
        Me.AllOn.Location = New System.Drawing.Point(28, 198)
        Me.AllOn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.AllOn.Name = "AllOn"
        Me.AllOn.Size = New System.Drawing.Size(100, 28)
        Me.AllOn.TabIndex = 131
        Me.AllOn.Text = "All On"
        Me.AllOn.UseVisualStyleBackColor = True
        '
        'Flash16
        '
        Me.Flash16.AutoSize = True
        Me.Flash16.Location = New System.Drawing.Point(412, 170)
        Me.Flash16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash16.Name = "Flash16"
        Me.Flash16.Size = New System.Drawing.Size(124, 21)
        Me.Flash16.TabIndex = 130
        Me.Flash16.Text = "Flash Relay 16"
        Me.Flash16.UseVisualStyleBackColor = True
        '
        'Flash15
        '
        Me.Flash15.AutoSize = True
        Me.Flash15.Location = New System.Drawing.Point(412, 142)
        Me.Flash15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash15.Name = "Flash15"
        Me.Flash15.Size = New System.Drawing.Size(124, 21)
        Me.Flash15.TabIndex = 129
        Me.Flash15.Text = "Flash Relay 15"
        Me.Flash15.UseVisualStyleBackColor = True
        '
        'Flash14
        '
        Me.Flash14.AutoSize = True
        Me.Flash14.Location = New System.Drawing.Point(412, 113)
        Me.Flash14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash14.Name = "Flash14"
        Me.Flash14.Size = New System.Drawing.Size(124, 21)
        Me.Flash14.TabIndex = 128
        Me.Flash14.Text = "Flash Relay 14"
        Me.Flash14.UseVisualStyleBackColor = True
        '
        'Flash13
        '
        Me.Flash13.AutoSize = True
        Me.Flash13.Location = New System.Drawing.Point(412, 85)
        Me.Flash13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash13.Name = "Flash13"
        Me.Flash13.Size = New System.Drawing.Size(124, 21)
        Me.Flash13.TabIndex = 127
        Me.Flash13.Text = "Flash Relay 13"
        Me.Flash13.UseVisualStyleBackColor = True
        '
        'Flash12
        '
        Me.Flash12.AutoSize = True
        Me.Flash12.Location = New System.Drawing.Point(284, 170)
        Me.Flash12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash12.Name = "Flash12"
        Me.Flash12.Size = New System.Drawing.Size(124, 21)
        Me.Flash12.TabIndex = 126
        Me.Flash12.Text = "Flash Relay 12"
        Me.Flash12.UseVisualStyleBackColor = True
        '
        'Flash11
        '
        Me.Flash11.AutoSize = True
        Me.Flash11.Location = New System.Drawing.Point(284, 142)
        Me.Flash11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash11.Name = "Flash11"
        Me.Flash11.Size = New System.Drawing.Size(124, 21)
        Me.Flash11.TabIndex = 125
        Me.Flash11.Text = "Flash Relay 11"
        Me.Flash11.UseVisualStyleBackColor = True
        '
        'Flash10
        '
        Me.Flash10.AutoSize = True
        Me.Flash10.Location = New System.Drawing.Point(284, 113)
        Me.Flash10.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash10.Name = "Flash10"
        Me.Flash10.Size = New System.Drawing.Size(124, 21)
        Me.Flash10.TabIndex = 124
        Me.Flash10.Text = "Flash Relay 10"
        Me.Flash10.UseVisualStyleBackColor = True
        '
        'Flash9
        '
        Me.Flash9.AutoSize = True
        Me.Flash9.Location = New System.Drawing.Point(284, 85)
        Me.Flash9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash9.Name = "Flash9"
        Me.Flash9.Size = New System.Drawing.Size(116, 21)
        Me.Flash9.TabIndex = 123
        Me.Flash9.Text = "Flash Relay 9"
        Me.Flash9.UseVisualStyleBackColor = True
        '
        'Flash8
        '
        Me.Flash8.AutoSize = True
        Me.Flash8.Location = New System.Drawing.Point(156, 170)
        Me.Flash8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash8.Name = "Flash8"
        Me.Flash8.Size = New System.Drawing.Size(116, 21)
        Me.Flash8.TabIndex = 122
        Me.Flash8.Text = "Flash Relay 8"
        Me.Flash8.UseVisualStyleBackColor = True
        '
        'Flash7
        '
        Me.Flash7.AutoSize = True
        Me.Flash7.Location = New System.Drawing.Point(156, 142)
        Me.Flash7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash7.Name = "Flash7"
        Me.Flash7.Size = New System.Drawing.Size(116, 21)
        Me.Flash7.TabIndex = 121
        Me.Flash7.Text = "Flash Relay 7"
        Me.Flash7.UseVisualStyleBackColor = True
        '
        'Flash6
        '
        Me.Flash6.AutoSize = True
        Me.Flash6.Location = New System.Drawing.Point(156, 113)
        Me.Flash6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash6.Name = "Flash6"
        Me.Flash6.Size = New System.Drawing.Size(116, 21)
        Me.Flash6.TabIndex = 120
        Me.Flash6.Text = "Flash Relay 6"
        Me.Flash6.UseVisualStyleBackColor = True
        '
        'Flash5
        '
        Me.Flash5.AutoSize = True
        Me.Flash5.Location = New System.Drawing.Point(156, 85)
        Me.Flash5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash5.Name = "Flash5"
        Me.Flash5.Size = New System.Drawing.Size(116, 21)
        Me.Flash5.TabIndex = 119
        Me.Flash5.Text = "Flash Relay 5"
        Me.Flash5.UseVisualStyleBackColor = True
        '
        'Flash4
        '
        Me.Flash4.AutoSize = True
        Me.Flash4.Location = New System.Drawing.Point(28, 170)
        Me.Flash4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash4.Name = "Flash4"
        Me.Flash4.Size = New System.Drawing.Size(116, 21)
        Me.Flash4.TabIndex = 118
        Me.Flash4.Text = "Flash Relay 4"
        Me.Flash4.UseVisualStyleBackColor = True
        '
        'Flash3
        '
        Me.Flash3.AutoSize = True
        Me.Flash3.Location = New System.Drawing.Point(28, 142)
        Me.Flash3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash3.Name = "Flash3"
        Me.Flash3.Size = New System.Drawing.Size(116, 21)
        Me.Flash3.TabIndex = 117
        Me.Flash3.Text = "Flash Relay 3"
        Me.Flash3.UseVisualStyleBackColor = True
        '
        'Flash2
        '
        Me.Flash2.AutoSize = True
        Me.Flash2.Location = New System.Drawing.Point(28, 113)
        Me.Flash2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash2.Name = "Flash2"
        Me.Flash2.Size = New System.Drawing.Size(116, 21)
        Me.Flash2.TabIndex = 116
        Me.Flash2.Text = "Flash Relay 2"
        Me.Flash2.UseVisualStyleBackColor = True
        '
        'Flash1
        '
        Me.Flash1.AutoSize = True
        Me.Flash1.Location = New System.Drawing.Point(28, 85)
        Me.Flash1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Flash1.Name = "Flash1"
        Me.Flash1.Size = New System.Drawing.Size(116, 21)
        Me.Flash1.TabIndex = 115
        Me.Flash1.Text = "Flash Relay 1"
        Me.Flash1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 44)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 17)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "Speed"
        '
        'SPEED
        '
        Me.SPEED.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.SPEED.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SPEED.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPEED.Location = New System.Drawing.Point(472, 39)
        Me.SPEED.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SPEED.Name = "SPEED"
        Me.SPEED.Size = New System.Drawing.Size(67, 24)
        Me.SPEED.TabIndex = 113
        Me.SPEED.Text = "0"
        Me.SPEED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SetSpeed
        '
        Me.SetSpeed.LargeChange = 1
        Me.SetSpeed.Location = New System.Drawing.Point(79, 39)
        Me.SetSpeed.Maximum = 255
        Me.SetSpeed.Name = "SetSpeed"
        Me.SetSpeed.Size = New System.Drawing.Size(372, 20)
        Me.SetSpeed.TabIndex = 112
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 145)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(552, 85)
        Me.Label4.TabIndex = 135
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Timer3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Timer2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Timer1)
        Me.GroupBox1.Location = New System.Drawing.Point(598, 21)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(571, 234)
        Me.GroupBox1.TabIndex = 136
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Timers and Flashers Working Together:"
        '
        'Timer3
        '
        Me.Timer3.Location = New System.Drawing.Point(12, 113)
        Me.Timer3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Timer3.Name = "Timer3"
        Me.Timer3.Size = New System.Drawing.Size(548, 28)
        Me.Timer3.TabIndex = 141
        Me.Timer3.Text = "Activate Timer 1 Relay 2  and Flasher 1 (Relay 1) for 5 Seconds"
        Me.Timer3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 85)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(544, 21)
        Me.Label6.TabIndex = 140
        Me.Label6.Text = "A Timer can be Used to Keep a Relay On and Control a Flashing Relay at One Time"
        '
        'Timer2
        '
        Me.Timer2.Location = New System.Drawing.Point(285, 44)
        Me.Timer2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Timer2.Name = "Timer2"
        Me.Timer2.Size = New System.Drawing.Size(275, 28)
        Me.Timer2.TabIndex = 139
        Me.Timer2.Text = "Activate Timer 2 Relay 2 for 10 Seconds"
        Me.Timer2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 22)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(559, 18)
        Me.Label5.TabIndex = 138
        Me.Label5.Text = "Activate Flasher 1 or 2 (Above), Then a Timer (Below) to See how they Work Togeth" & _
            "er"
        '
        'Timer1
        '
        Me.Timer1.Location = New System.Drawing.Point(8, 44)
        Me.Timer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Timer1.Name = "Timer1"
        Me.Timer1.Size = New System.Drawing.Size(267, 28)
        Me.Timer1.TabIndex = 137
        Me.Timer1.Text = "Activate Timer 1 Relay 1 for 5 Seconds"
        Me.Timer1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 399)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(233, 17)
        Me.LinkLabel1.TabIndex = 463
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ProXR Enhanced Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label7)
        Me.GroupBox23.Controls.Add(Me.Label8)
        Me.GroupBox23.Controls.Add(Me.Label9)
        Me.GroupBox23.Controls.Add(Me.Label10)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(16, 262)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Size = New System.Drawing.Size(1153, 130)
        Me.GroupBox23.TabIndex = 462
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(108, 18)
        Me.CMD_Description.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(1034, 25)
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 22)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(83, 18)
        Me.Label8.TabIndex = 93
        Me.Label8.Text = "Description"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(32, 74)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 18)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "Receive"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(27, 48)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 18)
        Me.Label10.TabIndex = 95
        Me.Label10.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(108, 96)
        Me.CMD_Method.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(1034, 25)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(108, 44)
        Me.CMD_Transmit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(1034, 25)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(108, 70)
        Me.CMD_Receive.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(1034, 25)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(1078, 5)
        Me.MORE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(84, 28)
        Me.MORE.TabIndex = 476
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmProXRRelayFlashers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1179, 263)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FlashRate)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmProXRRelayFlashers"
        Me.Text = "ProXR Relay Flashers"
        Me.FlashRate.ResumeLayout(False)
        Me.FlashRate.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Friend WithEvents FlashRate As System.Windows.Forms.GroupBox
	Friend WithEvents Flash2 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash1 As System.Windows.Forms.CheckBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents SPEED As System.Windows.Forms.Label
	Friend WithEvents SetSpeed As System.Windows.Forms.HScrollBar
	Friend WithEvents Flash16 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash15 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash14 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash13 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash12 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash11 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash10 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash9 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash8 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash7 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash6 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash5 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash4 As System.Windows.Forms.CheckBox
	Friend WithEvents Flash3 As System.Windows.Forms.CheckBox
	Friend WithEvents AllOff As System.Windows.Forms.Button
	Friend WithEvents AllOn As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
End Class
