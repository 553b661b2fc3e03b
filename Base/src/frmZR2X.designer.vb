<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZR2X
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
        Me.btnTurnOffRelay1 = New System.Windows.Forms.Button()
        Me.btnTurnOffRelay2 = New System.Windows.Forms.Button()
        Me.btnTurnOnRelay1 = New System.Windows.Forms.Button()
        Me.btnTurnOnRelay2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus1 = New System.Windows.Forms.Label()
        Me.btnGetStatusRelay1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus2 = New System.Windows.Forms.Label()
        Me.btnGetStatusRelay2 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lbE3CNo = New System.Windows.Forms.Label()
        Me.HScrollBarE3CNo = New System.Windows.Forms.HScrollBar()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lbE3CDevice = New System.Windows.Forms.Label()
        Me.HScrollBarE3CDevice = New System.Windows.Forms.HScrollBar()
        Me.btnProgramDevcieNo = New System.Windows.Forms.Button()
        Me.btnGetDeviceNumber = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lbBothRelayStatus = New System.Windows.Forms.Label()
        Me.HScrollBarRelayStatus = New System.Windows.Forms.HScrollBar()
        Me.btnGetBothStatus = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lbPowerUpStatus = New System.Windows.Forms.Label()
        Me.btnGetPowerUpStatus = New System.Windows.Forms.Button()
        Me.btnSetPowerUpStatus = New System.Windows.Forms.Button()
        Me.lbError = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnTurnOffRelay1
        '
        Me.btnTurnOffRelay1.Location = New System.Drawing.Point(12, 12)
        Me.btnTurnOffRelay1.Name = "btnTurnOffRelay1"
        Me.btnTurnOffRelay1.Size = New System.Drawing.Size(101, 39)
        Me.btnTurnOffRelay1.TabIndex = 0
        Me.btnTurnOffRelay1.Text = "Relay 1 Off"
        Me.btnTurnOffRelay1.UseVisualStyleBackColor = True
        '
        'btnTurnOffRelay2
        '
        Me.btnTurnOffRelay2.Location = New System.Drawing.Point(119, 12)
        Me.btnTurnOffRelay2.Name = "btnTurnOffRelay2"
        Me.btnTurnOffRelay2.Size = New System.Drawing.Size(98, 39)
        Me.btnTurnOffRelay2.TabIndex = 0
        Me.btnTurnOffRelay2.Text = "Relay 2 Off"
        Me.btnTurnOffRelay2.UseVisualStyleBackColor = True
        '
        'btnTurnOnRelay1
        '
        Me.btnTurnOnRelay1.Location = New System.Drawing.Point(12, 57)
        Me.btnTurnOnRelay1.Name = "btnTurnOnRelay1"
        Me.btnTurnOnRelay1.Size = New System.Drawing.Size(101, 40)
        Me.btnTurnOnRelay1.TabIndex = 0
        Me.btnTurnOnRelay1.Text = "Relay 1 On"
        Me.btnTurnOnRelay1.UseVisualStyleBackColor = True
        '
        'btnTurnOnRelay2
        '
        Me.btnTurnOnRelay2.Location = New System.Drawing.Point(119, 57)
        Me.btnTurnOnRelay2.Name = "btnTurnOnRelay2"
        Me.btnTurnOnRelay2.Size = New System.Drawing.Size(98, 40)
        Me.btnTurnOnRelay2.TabIndex = 0
        Me.btnTurnOnRelay2.Text = "Relay 2 On"
        Me.btnTurnOnRelay2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbRelayStatus1)
        Me.GroupBox1.Controls.Add(Me.btnGetStatusRelay1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(98, 116)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'lbRelayStatus1
        '
        Me.lbRelayStatus1.AutoSize = True
        Me.lbRelayStatus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus1.Location = New System.Drawing.Point(27, 75)
        Me.lbRelayStatus1.Name = "lbRelayStatus1"
        Me.lbRelayStatus1.Size = New System.Drawing.Size(39, 20)
        Me.lbRelayStatus1.TabIndex = 0
        Me.lbRelayStatus1.Text = "???"
        '
        'btnGetStatusRelay1
        '
        Me.btnGetStatusRelay1.Location = New System.Drawing.Point(12, 17)
        Me.btnGetStatusRelay1.Name = "btnGetStatusRelay1"
        Me.btnGetStatusRelay1.Size = New System.Drawing.Size(75, 42)
        Me.btnGetStatusRelay1.TabIndex = 0
        Me.btnGetStatusRelay1.Text = "Get Relay 1 Status"
        Me.btnGetStatusRelay1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbRelayStatus2)
        Me.GroupBox2.Controls.Add(Me.btnGetStatusRelay2)
        Me.GroupBox2.Location = New System.Drawing.Point(119, 118)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(98, 116)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'lbRelayStatus2
        '
        Me.lbRelayStatus2.AutoSize = True
        Me.lbRelayStatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus2.Location = New System.Drawing.Point(29, 75)
        Me.lbRelayStatus2.Name = "lbRelayStatus2"
        Me.lbRelayStatus2.Size = New System.Drawing.Size(39, 20)
        Me.lbRelayStatus2.TabIndex = 0
        Me.lbRelayStatus2.Text = "???"
        '
        'btnGetStatusRelay2
        '
        Me.btnGetStatusRelay2.Location = New System.Drawing.Point(11, 17)
        Me.btnGetStatusRelay2.Name = "btnGetStatusRelay2"
        Me.btnGetStatusRelay2.Size = New System.Drawing.Size(75, 42)
        Me.btnGetStatusRelay2.TabIndex = 0
        Me.btnGetStatusRelay2.Text = "Get Relay 2 Status"
        Me.btnGetStatusRelay2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbE3CNo)
        Me.GroupBox3.Controls.Add(Me.HScrollBarE3CNo)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.btnProgramDevcieNo)
        Me.GroupBox3.Controls.Add(Me.btnGetDeviceNumber)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 240)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(460, 178)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "E3C Networking: Control 256 NCD Devices from a Single Serial Port"
        '
        'lbE3CNo
        '
        Me.lbE3CNo.AutoSize = True
        Me.lbE3CNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbE3CNo.Location = New System.Drawing.Point(199, 51)
        Me.lbE3CNo.Name = "lbE3CNo"
        Me.lbE3CNo.Size = New System.Drawing.Size(19, 20)
        Me.lbE3CNo.TabIndex = 0
        Me.lbE3CNo.Text = "0"
        '
        'HScrollBarE3CNo
        '
        Me.HScrollBarE3CNo.LargeChange = 1
        Me.HScrollBarE3CNo.Location = New System.Drawing.Point(13, 38)
        Me.HScrollBarE3CNo.Maximum = 255
        Me.HScrollBarE3CNo.Name = "HScrollBarE3CNo"
        Me.HScrollBarE3CNo.Size = New System.Drawing.Size(184, 41)
        Me.HScrollBarE3CNo.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lbE3CDevice)
        Me.GroupBox4.Controls.Add(Me.HScrollBarE3CDevice)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 99)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(435, 67)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select a Device to Control"
        '
        'lbE3CDevice
        '
        Me.lbE3CDevice.AutoSize = True
        Me.lbE3CDevice.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbE3CDevice.Location = New System.Drawing.Point(390, 29)
        Me.lbE3CDevice.Name = "lbE3CDevice"
        Me.lbE3CDevice.Size = New System.Drawing.Size(19, 20)
        Me.lbE3CDevice.TabIndex = 0
        Me.lbE3CDevice.Text = "0"
        '
        'HScrollBarE3CDevice
        '
        Me.HScrollBarE3CDevice.LargeChange = 1
        Me.HScrollBarE3CDevice.Location = New System.Drawing.Point(11, 20)
        Me.HScrollBarE3CDevice.Maximum = 255
        Me.HScrollBarE3CDevice.Name = "HScrollBarE3CDevice"
        Me.HScrollBarE3CDevice.Size = New System.Drawing.Size(376, 37)
        Me.HScrollBarE3CDevice.TabIndex = 1
        '
        'btnProgramDevcieNo
        '
        Me.btnProgramDevcieNo.Location = New System.Drawing.Point(244, 19)
        Me.btnProgramDevcieNo.Name = "btnProgramDevcieNo"
        Me.btnProgramDevcieNo.Size = New System.Drawing.Size(205, 36)
        Me.btnProgramDevcieNo.TabIndex = 0
        Me.btnProgramDevcieNo.Text = "Program Device Number"
        Me.btnProgramDevcieNo.UseVisualStyleBackColor = True
        '
        'btnGetDeviceNumber
        '
        Me.btnGetDeviceNumber.Location = New System.Drawing.Point(244, 61)
        Me.btnGetDeviceNumber.Name = "btnGetDeviceNumber"
        Me.btnGetDeviceNumber.Size = New System.Drawing.Size(204, 36)
        Me.btnGetDeviceNumber.TabIndex = 0
        Me.btnGetDeviceNumber.Text = "Retrieve Device Number"
        Me.btnGetDeviceNumber.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lbBothRelayStatus)
        Me.GroupBox5.Controls.Add(Me.HScrollBarRelayStatus)
        Me.GroupBox5.Controls.Add(Me.btnGetBothStatus)
        Me.GroupBox5.Location = New System.Drawing.Point(232, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(243, 100)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Control Both Relays at Once"
        '
        'lbBothRelayStatus
        '
        Me.lbBothRelayStatus.AutoSize = True
        Me.lbBothRelayStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbBothRelayStatus.Location = New System.Drawing.Point(192, 18)
        Me.lbBothRelayStatus.Name = "lbBothRelayStatus"
        Me.lbBothRelayStatus.Size = New System.Drawing.Size(39, 20)
        Me.lbBothRelayStatus.TabIndex = 2
        Me.lbBothRelayStatus.Text = "???"
        '
        'HScrollBarRelayStatus
        '
        Me.HScrollBarRelayStatus.LargeChange = 1
        Me.HScrollBarRelayStatus.Location = New System.Drawing.Point(14, 16)
        Me.HScrollBarRelayStatus.Maximum = 3
        Me.HScrollBarRelayStatus.Name = "HScrollBarRelayStatus"
        Me.HScrollBarRelayStatus.Size = New System.Drawing.Size(170, 23)
        Me.HScrollBarRelayStatus.TabIndex = 1
        '
        'btnGetBothStatus
        '
        Me.btnGetBothStatus.Location = New System.Drawing.Point(14, 45)
        Me.btnGetBothStatus.Name = "btnGetBothStatus"
        Me.btnGetBothStatus.Size = New System.Drawing.Size(218, 40)
        Me.btnGetBothStatus.TabIndex = 0
        Me.btnGetBothStatus.Text = "Read Status of Both Relays"
        Me.btnGetBothStatus.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lbPowerUpStatus)
        Me.GroupBox6.Controls.Add(Me.btnGetPowerUpStatus)
        Me.GroupBox6.Controls.Add(Me.btnSetPowerUpStatus)
        Me.GroupBox6.Location = New System.Drawing.Point(232, 118)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(243, 116)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Default Power-Up Status of Relays"
        '
        'lbPowerUpStatus
        '
        Me.lbPowerUpStatus.AutoSize = True
        Me.lbPowerUpStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPowerUpStatus.Location = New System.Drawing.Point(190, 76)
        Me.lbPowerUpStatus.Name = "lbPowerUpStatus"
        Me.lbPowerUpStatus.Size = New System.Drawing.Size(39, 20)
        Me.lbPowerUpStatus.TabIndex = 0
        Me.lbPowerUpStatus.Text = "???"
        '
        'btnGetPowerUpStatus
        '
        Me.btnGetPowerUpStatus.Location = New System.Drawing.Point(14, 62)
        Me.btnGetPowerUpStatus.Name = "btnGetPowerUpStatus"
        Me.btnGetPowerUpStatus.Size = New System.Drawing.Size(170, 41)
        Me.btnGetPowerUpStatus.TabIndex = 0
        Me.btnGetPowerUpStatus.Text = "Get Power-Up Default Status"
        Me.btnGetPowerUpStatus.UseVisualStyleBackColor = True
        '
        'btnSetPowerUpStatus
        '
        Me.btnSetPowerUpStatus.Location = New System.Drawing.Point(14, 17)
        Me.btnSetPowerUpStatus.Name = "btnSetPowerUpStatus"
        Me.btnSetPowerUpStatus.Size = New System.Drawing.Size(218, 39)
        Me.btnSetPowerUpStatus.TabIndex = 0
        Me.btnSetPowerUpStatus.Text = "Set Current Relay Status as Power-Up Defaul Status"
        Me.btnSetPowerUpStatus.UseVisualStyleBackColor = True
        '
        'lbError
        '
        Me.lbError.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.lbError.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbError.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbError.ForeColor = System.Drawing.Color.Red
        Me.lbError.Location = New System.Drawing.Point(0, 438)
        Me.lbError.Name = "lbError"
        Me.lbError.Size = New System.Drawing.Size(488, 29)
        Me.lbError.TabIndex = 4
        Me.lbError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmZR2X
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 467)
        Me.Controls.Add(Me.lbError)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnTurnOnRelay2)
        Me.Controls.Add(Me.btnTurnOnRelay1)
        Me.Controls.Add(Me.btnTurnOffRelay2)
        Me.Controls.Add(Me.btnTurnOffRelay1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZR2X"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZR1x/ZR2x Relay Test"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnTurnOffRelay1 As System.Windows.Forms.Button
    Friend WithEvents btnTurnOffRelay2 As System.Windows.Forms.Button
    Friend WithEvents btnTurnOnRelay1 As System.Windows.Forms.Button
    Friend WithEvents btnTurnOnRelay2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbRelayStatus1 As System.Windows.Forms.Label
    Friend WithEvents btnGetStatusRelay1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbRelayStatus2 As System.Windows.Forms.Label
    Friend WithEvents btnGetStatusRelay2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBarE3CNo As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBarE3CDevice As System.Windows.Forms.HScrollBar
    Friend WithEvents btnProgramDevcieNo As System.Windows.Forms.Button
    Friend WithEvents btnGetDeviceNumber As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents HScrollBarRelayStatus As System.Windows.Forms.HScrollBar
    Friend WithEvents btnGetBothStatus As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGetPowerUpStatus As System.Windows.Forms.Button
    Friend WithEvents btnSetPowerUpStatus As System.Windows.Forms.Button
    Friend WithEvents lbE3CNo As System.Windows.Forms.Label
    Friend WithEvents lbBothRelayStatus As System.Windows.Forms.Label
    Friend WithEvents lbPowerUpStatus As System.Windows.Forms.Label
    Friend WithEvents lbE3CDevice As System.Windows.Forms.Label
    Friend WithEvents lbError As System.Windows.Forms.Label
End Class
