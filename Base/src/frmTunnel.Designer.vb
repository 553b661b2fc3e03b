<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTunnel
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
        Me.MORE = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.LocalRemote1 = New System.Windows.Forms.ComboBox
        Me.EnterTunnel = New System.Windows.Forms.Button
        Me.SetupRemoteDevices = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CloseTunnel = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Results = New System.Windows.Forms.Label
        Me.btnProXRLiteTurnRelay8 = New System.Windows.Forms.Button
        Me.btnProXRLiteTurnRelay1 = New System.Windows.Forms.Button
        Me.btnProXRLiteTurnRelay7 = New System.Windows.Forms.Button
        Me.btnProXRLiteTurnRelay2 = New System.Windows.Forms.Button
        Me.btnProXRLiteTurnRelay3 = New System.Windows.Forms.Button
        Me.btnProXRLiteTurnRelay6 = New System.Windows.Forms.Button
        Me.btnProXRLiteTurnRelay4 = New System.Windows.Forms.Button
        Me.btnProXRLiteTurnRelay5 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.CMD_Description = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CMD_Method = New System.Windows.Forms.TextBox
        Me.CMD_Transmit = New System.Windows.Forms.TextBox
        Me.CMD_Receive = New System.Windows.Forms.TextBox
        Me.MORE2 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ReadDataCollectionStatus = New System.Windows.Forms.Button
        Me.RDC_Off = New System.Windows.Forms.RadioButton
        Me.RDC_On = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(662, 824)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(57, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 53)
        Me.Label1.TabIndex = 1117
        Me.Label1.Text = "Tunnel to a Neighboring Wireless Device and Access it as though it were directly " & _
            "connected to your computer!"
        '
        'LocalRemote1
        '
        Me.LocalRemote1.DropDownWidth = 162
        Me.LocalRemote1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalRemote1.FormattingEnabled = True
        Me.LocalRemote1.Location = New System.Drawing.Point(9, 19)
        Me.LocalRemote1.Name = "LocalRemote1"
        Me.LocalRemote1.Size = New System.Drawing.Size(249, 23)
        Me.LocalRemote1.TabIndex = 1118
        Me.LocalRemote1.Tag = "1"
        Me.LocalRemote1.Text = "Choose a Remote Device...."
        '
        'EnterTunnel
        '
        Me.EnterTunnel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EnterTunnel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EnterTunnel.Location = New System.Drawing.Point(17, 35)
        Me.EnterTunnel.Name = "EnterTunnel"
        Me.EnterTunnel.Size = New System.Drawing.Size(186, 46)
        Me.EnterTunnel.TabIndex = 1119
        Me.EnterTunnel.Text = "Enter Tunnel"
        Me.EnterTunnel.UseVisualStyleBackColor = False
        '
        'SetupRemoteDevices
        '
        Me.SetupRemoteDevices.Location = New System.Drawing.Point(3, 3)
        Me.SetupRemoteDevices.Name = "SetupRemoteDevices"
        Me.SetupRemoteDevices.Size = New System.Drawing.Size(173, 27)
        Me.SetupRemoteDevices.TabIndex = 1120
        Me.SetupRemoteDevices.Text = "Setup Remote Devices"
        Me.SetupRemoteDevices.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CloseTunnel)
        Me.GroupBox1.Controls.Add(Me.EnterTunnel)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(3, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(337, 181)
        Me.GroupBox1.TabIndex = 1121
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tunnel to a Remote Device"
        '
        'CloseTunnel
        '
        Me.CloseTunnel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CloseTunnel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseTunnel.Location = New System.Drawing.Point(209, 35)
        Me.CloseTunnel.Name = "CloseTunnel"
        Me.CloseTunnel.Size = New System.Drawing.Size(108, 46)
        Me.CloseTunnel.TabIndex = 1120
        Me.CloseTunnel.Text = "Close Tunnel"
        Me.CloseTunnel.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Results)
        Me.GroupBox2.Controls.Add(Me.btnProXRLiteTurnRelay8)
        Me.GroupBox2.Controls.Add(Me.btnProXRLiteTurnRelay1)
        Me.GroupBox2.Controls.Add(Me.btnProXRLiteTurnRelay7)
        Me.GroupBox2.Controls.Add(Me.btnProXRLiteTurnRelay2)
        Me.GroupBox2.Controls.Add(Me.btnProXRLiteTurnRelay3)
        Me.GroupBox2.Controls.Add(Me.btnProXRLiteTurnRelay6)
        Me.GroupBox2.Controls.Add(Me.btnProXRLiteTurnRelay4)
        Me.GroupBox2.Controls.Add(Me.btnProXRLiteTurnRelay5)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(356, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(337, 181)
        Me.GroupBox2.TabIndex = 1122
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Send Command to a  Remote Device (Sample Commands Shown)"
        '
        'Results
        '
        Me.Results.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Results.ForeColor = System.Drawing.Color.Yellow
        Me.Results.Location = New System.Drawing.Point(9, 140)
        Me.Results.Name = "Results"
        Me.Results.Size = New System.Drawing.Size(317, 32)
        Me.Results.TabIndex = 1121
        Me.Results.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnProXRLiteTurnRelay8
        '
        Me.btnProXRLiteTurnRelay8.Location = New System.Drawing.Point(175, 104)
        Me.btnProXRLiteTurnRelay8.Name = "btnProXRLiteTurnRelay8"
        Me.btnProXRLiteTurnRelay8.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay8.TabIndex = 7
        Me.btnProXRLiteTurnRelay8.Tag = "7"
        Me.btnProXRLiteTurnRelay8.Text = "Turn Relay 8 On"
        Me.btnProXRLiteTurnRelay8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay1
        '
        Me.btnProXRLiteTurnRelay1.Location = New System.Drawing.Point(55, 19)
        Me.btnProXRLiteTurnRelay1.Name = "btnProXRLiteTurnRelay1"
        Me.btnProXRLiteTurnRelay1.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay1.TabIndex = 0
        Me.btnProXRLiteTurnRelay1.Tag = "0"
        Me.btnProXRLiteTurnRelay1.Text = "Turn Relay 1 On"
        Me.btnProXRLiteTurnRelay1.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay7
        '
        Me.btnProXRLiteTurnRelay7.Location = New System.Drawing.Point(174, 77)
        Me.btnProXRLiteTurnRelay7.Name = "btnProXRLiteTurnRelay7"
        Me.btnProXRLiteTurnRelay7.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay7.TabIndex = 6
        Me.btnProXRLiteTurnRelay7.Tag = "6"
        Me.btnProXRLiteTurnRelay7.Text = "Turn Relay 7 On"
        Me.btnProXRLiteTurnRelay7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay2
        '
        Me.btnProXRLiteTurnRelay2.Location = New System.Drawing.Point(54, 48)
        Me.btnProXRLiteTurnRelay2.Name = "btnProXRLiteTurnRelay2"
        Me.btnProXRLiteTurnRelay2.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay2.TabIndex = 1
        Me.btnProXRLiteTurnRelay2.Tag = "1"
        Me.btnProXRLiteTurnRelay2.Text = "Turn Relay 2 On"
        Me.btnProXRLiteTurnRelay2.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay3
        '
        Me.btnProXRLiteTurnRelay3.Location = New System.Drawing.Point(54, 77)
        Me.btnProXRLiteTurnRelay3.Name = "btnProXRLiteTurnRelay3"
        Me.btnProXRLiteTurnRelay3.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay3.TabIndex = 2
        Me.btnProXRLiteTurnRelay3.Tag = "2"
        Me.btnProXRLiteTurnRelay3.Text = "Turn Relay 3 On"
        Me.btnProXRLiteTurnRelay3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay6
        '
        Me.btnProXRLiteTurnRelay6.Location = New System.Drawing.Point(175, 48)
        Me.btnProXRLiteTurnRelay6.Name = "btnProXRLiteTurnRelay6"
        Me.btnProXRLiteTurnRelay6.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay6.TabIndex = 5
        Me.btnProXRLiteTurnRelay6.Tag = "5"
        Me.btnProXRLiteTurnRelay6.Text = "Turn Relay 6 On"
        Me.btnProXRLiteTurnRelay6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay4
        '
        Me.btnProXRLiteTurnRelay4.Location = New System.Drawing.Point(55, 104)
        Me.btnProXRLiteTurnRelay4.Name = "btnProXRLiteTurnRelay4"
        Me.btnProXRLiteTurnRelay4.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay4.TabIndex = 3
        Me.btnProXRLiteTurnRelay4.Tag = "3"
        Me.btnProXRLiteTurnRelay4.Text = "Turn Relay 4 On"
        Me.btnProXRLiteTurnRelay4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay5
        '
        Me.btnProXRLiteTurnRelay5.Location = New System.Drawing.Point(174, 19)
        Me.btnProXRLiteTurnRelay5.Name = "btnProXRLiteTurnRelay5"
        Me.btnProXRLiteTurnRelay5.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay5.TabIndex = 4
        Me.btnProXRLiteTurnRelay5.Tag = "4"
        Me.btnProXRLiteTurnRelay5.Text = "Turn Relay 5 On"
        Me.btnProXRLiteTurnRelay5.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LocalRemote1)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(268, 56)
        Me.GroupBox3.TabIndex = 1123
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select a Remote Device for Communications"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 406)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(169, 13)
        Me.LinkLabel1.TabIndex = 1125
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Remote Access Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label7)
        Me.GroupBox23.Controls.Add(Me.Label4)
        Me.GroupBox23.Controls.Add(Me.Label6)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(3, 297)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(690, 106)
        Me.GroupBox23.TabIndex = 1124
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(81, 15)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(604, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 15)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Method"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Receive"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(604, 21)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(81, 36)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(604, 21)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(81, 57)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(604, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE2
        '
        Me.MORE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE2.Location = New System.Drawing.Point(632, 6)
        Me.MORE2.Name = "MORE2"
        Me.MORE2.Size = New System.Drawing.Size(63, 23)
        Me.MORE2.TabIndex = 1126
        Me.MORE2.Text = "MORE"
        Me.MORE2.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.ReadDataCollectionStatus)
        Me.GroupBox4.Controls.Add(Me.RDC_Off)
        Me.GroupBox4.Controls.Add(Me.RDC_On)
        Me.GroupBox4.Location = New System.Drawing.Point(277, 33)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(416, 73)
        Me.GroupBox4.TabIndex = 1127
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Remote Sensor Data Collection:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Red
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(177, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(228, 45)
        Me.Label2.TabIndex = 1118
        Me.Label2.Text = "Turn Off Remote Data Collection to Improve Communication Reliability when Using t" & _
            "his Control Panel!"
        '
        'ReadDataCollectionStatus
        '
        Me.ReadDataCollectionStatus.Location = New System.Drawing.Point(77, 19)
        Me.ReadDataCollectionStatus.Name = "ReadDataCollectionStatus"
        Me.ReadDataCollectionStatus.Size = New System.Drawing.Size(94, 46)
        Me.ReadDataCollectionStatus.TabIndex = 2
        Me.ReadDataCollectionStatus.Text = "Read Data Collection Status"
        Me.ReadDataCollectionStatus.UseVisualStyleBackColor = True
        '
        'RDC_Off
        '
        Me.RDC_Off.AutoSize = True
        Me.RDC_Off.Location = New System.Drawing.Point(23, 45)
        Me.RDC_Off.Name = "RDC_Off"
        Me.RDC_Off.Size = New System.Drawing.Size(39, 17)
        Me.RDC_Off.TabIndex = 1
        Me.RDC_Off.Text = "Off"
        Me.RDC_Off.UseVisualStyleBackColor = True
        '
        'RDC_On
        '
        Me.RDC_On.AutoSize = True
        Me.RDC_On.Checked = True
        Me.RDC_On.Location = New System.Drawing.Point(23, 22)
        Me.RDC_On.Name = "RDC_On"
        Me.RDC_On.Size = New System.Drawing.Size(39, 17)
        Me.RDC_On.TabIndex = 0
        Me.RDC_On.TabStop = True
        Me.RDC_On.Text = "On"
        Me.RDC_On.UseVisualStyleBackColor = True
        '
        'frmTunnel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(696, 296)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MORE2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SetupRemoteDevices)
        Me.Controls.Add(Me.MORE)
        Me.Name = "frmTunnel"
        Me.Text = "Fusion Remote Access: Gets you Connected to Nearby Wireless Fusion Controlle" & _
            "rs"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LocalRemote1 As System.Windows.Forms.ComboBox
    Friend WithEvents EnterTunnel As System.Windows.Forms.Button
    Friend WithEvents SetupRemoteDevices As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProXRLiteTurnRelay8 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay1 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay7 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay2 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay3 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay6 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay4 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CloseTunnel As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents Results As System.Windows.Forms.Label
    Friend WithEvents MORE2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RDC_Off As System.Windows.Forms.RadioButton
    Friend WithEvents RDC_On As System.Windows.Forms.RadioButton
    Friend WithEvents ReadDataCollectionStatus As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
