<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZR1xZR2x_Quality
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZR1xZR2x_Quality))
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Commands = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TestSelected = New System.Windows.Forms.CheckBox()
        Me.TestBanks = New System.Windows.Forms.HScrollBar()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.Pause = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Relay64 = New System.Windows.Forms.RadioButton()
        Me.Relay56 = New System.Windows.Forms.RadioButton()
        Me.Relay48 = New System.Windows.Forms.RadioButton()
        Me.Relay40 = New System.Windows.Forms.RadioButton()
        Me.Relay32 = New System.Windows.Forms.RadioButton()
        Me.Relay24 = New System.Windows.Forms.RadioButton()
        Me.Relay16 = New System.Windows.Forms.RadioButton()
        Me.Relay8 = New System.Windows.Forms.RadioButton()
        Me.Relay4 = New System.Windows.Forms.RadioButton()
        Me.Relay2 = New System.Windows.Forms.RadioButton()
        Me.Relay1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TestSpeed = New System.Windows.Forms.HScrollBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Reset = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(570, 260)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(371, 19)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "This Controller Processes the Following Command Sets:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Commands
        '
        Me.Commands.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commands.FormattingEnabled = True
        Me.Commands.ItemHeight = 18
        Me.Commands.Location = New System.Drawing.Point(564, 296)
        Me.Commands.Name = "Commands"
        Me.Commands.Size = New System.Drawing.Size(477, 238)
        Me.Commands.TabIndex = 71
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TestSelected)
        Me.GroupBox1.Controls.Add(Me.TestBanks)
        Me.GroupBox1.Controls.Add(Me.lb1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 142)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 82)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Test Relay Banks"
        Me.GroupBox1.Visible = False
        '
        'TestSelected
        '
        Me.TestSelected.AutoSize = True
        Me.TestSelected.Location = New System.Drawing.Point(13, 49)
        Me.TestSelected.Name = "TestSelected"
        Me.TestSelected.Size = New System.Drawing.Size(152, 17)
        Me.TestSelected.TabIndex = 4
        Me.TestSelected.Text = "Test Selected Bank ONLY"
        Me.TestSelected.UseVisualStyleBackColor = True
        '
        'TestBanks
        '
        Me.TestBanks.LargeChange = 1
        Me.TestBanks.Location = New System.Drawing.Point(13, 16)
        Me.TestBanks.Maximum = 32
        Me.TestBanks.Minimum = 1
        Me.TestBanks.Name = "TestBanks"
        Me.TestBanks.Size = New System.Drawing.Size(316, 21)
        Me.TestBanks.TabIndex = 3
        Me.TestBanks.Value = 1
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.Location = New System.Drawing.Point(351, 21)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(16, 16)
        Me.lb1.TabIndex = 2
        Me.lb1.Text = "1"
        '
        'Pause
        '
        Me.Pause.Location = New System.Drawing.Point(220, 92)
        Me.Pause.Name = "Pause"
        Me.Pause.Size = New System.Drawing.Size(174, 26)
        Me.Pause.TabIndex = 93
        Me.Pause.Text = "Pause Relay Test"
        Me.Pause.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Pause)
        Me.GroupBox2.Controls.Add(Me.Relay64)
        Me.GroupBox2.Controls.Add(Me.Relay56)
        Me.GroupBox2.Controls.Add(Me.Relay48)
        Me.GroupBox2.Controls.Add(Me.Relay40)
        Me.GroupBox2.Controls.Add(Me.Relay32)
        Me.GroupBox2.Controls.Add(Me.Relay24)
        Me.GroupBox2.Controls.Add(Me.Relay16)
        Me.GroupBox2.Controls.Add(Me.Relay8)
        Me.GroupBox2.Controls.Add(Me.Relay4)
        Me.GroupBox2.Controls.Add(Me.Relay2)
        Me.GroupBox2.Controls.Add(Me.Relay1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 124)
        Me.GroupBox2.TabIndex = 74
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test Relays"
        '
        'Relay64
        '
        Me.Relay64.AutoSize = True
        Me.Relay64.Location = New System.Drawing.Point(220, 65)
        Me.Relay64.Name = "Relay64"
        Me.Relay64.Size = New System.Drawing.Size(67, 17)
        Me.Relay64.TabIndex = 10
        Me.Relay64.Text = "64 Relay"
        Me.Relay64.UseVisualStyleBackColor = True
        Me.Relay64.Visible = False
        '
        'Relay56
        '
        Me.Relay56.AutoSize = True
        Me.Relay56.Location = New System.Drawing.Point(106, 65)
        Me.Relay56.Name = "Relay56"
        Me.Relay56.Size = New System.Drawing.Size(67, 17)
        Me.Relay56.TabIndex = 9
        Me.Relay56.Text = "56 Relay"
        Me.Relay56.UseVisualStyleBackColor = True
        Me.Relay56.Visible = False
        '
        'Relay48
        '
        Me.Relay48.AutoSize = True
        Me.Relay48.Location = New System.Drawing.Point(13, 65)
        Me.Relay48.Name = "Relay48"
        Me.Relay48.Size = New System.Drawing.Size(67, 17)
        Me.Relay48.TabIndex = 8
        Me.Relay48.Text = "48 Relay"
        Me.Relay48.UseVisualStyleBackColor = True
        Me.Relay48.Visible = False
        '
        'Relay40
        '
        Me.Relay40.AutoSize = True
        Me.Relay40.Location = New System.Drawing.Point(322, 42)
        Me.Relay40.Name = "Relay40"
        Me.Relay40.Size = New System.Drawing.Size(67, 17)
        Me.Relay40.TabIndex = 7
        Me.Relay40.Text = "40 Relay"
        Me.Relay40.UseVisualStyleBackColor = True
        Me.Relay40.Visible = False
        '
        'Relay32
        '
        Me.Relay32.AutoSize = True
        Me.Relay32.Location = New System.Drawing.Point(220, 42)
        Me.Relay32.Name = "Relay32"
        Me.Relay32.Size = New System.Drawing.Size(67, 17)
        Me.Relay32.TabIndex = 6
        Me.Relay32.Text = "32 Relay"
        Me.Relay32.UseVisualStyleBackColor = True
        Me.Relay32.Visible = False
        '
        'Relay24
        '
        Me.Relay24.AutoSize = True
        Me.Relay24.Location = New System.Drawing.Point(106, 42)
        Me.Relay24.Name = "Relay24"
        Me.Relay24.Size = New System.Drawing.Size(67, 17)
        Me.Relay24.TabIndex = 5
        Me.Relay24.Text = "24 Relay"
        Me.Relay24.UseVisualStyleBackColor = True
        Me.Relay24.Visible = False
        '
        'Relay16
        '
        Me.Relay16.AutoSize = True
        Me.Relay16.Location = New System.Drawing.Point(13, 42)
        Me.Relay16.Name = "Relay16"
        Me.Relay16.Size = New System.Drawing.Size(67, 17)
        Me.Relay16.TabIndex = 4
        Me.Relay16.Text = "16 Relay"
        Me.Relay16.UseVisualStyleBackColor = True
        Me.Relay16.Visible = False
        '
        'Relay8
        '
        Me.Relay8.AutoSize = True
        Me.Relay8.Location = New System.Drawing.Point(322, 19)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Size = New System.Drawing.Size(61, 17)
        Me.Relay8.TabIndex = 3
        Me.Relay8.Text = "8 Relay"
        Me.Relay8.UseVisualStyleBackColor = True
        Me.Relay8.Visible = False
        '
        'Relay4
        '
        Me.Relay4.AutoSize = True
        Me.Relay4.Location = New System.Drawing.Point(220, 19)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Size = New System.Drawing.Size(61, 17)
        Me.Relay4.TabIndex = 2
        Me.Relay4.Text = "4 Relay"
        Me.Relay4.UseVisualStyleBackColor = True
        Me.Relay4.Visible = False
        '
        'Relay2
        '
        Me.Relay2.AutoSize = True
        Me.Relay2.Checked = True
        Me.Relay2.Location = New System.Drawing.Point(106, 19)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(61, 17)
        Me.Relay2.TabIndex = 1
        Me.Relay2.TabStop = True
        Me.Relay2.Text = "2 Relay"
        Me.Relay2.UseVisualStyleBackColor = True
        '
        'Relay1
        '
        Me.Relay1.AutoSize = True
        Me.Relay1.Location = New System.Drawing.Point(13, 19)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(61, 17)
        Me.Relay1.TabIndex = 0
        Me.Relay1.Text = "1 Relay"
        Me.Relay1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TestSpeed)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 230)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(400, 50)
        Me.GroupBox3.TabIndex = 74
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Testing Speed"
        '
        'TestSpeed
        '
        Me.TestSpeed.LargeChange = 1
        Me.TestSpeed.Location = New System.Drawing.Point(13, 16)
        Me.TestSpeed.Maximum = 250
        Me.TestSpeed.Minimum = 3
        Me.TestSpeed.Name = "TestSpeed"
        Me.TestSpeed.Size = New System.Drawing.Size(316, 21)
        Me.TestSpeed.TabIndex = 3
        Me.TestSpeed.Value = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(351, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "10"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 299)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 13)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Program/Run Jumper Test:"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(186, 294)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 23)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "FAIL"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(186, 326)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 23)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "FAIL"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(93, 331)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "LED Visual Test:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(186, 359)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 23)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "FAIL"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(69, 364)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 13)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "Relay Continuity Test:"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(186, 392)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 23)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "FAIL"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(56, 397)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 13)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "XR Expansion Port Test:"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(186, 425)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 23)
        Me.Label11.TabIndex = 85
        Me.Label11.Text = "FAIL"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 430)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(174, 13)
        Me.Label12.TabIndex = 84
        Me.Label12.Text = "Communications Module 3.3V Test:"
        Me.Label12.Visible = False
        '
        'Timer1
        '
        '
        'Reset
        '
        Me.Reset.Location = New System.Drawing.Point(334, 287)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(78, 37)
        Me.Reset.TabIndex = 86
        Me.Reset.Text = "Reset Test"
        Me.Reset.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Green
        Me.Label13.Location = New System.Drawing.Point(5, 494)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(407, 77)
        Me.Label13.TabIndex = 87
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(186, 460)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 23)
        Me.Label14.TabIndex = 89
        Me.Label14.Text = "FAIL"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(28, 465)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(151, 13)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "Measure Aux Output Voltages:"
        Me.Label15.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(251, 465)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 13)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "Not Available on All Models"
        Me.Label16.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(253, 430)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 13)
        Me.Label17.TabIndex = 91
        Me.Label17.Text = "Not Available on All Models"
        Me.Label17.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(253, 397)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(136, 13)
        Me.Label18.TabIndex = 92
        Me.Label18.Text = "Not Available on All Models"
        Me.Label18.Visible = False
        '
        'frmZR1xZR2x_Quality
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 571)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Commands)
        Me.Name = "frmZR1xZR2x_Quality"
        Me.Text = "ZR1x/ZR2x Series Quality Control and Diagnostics"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Commands As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TestBanks As System.Windows.Forms.HScrollBar
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Relay8 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay4 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay2 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TestSpeed As System.Windows.Forms.HScrollBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Relay64 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay56 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay48 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay40 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay32 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay24 As System.Windows.Forms.RadioButton
    Friend WithEvents Relay16 As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TestSelected As System.Windows.Forms.CheckBox
    Friend WithEvents Pause As System.Windows.Forms.Button
End Class
