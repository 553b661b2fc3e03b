<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSCANSpon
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.L8 = New System.Windows.Forms.Label()
        Me.L7 = New System.Windows.Forms.Label()
        Me.L6 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.L9 = New System.Windows.Forms.Label()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.L5 = New System.Windows.Forms.Label()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TX = New System.Windows.Forms.TextBox()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rxPacket = New System.Windows.Forms.TextBox()
        Me.SaveSCANSet = New System.Windows.Forms.Button()
        Me.LoadSCANSet = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Disable = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Spd = New System.Windows.Forms.Label()
        Me.ShowSpeed = New System.Windows.Forms.TextBox()
        Me.SetSpeed = New System.Windows.Forms.HScrollBar()
        Me.SponOff = New System.Windows.Forms.Button()
        Me.SponOn = New System.Windows.Forms.Button()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.L8)
        Me.GroupBox1.Controls.Add(Me.L7)
        Me.GroupBox1.Controls.Add(Me.L6)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox8)
        Me.GroupBox1.Controls.Add(Me.L9)
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.L5)
        Me.GroupBox1.Controls.Add(Me.L4)
        Me.GroupBox1.Controls.Add(Me.L3)
        Me.GroupBox1.Controls.Add(Me.L2)
        Me.GroupBox1.Controls.Add(Me.L1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CheckBox6)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox3)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 134)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(294, 337)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Spontaneous Output Packet Format"
        '
        'L8
        '
        Me.L8.AutoSize = True
        Me.L8.Location = New System.Drawing.Point(6, 266)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(59, 16)
        Me.L8.TabIndex = 97
        Me.L8.Text = "Byte 10"
        Me.L8.Visible = False
        '
        'L7
        '
        Me.L7.AutoSize = True
        Me.L7.Location = New System.Drawing.Point(6, 240)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(51, 16)
        Me.L7.TabIndex = 96
        Me.L7.Text = "Byte 9"
        Me.L7.Visible = False
        '
        'L6
        '
        Me.L6.AutoSize = True
        Me.L6.Location = New System.Drawing.Point(6, 214)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(51, 16)
        Me.L6.TabIndex = 95
        Me.L6.Text = "Byte 8"
        Me.L6.Visible = False
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(71, 265)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox9.TabIndex = 94
        Me.CheckBox9.Text = "Send Input Bank 8 Status"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(71, 239)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox8.TabIndex = 93
        Me.CheckBox8.Text = "Send Input Bank 7 Status"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'L9
        '
        Me.L9.AutoSize = True
        Me.L9.Location = New System.Drawing.Point(6, 291)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(59, 16)
        Me.L9.TabIndex = 92
        Me.L9.Text = "Byte 11"
        Me.L9.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(71, 213)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox7.TabIndex = 91
        Me.CheckBox7.Text = "Send Input Bank 6 Status"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'L5
        '
        Me.L5.AutoSize = True
        Me.L5.Location = New System.Drawing.Point(6, 188)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(51, 16)
        Me.L5.TabIndex = 90
        Me.L5.Text = "Byte 7"
        Me.L5.Visible = False
        '
        'L4
        '
        Me.L4.AutoSize = True
        Me.L4.Location = New System.Drawing.Point(6, 162)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(51, 16)
        Me.L4.TabIndex = 89
        Me.L4.Text = "Byte 6"
        Me.L4.Visible = False
        '
        'L3
        '
        Me.L3.AutoSize = True
        Me.L3.Location = New System.Drawing.Point(6, 136)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(51, 16)
        Me.L3.TabIndex = 88
        Me.L3.Text = "Byte 5"
        Me.L3.Visible = False
        '
        'L2
        '
        Me.L2.AutoSize = True
        Me.L2.Location = New System.Drawing.Point(6, 107)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(51, 16)
        Me.L2.TabIndex = 87
        Me.L2.Text = "Byte 4"
        Me.L2.Visible = False
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.Location = New System.Drawing.Point(6, 81)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(51, 16)
        Me.L1.TabIndex = 86
        Me.L1.Text = "Byte 3"
        Me.L1.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(249, 16)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "Byte 2 = Number of Bytes in Packet"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 16)
        Me.Label3.TabIndex = 84
        Me.Label3.Text = "Byte 1"
        Me.Label3.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(71, 187)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox6.TabIndex = 83
        Me.CheckBox6.Text = "Send Input Bank 5 Status"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(71, 290)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(217, 20)
        Me.CheckBox10.TabIndex = 82
        Me.CheckBox10.Text = "Send 8-Bit Checksum Value"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(71, 161)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox5.TabIndex = 81
        Me.CheckBox5.Text = "Send Input Bank 4 Status"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(71, 135)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox4.TabIndex = 80
        Me.CheckBox4.Text = "Send Input Bank 3 Status"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(71, 106)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox3.TabIndex = 79
        Me.CheckBox3.Text = "Send Input Bank 2 Status"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(71, 80)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox2.TabIndex = 78
        Me.CheckBox2.Text = "Send Input Bank 1 Status"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(71, 24)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(182, 20)
        Me.CheckBox1.TabIndex = 77
        Me.CheckBox1.Text = "Send Header Byte 170"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TX
        '
        Me.TX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX.Location = New System.Drawing.Point(14, 529)
        Me.TX.Name = "TX"
        Me.TX.Size = New System.Drawing.Size(687, 22)
        Me.TX.TabIndex = 57
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(487, 477)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 46)
        Me.btnChangeMode.TabIndex = 75
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 563)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(548, 20)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "NOTE:  When this Window is Closed, Spontaneous Output will be Turned Off to Main" & _
    "tain Software Compatibility."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rxPacket)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(312, 134)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 337)
        Me.GroupBox2.TabIndex = 84
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "View Spontaneous Data Packets"
        '
        'rxPacket
        '
        Me.rxPacket.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rxPacket.Location = New System.Drawing.Point(6, 21)
        Me.rxPacket.Multiline = True
        Me.rxPacket.Name = "rxPacket"
        Me.rxPacket.Size = New System.Drawing.Size(375, 309)
        Me.rxPacket.TabIndex = 0
        Me.rxPacket.Text = "Waiting for Spontaneous Output Data Packet....  Be Sure to Save your Settings, Pa" & _
    "ckets cannot be Generated until your Settings are Saved."
        '
        'SaveSCANSet
        '
        Me.SaveSCANSet.Location = New System.Drawing.Point(343, 477)
        Me.SaveSCANSet.Name = "SaveSCANSet"
        Me.SaveSCANSet.Size = New System.Drawing.Size(114, 46)
        Me.SaveSCANSet.TabIndex = 85
        Me.SaveSCANSet.Text = "Save Spontaneous Output Settings"
        Me.SaveSCANSet.UseVisualStyleBackColor = True
        '
        'LoadSCANSet
        '
        Me.LoadSCANSet.Location = New System.Drawing.Point(14, 477)
        Me.LoadSCANSet.Name = "LoadSCANSet"
        Me.LoadSCANSet.Size = New System.Drawing.Size(122, 46)
        Me.LoadSCANSet.TabIndex = 86
        Me.LoadSCANSet.Text = "Load Spontaneous Output Settings"
        Me.LoadSCANSet.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Disable
        '
        Me.Disable.Location = New System.Drawing.Point(186, 477)
        Me.Disable.Name = "Disable"
        Me.Disable.Size = New System.Drawing.Size(122, 46)
        Me.Disable.TabIndex = 88
        Me.Disable.Text = "Disable Spontaneous Output Transmission"
        Me.Disable.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(12, 583)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(548, 20)
        Me.Label11.TabIndex = 89
        Me.Label11.Text = "NOTE:  Disabling or Saving Spontaneous Output Configuration will Reboot Controlle" & _
    "r"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Spd)
        Me.GroupBox3.Controls.Add(Me.ShowSpeed)
        Me.GroupBox3.Controls.Add(Me.SetSpeed)
        Me.GroupBox3.Controls.Add(Me.SponOff)
        Me.GroupBox3.Controls.Add(Me.SponOn)
        Me.GroupBox3.Controls.Add(Me.CheckBox16)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(687, 112)
        Me.GroupBox3.TabIndex = 93
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Data Stream Output Packet Control"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(426, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 16)
        Me.Label13.TabIndex = 87
        Me.Label13.Text = "Packet Speed"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(556, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 16)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Slow"
        '
        'Spd
        '
        Me.Spd.AutoSize = True
        Me.Spd.Location = New System.Drawing.Point(358, 18)
        Me.Spd.Name = "Spd"
        Me.Spd.Size = New System.Drawing.Size(38, 16)
        Me.Spd.TabIndex = 85
        Me.Spd.Text = "Fast"
        '
        'ShowSpeed
        '
        Me.ShowSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowSpeed.Location = New System.Drawing.Point(600, 42)
        Me.ShowSpeed.Name = "ShowSpeed"
        Me.ShowSpeed.Size = New System.Drawing.Size(75, 22)
        Me.ShowSpeed.TabIndex = 84
        Me.ShowSpeed.Text = "0"
        '
        'SetSpeed
        '
        Me.SetSpeed.LargeChange = 1
        Me.SetSpeed.Location = New System.Drawing.Point(361, 43)
        Me.SetSpeed.Maximum = 15
        Me.SetSpeed.Name = "SetSpeed"
        Me.SetSpeed.Size = New System.Drawing.Size(236, 22)
        Me.SetSpeed.TabIndex = 83
        '
        'SponOff
        '
        Me.SponOff.Location = New System.Drawing.Point(349, 77)
        Me.SponOff.Name = "SponOff"
        Me.SponOff.Size = New System.Drawing.Size(332, 23)
        Me.SponOff.TabIndex = 82
        Me.SponOff.Text = "Disable Spontaneous Output Packets"
        Me.SponOff.UseVisualStyleBackColor = True
        '
        'SponOn
        '
        Me.SponOn.Location = New System.Drawing.Point(11, 77)
        Me.SponOn.Name = "SponOn"
        Me.SponOn.Size = New System.Drawing.Size(332, 23)
        Me.SponOn.TabIndex = 81
        Me.SponOn.Text = "Enable Spontaneous Output Packets"
        Me.SponOn.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(9, 21)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(293, 20)
        Me.CheckBox16.TabIndex = 77
        Me.CheckBox16.Text = "Enable Spontaneous Output on Startup"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'frmSCANSpon
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 608)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Disable)
        Me.Controls.Add(Me.LoadSCANSet)
        Me.Controls.Add(Me.SaveSCANSet)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.TX)
        Me.Controls.Add(Me.GroupBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "frmSCANSpon"
        Me.Text = "SCAN Series Data Stream Controller"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TX As System.Windows.Forms.TextBox
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rxPacket As System.Windows.Forms.TextBox
    Friend WithEvents SaveSCANSet As System.Windows.Forms.Button
    Friend WithEvents LoadSCANSet As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Disable As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents L8 As System.Windows.Forms.Label
    Friend WithEvents L7 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Spd As System.Windows.Forms.Label
    Friend WithEvents ShowSpeed As System.Windows.Forms.TextBox
    Friend WithEvents SetSpeed As System.Windows.Forms.HScrollBar
    Friend WithEvents SponOff As System.Windows.Forms.Button
    Friend WithEvents SponOn As System.Windows.Forms.Button
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
End Class
