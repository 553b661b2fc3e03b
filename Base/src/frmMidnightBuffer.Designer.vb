<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMidnightBuffer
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
        Me.CheckBoxR1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxR2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxR3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxR4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxR5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxR6 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxR7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxR8 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.scrollSetBank = New System.Windows.Forms.HScrollBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxC1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC3 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxC6 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxP1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP3 = New System.Windows.Forms.CheckBox()
        Me.btnCheckAllProXRCommandStatus = New System.Windows.Forms.Button()
        Me.CheckBoxP4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP8 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP5 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxP6 = New System.Windows.Forms.CheckBox()
        Me.btnCheckAllMidnightStatus = New System.Windows.Forms.Button()
        Me.btnClearAllMidnightStatus = New System.Windows.Forms.Button()
        Me.btnCheckAllControlStatus = New System.Windows.Forms.Button()
        Me.btnClearAllControlStatus = New System.Windows.Forms.Button()
        Me.btnClearAllProXRCommandStatus = New System.Windows.Forms.Button()
        Me.btnApplyToAllBanks = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.Bar = New System.Windows.Forms.ProgressBar()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBoxR1
        '
        Me.CheckBoxR1.AutoSize = True
        Me.CheckBoxR1.Location = New System.Drawing.Point(19, 19)
        Me.CheckBoxR1.Name = "CheckBoxR1"
        Me.CheckBoxR1.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxR1.TabIndex = 1
        Me.CheckBoxR1.Text = "Relay 1"
        Me.CheckBoxR1.UseVisualStyleBackColor = True
        '
        'CheckBoxR2
        '
        Me.CheckBoxR2.AutoSize = True
        Me.CheckBoxR2.Location = New System.Drawing.Point(19, 42)
        Me.CheckBoxR2.Name = "CheckBoxR2"
        Me.CheckBoxR2.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxR2.TabIndex = 1
        Me.CheckBoxR2.Text = "Relay 2"
        Me.CheckBoxR2.UseVisualStyleBackColor = True
        '
        'CheckBoxR3
        '
        Me.CheckBoxR3.AutoSize = True
        Me.CheckBoxR3.Location = New System.Drawing.Point(19, 65)
        Me.CheckBoxR3.Name = "CheckBoxR3"
        Me.CheckBoxR3.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxR3.TabIndex = 1
        Me.CheckBoxR3.Text = "Relay 3"
        Me.CheckBoxR3.UseVisualStyleBackColor = True
        '
        'CheckBoxR4
        '
        Me.CheckBoxR4.AutoSize = True
        Me.CheckBoxR4.Location = New System.Drawing.Point(19, 88)
        Me.CheckBoxR4.Name = "CheckBoxR4"
        Me.CheckBoxR4.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxR4.TabIndex = 1
        Me.CheckBoxR4.Text = "Relay 4"
        Me.CheckBoxR4.UseVisualStyleBackColor = True
        '
        'CheckBoxR5
        '
        Me.CheckBoxR5.AutoSize = True
        Me.CheckBoxR5.Location = New System.Drawing.Point(19, 111)
        Me.CheckBoxR5.Name = "CheckBoxR5"
        Me.CheckBoxR5.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxR5.TabIndex = 1
        Me.CheckBoxR5.Text = "Relay 5"
        Me.CheckBoxR5.UseVisualStyleBackColor = True
        '
        'CheckBoxR6
        '
        Me.CheckBoxR6.AutoSize = True
        Me.CheckBoxR6.Location = New System.Drawing.Point(19, 134)
        Me.CheckBoxR6.Name = "CheckBoxR6"
        Me.CheckBoxR6.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxR6.TabIndex = 1
        Me.CheckBoxR6.Text = "Relay 6"
        Me.CheckBoxR6.UseVisualStyleBackColor = True
        '
        'CheckBoxR7
        '
        Me.CheckBoxR7.AutoSize = True
        Me.CheckBoxR7.Location = New System.Drawing.Point(19, 157)
        Me.CheckBoxR7.Name = "CheckBoxR7"
        Me.CheckBoxR7.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxR7.TabIndex = 1
        Me.CheckBoxR7.Text = "Relay 7"
        Me.CheckBoxR7.UseVisualStyleBackColor = True
        '
        'CheckBoxR8
        '
        Me.CheckBoxR8.AutoSize = True
        Me.CheckBoxR8.Location = New System.Drawing.Point(19, 180)
        Me.CheckBoxR8.Name = "CheckBoxR8"
        Me.CheckBoxR8.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxR8.TabIndex = 1
        Me.CheckBoxR8.Text = "Relay 8"
        Me.CheckBoxR8.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.scrollSetBank)
        Me.GroupBox12.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(311, 47)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Send Commands to Relay Bank: 1"
        '
        'scrollSetBank
        '
        Me.scrollSetBank.LargeChange = 1
        Me.scrollSetBank.Location = New System.Drawing.Point(9, 18)
        Me.scrollSetBank.Maximum = 32
        Me.scrollSetBank.Minimum = 1
        Me.scrollSetBank.Name = "scrollSetBank"
        Me.scrollSetBank.Size = New System.Drawing.Size(295, 19)
        Me.scrollSetBank.TabIndex = 1
        Me.scrollSetBank.Value = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBoxR1)
        Me.GroupBox1.Controls.Add(Me.CheckBoxR2)
        Me.GroupBox1.Controls.Add(Me.CheckBoxR3)
        Me.GroupBox1.Controls.Add(Me.CheckBoxR4)
        Me.GroupBox1.Controls.Add(Me.CheckBoxR8)
        Me.GroupBox1.Controls.Add(Me.CheckBoxR5)
        Me.GroupBox1.Controls.Add(Me.CheckBoxR7)
        Me.GroupBox1.Controls.Add(Me.CheckBoxR6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(141, 279)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Time Relay State"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBoxC1)
        Me.GroupBox2.Controls.Add(Me.CheckBoxC2)
        Me.GroupBox2.Controls.Add(Me.CheckBoxC3)
        Me.GroupBox2.Controls.Add(Me.CheckBoxC4)
        Me.GroupBox2.Controls.Add(Me.CheckBoxC8)
        Me.GroupBox2.Controls.Add(Me.CheckBoxC5)
        Me.GroupBox2.Controls.Add(Me.CheckBoxC7)
        Me.GroupBox2.Controls.Add(Me.CheckBoxC6)
        Me.GroupBox2.Location = New System.Drawing.Point(175, 72)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(141, 279)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ProXR Relay State"
        '
        'CheckBoxC1
        '
        Me.CheckBoxC1.AutoSize = True
        Me.CheckBoxC1.Location = New System.Drawing.Point(19, 19)
        Me.CheckBoxC1.Name = "CheckBoxC1"
        Me.CheckBoxC1.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxC1.TabIndex = 1
        Me.CheckBoxC1.Text = "Relay 1"
        Me.CheckBoxC1.UseVisualStyleBackColor = True
        '
        'CheckBoxC2
        '
        Me.CheckBoxC2.AutoSize = True
        Me.CheckBoxC2.Location = New System.Drawing.Point(19, 42)
        Me.CheckBoxC2.Name = "CheckBoxC2"
        Me.CheckBoxC2.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxC2.TabIndex = 1
        Me.CheckBoxC2.Text = "Relay 2"
        Me.CheckBoxC2.UseVisualStyleBackColor = True
        '
        'CheckBoxC3
        '
        Me.CheckBoxC3.AutoSize = True
        Me.CheckBoxC3.Location = New System.Drawing.Point(19, 65)
        Me.CheckBoxC3.Name = "CheckBoxC3"
        Me.CheckBoxC3.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxC3.TabIndex = 1
        Me.CheckBoxC3.Text = "Relay 3"
        Me.CheckBoxC3.UseVisualStyleBackColor = True
        '
        'CheckBoxC4
        '
        Me.CheckBoxC4.AutoSize = True
        Me.CheckBoxC4.Location = New System.Drawing.Point(19, 88)
        Me.CheckBoxC4.Name = "CheckBoxC4"
        Me.CheckBoxC4.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxC4.TabIndex = 1
        Me.CheckBoxC4.Text = "Relay 4"
        Me.CheckBoxC4.UseVisualStyleBackColor = True
        '
        'CheckBoxC8
        '
        Me.CheckBoxC8.AutoSize = True
        Me.CheckBoxC8.Location = New System.Drawing.Point(19, 180)
        Me.CheckBoxC8.Name = "CheckBoxC8"
        Me.CheckBoxC8.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxC8.TabIndex = 1
        Me.CheckBoxC8.Text = "Relay 8"
        Me.CheckBoxC8.UseVisualStyleBackColor = True
        '
        'CheckBoxC5
        '
        Me.CheckBoxC5.AutoSize = True
        Me.CheckBoxC5.Location = New System.Drawing.Point(19, 111)
        Me.CheckBoxC5.Name = "CheckBoxC5"
        Me.CheckBoxC5.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxC5.TabIndex = 1
        Me.CheckBoxC5.Text = "Relay 5"
        Me.CheckBoxC5.UseVisualStyleBackColor = True
        '
        'CheckBoxC7
        '
        Me.CheckBoxC7.AutoSize = True
        Me.CheckBoxC7.Location = New System.Drawing.Point(19, 157)
        Me.CheckBoxC7.Name = "CheckBoxC7"
        Me.CheckBoxC7.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxC7.TabIndex = 1
        Me.CheckBoxC7.Text = "Relay 7"
        Me.CheckBoxC7.UseVisualStyleBackColor = True
        '
        'CheckBoxC6
        '
        Me.CheckBoxC6.AutoSize = True
        Me.CheckBoxC6.Location = New System.Drawing.Point(19, 134)
        Me.CheckBoxC6.Name = "CheckBoxC6"
        Me.CheckBoxC6.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxC6.TabIndex = 1
        Me.CheckBoxC6.Text = "Relay 6"
        Me.CheckBoxC6.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBoxP1)
        Me.GroupBox3.Controls.Add(Me.CheckBoxP2)
        Me.GroupBox3.Controls.Add(Me.CheckBoxP3)
        Me.GroupBox3.Controls.Add(Me.btnCheckAllProXRCommandStatus)
        Me.GroupBox3.Controls.Add(Me.CheckBoxP4)
        Me.GroupBox3.Controls.Add(Me.CheckBoxP8)
        Me.GroupBox3.Controls.Add(Me.CheckBoxP5)
        Me.GroupBox3.Controls.Add(Me.CheckBoxP7)
        Me.GroupBox3.Controls.Add(Me.CheckBoxP6)
        Me.GroupBox3.Location = New System.Drawing.Point(337, 72)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(141, 279)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Timer/ProXR Control"
        '
        'CheckBoxP1
        '
        Me.CheckBoxP1.AutoSize = True
        Me.CheckBoxP1.Location = New System.Drawing.Point(19, 19)
        Me.CheckBoxP1.Name = "CheckBoxP1"
        Me.CheckBoxP1.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxP1.TabIndex = 1
        Me.CheckBoxP1.Tag = "1"
        Me.CheckBoxP1.Text = "Relay 1"
        Me.CheckBoxP1.UseVisualStyleBackColor = True
        '
        'CheckBoxP2
        '
        Me.CheckBoxP2.AutoSize = True
        Me.CheckBoxP2.Location = New System.Drawing.Point(19, 42)
        Me.CheckBoxP2.Name = "CheckBoxP2"
        Me.CheckBoxP2.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxP2.TabIndex = 1
        Me.CheckBoxP2.Tag = "2"
        Me.CheckBoxP2.Text = "Relay 2"
        Me.CheckBoxP2.UseVisualStyleBackColor = True
        '
        'CheckBoxP3
        '
        Me.CheckBoxP3.AutoSize = True
        Me.CheckBoxP3.Location = New System.Drawing.Point(19, 65)
        Me.CheckBoxP3.Name = "CheckBoxP3"
        Me.CheckBoxP3.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxP3.TabIndex = 1
        Me.CheckBoxP3.Tag = "3"
        Me.CheckBoxP3.Text = "Relay 3"
        Me.CheckBoxP3.UseVisualStyleBackColor = True
        '
        'btnCheckAllProXRCommandStatus
        '
        Me.btnCheckAllProXRCommandStatus.Location = New System.Drawing.Point(19, 216)
        Me.btnCheckAllProXRCommandStatus.Name = "btnCheckAllProXRCommandStatus"
        Me.btnCheckAllProXRCommandStatus.Size = New System.Drawing.Size(75, 23)
        Me.btnCheckAllProXRCommandStatus.TabIndex = 6
        Me.btnCheckAllProXRCommandStatus.Text = "Check All"
        Me.btnCheckAllProXRCommandStatus.UseVisualStyleBackColor = True
        '
        'CheckBoxP4
        '
        Me.CheckBoxP4.AutoSize = True
        Me.CheckBoxP4.Location = New System.Drawing.Point(19, 88)
        Me.CheckBoxP4.Name = "CheckBoxP4"
        Me.CheckBoxP4.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxP4.TabIndex = 1
        Me.CheckBoxP4.Tag = "4"
        Me.CheckBoxP4.Text = "Relay 4"
        Me.CheckBoxP4.UseVisualStyleBackColor = True
        '
        'CheckBoxP8
        '
        Me.CheckBoxP8.AutoSize = True
        Me.CheckBoxP8.Location = New System.Drawing.Point(19, 180)
        Me.CheckBoxP8.Name = "CheckBoxP8"
        Me.CheckBoxP8.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxP8.TabIndex = 1
        Me.CheckBoxP8.Tag = "8"
        Me.CheckBoxP8.Text = "Relay 8"
        Me.CheckBoxP8.UseVisualStyleBackColor = True
        '
        'CheckBoxP5
        '
        Me.CheckBoxP5.AutoSize = True
        Me.CheckBoxP5.Location = New System.Drawing.Point(19, 111)
        Me.CheckBoxP5.Name = "CheckBoxP5"
        Me.CheckBoxP5.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxP5.TabIndex = 1
        Me.CheckBoxP5.Tag = "5"
        Me.CheckBoxP5.Text = "Relay 5"
        Me.CheckBoxP5.UseVisualStyleBackColor = True
        '
        'CheckBoxP7
        '
        Me.CheckBoxP7.AutoSize = True
        Me.CheckBoxP7.Location = New System.Drawing.Point(19, 157)
        Me.CheckBoxP7.Name = "CheckBoxP7"
        Me.CheckBoxP7.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxP7.TabIndex = 1
        Me.CheckBoxP7.Tag = "7"
        Me.CheckBoxP7.Text = "Relay 7"
        Me.CheckBoxP7.UseVisualStyleBackColor = True
        '
        'CheckBoxP6
        '
        Me.CheckBoxP6.AutoSize = True
        Me.CheckBoxP6.Location = New System.Drawing.Point(19, 134)
        Me.CheckBoxP6.Name = "CheckBoxP6"
        Me.CheckBoxP6.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxP6.TabIndex = 1
        Me.CheckBoxP6.Tag = "6"
        Me.CheckBoxP6.Text = "Relay 6"
        Me.CheckBoxP6.UseVisualStyleBackColor = True
        '
        'btnCheckAllMidnightStatus
        '
        Me.btnCheckAllMidnightStatus.Location = New System.Drawing.Point(31, 288)
        Me.btnCheckAllMidnightStatus.Name = "btnCheckAllMidnightStatus"
        Me.btnCheckAllMidnightStatus.Size = New System.Drawing.Size(75, 23)
        Me.btnCheckAllMidnightStatus.TabIndex = 6
        Me.btnCheckAllMidnightStatus.Text = "Check All"
        Me.btnCheckAllMidnightStatus.UseVisualStyleBackColor = True
        '
        'btnClearAllMidnightStatus
        '
        Me.btnClearAllMidnightStatus.Location = New System.Drawing.Point(31, 317)
        Me.btnClearAllMidnightStatus.Name = "btnClearAllMidnightStatus"
        Me.btnClearAllMidnightStatus.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAllMidnightStatus.TabIndex = 6
        Me.btnClearAllMidnightStatus.Text = "Clear All"
        Me.btnClearAllMidnightStatus.UseVisualStyleBackColor = True
        '
        'btnCheckAllControlStatus
        '
        Me.btnCheckAllControlStatus.Location = New System.Drawing.Point(194, 287)
        Me.btnCheckAllControlStatus.Name = "btnCheckAllControlStatus"
        Me.btnCheckAllControlStatus.Size = New System.Drawing.Size(75, 23)
        Me.btnCheckAllControlStatus.TabIndex = 6
        Me.btnCheckAllControlStatus.Text = "Check All"
        Me.btnCheckAllControlStatus.UseVisualStyleBackColor = True
        '
        'btnClearAllControlStatus
        '
        Me.btnClearAllControlStatus.Location = New System.Drawing.Point(194, 316)
        Me.btnClearAllControlStatus.Name = "btnClearAllControlStatus"
        Me.btnClearAllControlStatus.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAllControlStatus.TabIndex = 6
        Me.btnClearAllControlStatus.Text = "Clear All"
        Me.btnClearAllControlStatus.UseVisualStyleBackColor = True
        '
        'btnClearAllProXRCommandStatus
        '
        Me.btnClearAllProXRCommandStatus.Location = New System.Drawing.Point(356, 317)
        Me.btnClearAllProXRCommandStatus.Name = "btnClearAllProXRCommandStatus"
        Me.btnClearAllProXRCommandStatus.Size = New System.Drawing.Size(75, 23)
        Me.btnClearAllProXRCommandStatus.TabIndex = 6
        Me.btnClearAllProXRCommandStatus.Text = "Clear All"
        Me.btnClearAllProXRCommandStatus.UseVisualStyleBackColor = True
        '
        'btnApplyToAllBanks
        '
        Me.btnApplyToAllBanks.Location = New System.Drawing.Point(343, 18)
        Me.btnApplyToAllBanks.Name = "btnApplyToAllBanks"
        Me.btnApplyToAllBanks.Size = New System.Drawing.Size(135, 37)
        Me.btnApplyToAllBanks.TabIndex = 6
        Me.btnApplyToAllBanks.Text = "Apply These Settings to All Banks"
        Me.btnApplyToAllBanks.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(264, 357)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 51)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(382, 357)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 51)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(12, 357)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 52)
        Me.btnChangeMode.TabIndex = 77
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'Bar
        '
        Me.Bar.Location = New System.Drawing.Point(12, 357)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(466, 51)
        Me.Bar.TabIndex = 78
        Me.Bar.Value = 1
        Me.Bar.Visible = False
        '
        'frmMidnightBuffer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 424)
        Me.Controls.Add(Me.Bar)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnClearAllProXRCommandStatus)
        Me.Controls.Add(Me.btnClearAllControlStatus)
        Me.Controls.Add(Me.btnClearAllMidnightStatus)
        Me.Controls.Add(Me.btnCheckAllControlStatus)
        Me.Controls.Add(Me.btnApplyToAllBanks)
        Me.Controls.Add(Me.btnCheckAllMidnightStatus)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox12)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMidnightBuffer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Midnight Buffer"
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckBoxR1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxR2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxR3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxR4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxR5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxR6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxR7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxR8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents scrollSetBank As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxC1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxC6 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxP1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxP2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxP3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxP4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxP8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxP5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxP7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxP6 As System.Windows.Forms.CheckBox
    Friend WithEvents btnCheckAllMidnightStatus As System.Windows.Forms.Button
    Friend WithEvents btnClearAllMidnightStatus As System.Windows.Forms.Button
    Friend WithEvents btnCheckAllProXRCommandStatus As System.Windows.Forms.Button
    Friend WithEvents btnCheckAllControlStatus As System.Windows.Forms.Button
    Friend WithEvents btnClearAllControlStatus As System.Windows.Forms.Button
    Friend WithEvents btnClearAllProXRCommandStatus As System.Windows.Forms.Button
    Friend WithEvents btnApplyToAllBanks As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents Bar As System.Windows.Forms.ProgressBar
End Class
