<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMidnightBufferFusion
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
        Me.Holiday = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox12.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.SuspendLayout
        '
        'CheckBoxR1
        '
        Me.CheckBoxR1.AutoSize = true
        Me.CheckBoxR1.Location = New System.Drawing.Point(25, 23)
        Me.CheckBoxR1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxR1.Name = "CheckBoxR1"
        Me.CheckBoxR1.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxR1.TabIndex = 1
        Me.CheckBoxR1.Text = "Relay 1"
        Me.CheckBoxR1.UseVisualStyleBackColor = true
        '
        'CheckBoxR2
        '
        Me.CheckBoxR2.AutoSize = true
        Me.CheckBoxR2.Location = New System.Drawing.Point(25, 52)
        Me.CheckBoxR2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxR2.Name = "CheckBoxR2"
        Me.CheckBoxR2.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxR2.TabIndex = 1
        Me.CheckBoxR2.Text = "Relay 2"
        Me.CheckBoxR2.UseVisualStyleBackColor = true
        '
        'CheckBoxR3
        '
        Me.CheckBoxR3.AutoSize = true
        Me.CheckBoxR3.Location = New System.Drawing.Point(25, 80)
        Me.CheckBoxR3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxR3.Name = "CheckBoxR3"
        Me.CheckBoxR3.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxR3.TabIndex = 1
        Me.CheckBoxR3.Text = "Relay 3"
        Me.CheckBoxR3.UseVisualStyleBackColor = true
        '
        'CheckBoxR4
        '
        Me.CheckBoxR4.AutoSize = true
        Me.CheckBoxR4.Location = New System.Drawing.Point(25, 108)
        Me.CheckBoxR4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxR4.Name = "CheckBoxR4"
        Me.CheckBoxR4.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxR4.TabIndex = 1
        Me.CheckBoxR4.Text = "Relay 4"
        Me.CheckBoxR4.UseVisualStyleBackColor = true
        '
        'CheckBoxR5
        '
        Me.CheckBoxR5.AutoSize = true
        Me.CheckBoxR5.Location = New System.Drawing.Point(25, 137)
        Me.CheckBoxR5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxR5.Name = "CheckBoxR5"
        Me.CheckBoxR5.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxR5.TabIndex = 1
        Me.CheckBoxR5.Text = "Relay 5"
        Me.CheckBoxR5.UseVisualStyleBackColor = true
        '
        'CheckBoxR6
        '
        Me.CheckBoxR6.AutoSize = true
        Me.CheckBoxR6.Location = New System.Drawing.Point(25, 165)
        Me.CheckBoxR6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxR6.Name = "CheckBoxR6"
        Me.CheckBoxR6.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxR6.TabIndex = 1
        Me.CheckBoxR6.Text = "Relay 6"
        Me.CheckBoxR6.UseVisualStyleBackColor = true
        '
        'CheckBoxR7
        '
        Me.CheckBoxR7.AutoSize = true
        Me.CheckBoxR7.Location = New System.Drawing.Point(25, 193)
        Me.CheckBoxR7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxR7.Name = "CheckBoxR7"
        Me.CheckBoxR7.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxR7.TabIndex = 1
        Me.CheckBoxR7.Text = "Relay 7"
        Me.CheckBoxR7.UseVisualStyleBackColor = true
        '
        'CheckBoxR8
        '
        Me.CheckBoxR8.AutoSize = true
        Me.CheckBoxR8.Location = New System.Drawing.Point(25, 222)
        Me.CheckBoxR8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxR8.Name = "CheckBoxR8"
        Me.CheckBoxR8.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxR8.TabIndex = 1
        Me.CheckBoxR8.Text = "Relay 8"
        Me.CheckBoxR8.UseVisualStyleBackColor = true
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.scrollSetBank)
        Me.GroupBox12.Location = New System.Drawing.Point(16, 10)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(415, 58)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = false
        Me.GroupBox12.Text = "Send Commands to Relay Bank: 1"
        '
        'scrollSetBank
        '
        Me.scrollSetBank.LargeChange = 1
        Me.scrollSetBank.Location = New System.Drawing.Point(12, 22)
        Me.scrollSetBank.Maximum = 32
        Me.scrollSetBank.Minimum = 1
        Me.scrollSetBank.Name = "scrollSetBank"
        Me.scrollSetBank.Size = New System.Drawing.Size(393, 19)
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
        Me.GroupBox1.Location = New System.Drawing.Point(16, 89)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(188, 343)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "ProXR Relay State"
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
        Me.GroupBox2.Location = New System.Drawing.Point(233, 89)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(188, 343)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Ixbelio Relay State"
        '
        'CheckBoxC1
        '
        Me.CheckBoxC1.AutoSize = true
        Me.CheckBoxC1.Location = New System.Drawing.Point(25, 23)
        Me.CheckBoxC1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxC1.Name = "CheckBoxC1"
        Me.CheckBoxC1.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxC1.TabIndex = 1
        Me.CheckBoxC1.Text = "Relay 1"
        Me.CheckBoxC1.UseVisualStyleBackColor = true
        '
        'CheckBoxC2
        '
        Me.CheckBoxC2.AutoSize = true
        Me.CheckBoxC2.Location = New System.Drawing.Point(25, 52)
        Me.CheckBoxC2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxC2.Name = "CheckBoxC2"
        Me.CheckBoxC2.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxC2.TabIndex = 1
        Me.CheckBoxC2.Text = "Relay 2"
        Me.CheckBoxC2.UseVisualStyleBackColor = true
        '
        'CheckBoxC3
        '
        Me.CheckBoxC3.AutoSize = true
        Me.CheckBoxC3.Location = New System.Drawing.Point(25, 80)
        Me.CheckBoxC3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxC3.Name = "CheckBoxC3"
        Me.CheckBoxC3.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxC3.TabIndex = 1
        Me.CheckBoxC3.Text = "Relay 3"
        Me.CheckBoxC3.UseVisualStyleBackColor = true
        '
        'CheckBoxC4
        '
        Me.CheckBoxC4.AutoSize = true
        Me.CheckBoxC4.Location = New System.Drawing.Point(25, 108)
        Me.CheckBoxC4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxC4.Name = "CheckBoxC4"
        Me.CheckBoxC4.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxC4.TabIndex = 1
        Me.CheckBoxC4.Text = "Relay 4"
        Me.CheckBoxC4.UseVisualStyleBackColor = true
        '
        'CheckBoxC8
        '
        Me.CheckBoxC8.AutoSize = true
        Me.CheckBoxC8.Location = New System.Drawing.Point(25, 222)
        Me.CheckBoxC8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxC8.Name = "CheckBoxC8"
        Me.CheckBoxC8.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxC8.TabIndex = 1
        Me.CheckBoxC8.Text = "Relay 8"
        Me.CheckBoxC8.UseVisualStyleBackColor = true
        '
        'CheckBoxC5
        '
        Me.CheckBoxC5.AutoSize = true
        Me.CheckBoxC5.Location = New System.Drawing.Point(25, 137)
        Me.CheckBoxC5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxC5.Name = "CheckBoxC5"
        Me.CheckBoxC5.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxC5.TabIndex = 1
        Me.CheckBoxC5.Text = "Relay 5"
        Me.CheckBoxC5.UseVisualStyleBackColor = true
        '
        'CheckBoxC7
        '
        Me.CheckBoxC7.AutoSize = true
        Me.CheckBoxC7.Location = New System.Drawing.Point(25, 193)
        Me.CheckBoxC7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxC7.Name = "CheckBoxC7"
        Me.CheckBoxC7.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxC7.TabIndex = 1
        Me.CheckBoxC7.Text = "Relay 7"
        Me.CheckBoxC7.UseVisualStyleBackColor = true
        '
        'CheckBoxC6
        '
        Me.CheckBoxC6.AutoSize = true
        Me.CheckBoxC6.Location = New System.Drawing.Point(25, 165)
        Me.CheckBoxC6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxC6.Name = "CheckBoxC6"
        Me.CheckBoxC6.Size = New System.Drawing.Size(78, 21)
        Me.CheckBoxC6.TabIndex = 1
        Me.CheckBoxC6.Text = "Relay 6"
        Me.CheckBoxC6.UseVisualStyleBackColor = true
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
        Me.GroupBox3.Location = New System.Drawing.Point(449, 89)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(188, 343)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "Ixbelio/ProXR Control"
        '
        'CheckBoxP1
        '
        Me.CheckBoxP1.Location = New System.Drawing.Point(25, 23)
        Me.CheckBoxP1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxP1.Name = "CheckBoxP1"
        Me.CheckBoxP1.Size = New System.Drawing.Size(155, 26)
        Me.CheckBoxP1.TabIndex = 1
        Me.CheckBoxP1.Tag = "1"
        Me.CheckBoxP1.Text = "Relay 1"
        Me.CheckBoxP1.UseVisualStyleBackColor = true
        '
        'CheckBoxP2
        '
        Me.CheckBoxP2.Location = New System.Drawing.Point(25, 52)
        Me.CheckBoxP2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxP2.Name = "CheckBoxP2"
        Me.CheckBoxP2.Size = New System.Drawing.Size(155, 26)
        Me.CheckBoxP2.TabIndex = 1
        Me.CheckBoxP2.Tag = "2"
        Me.CheckBoxP2.Text = "Relay 2"
        Me.CheckBoxP2.UseVisualStyleBackColor = true
        '
        'CheckBoxP3
        '
        Me.CheckBoxP3.Location = New System.Drawing.Point(25, 80)
        Me.CheckBoxP3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxP3.Name = "CheckBoxP3"
        Me.CheckBoxP3.Size = New System.Drawing.Size(155, 26)
        Me.CheckBoxP3.TabIndex = 1
        Me.CheckBoxP3.Tag = "3"
        Me.CheckBoxP3.Text = "Relay 3"
        Me.CheckBoxP3.UseVisualStyleBackColor = true
        '
        'btnCheckAllProXRCommandStatus
        '
        Me.btnCheckAllProXRCommandStatus.Location = New System.Drawing.Point(25, 266)
        Me.btnCheckAllProXRCommandStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCheckAllProXRCommandStatus.Name = "btnCheckAllProXRCommandStatus"
        Me.btnCheckAllProXRCommandStatus.Size = New System.Drawing.Size(100, 28)
        Me.btnCheckAllProXRCommandStatus.TabIndex = 6
        Me.btnCheckAllProXRCommandStatus.Text = "Check All"
        Me.btnCheckAllProXRCommandStatus.UseVisualStyleBackColor = true
        '
        'CheckBoxP4
        '
        Me.CheckBoxP4.Location = New System.Drawing.Point(25, 108)
        Me.CheckBoxP4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxP4.Name = "CheckBoxP4"
        Me.CheckBoxP4.Size = New System.Drawing.Size(155, 26)
        Me.CheckBoxP4.TabIndex = 1
        Me.CheckBoxP4.Tag = "4"
        Me.CheckBoxP4.Text = "Relay 4"
        Me.CheckBoxP4.UseVisualStyleBackColor = true
        '
        'CheckBoxP8
        '
        Me.CheckBoxP8.Location = New System.Drawing.Point(25, 222)
        Me.CheckBoxP8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxP8.Name = "CheckBoxP8"
        Me.CheckBoxP8.Size = New System.Drawing.Size(155, 26)
        Me.CheckBoxP8.TabIndex = 1
        Me.CheckBoxP8.Tag = "8"
        Me.CheckBoxP8.Text = "Relay 8"
        Me.CheckBoxP8.UseVisualStyleBackColor = true
        '
        'CheckBoxP5
        '
        Me.CheckBoxP5.Location = New System.Drawing.Point(25, 137)
        Me.CheckBoxP5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxP5.Name = "CheckBoxP5"
        Me.CheckBoxP5.Size = New System.Drawing.Size(155, 26)
        Me.CheckBoxP5.TabIndex = 1
        Me.CheckBoxP5.Tag = "5"
        Me.CheckBoxP5.Text = "Relay 5"
        Me.CheckBoxP5.UseVisualStyleBackColor = true
        '
        'CheckBoxP7
        '
        Me.CheckBoxP7.Location = New System.Drawing.Point(25, 193)
        Me.CheckBoxP7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxP7.Name = "CheckBoxP7"
        Me.CheckBoxP7.Size = New System.Drawing.Size(155, 26)
        Me.CheckBoxP7.TabIndex = 1
        Me.CheckBoxP7.Tag = "7"
        Me.CheckBoxP7.Text = "Relay 7"
        Me.CheckBoxP7.UseVisualStyleBackColor = true
        '
        'CheckBoxP6
        '
        Me.CheckBoxP6.Location = New System.Drawing.Point(25, 165)
        Me.CheckBoxP6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBoxP6.Name = "CheckBoxP6"
        Me.CheckBoxP6.Size = New System.Drawing.Size(155, 26)
        Me.CheckBoxP6.TabIndex = 1
        Me.CheckBoxP6.Tag = "6"
        Me.CheckBoxP6.Text = "Relay 6"
        Me.CheckBoxP6.UseVisualStyleBackColor = true
        '
        'btnCheckAllMidnightStatus
        '
        Me.btnCheckAllMidnightStatus.Location = New System.Drawing.Point(41, 354)
        Me.btnCheckAllMidnightStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCheckAllMidnightStatus.Name = "btnCheckAllMidnightStatus"
        Me.btnCheckAllMidnightStatus.Size = New System.Drawing.Size(100, 28)
        Me.btnCheckAllMidnightStatus.TabIndex = 6
        Me.btnCheckAllMidnightStatus.Text = "Check All"
        Me.btnCheckAllMidnightStatus.UseVisualStyleBackColor = true
        '
        'btnClearAllMidnightStatus
        '
        Me.btnClearAllMidnightStatus.Location = New System.Drawing.Point(41, 390)
        Me.btnClearAllMidnightStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnClearAllMidnightStatus.Name = "btnClearAllMidnightStatus"
        Me.btnClearAllMidnightStatus.Size = New System.Drawing.Size(100, 28)
        Me.btnClearAllMidnightStatus.TabIndex = 6
        Me.btnClearAllMidnightStatus.Text = "Clear All"
        Me.btnClearAllMidnightStatus.UseVisualStyleBackColor = true
        '
        'btnCheckAllControlStatus
        '
        Me.btnCheckAllControlStatus.Location = New System.Drawing.Point(259, 353)
        Me.btnCheckAllControlStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCheckAllControlStatus.Name = "btnCheckAllControlStatus"
        Me.btnCheckAllControlStatus.Size = New System.Drawing.Size(100, 28)
        Me.btnCheckAllControlStatus.TabIndex = 6
        Me.btnCheckAllControlStatus.Text = "Check All"
        Me.btnCheckAllControlStatus.UseVisualStyleBackColor = true
        '
        'btnClearAllControlStatus
        '
        Me.btnClearAllControlStatus.Location = New System.Drawing.Point(259, 389)
        Me.btnClearAllControlStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnClearAllControlStatus.Name = "btnClearAllControlStatus"
        Me.btnClearAllControlStatus.Size = New System.Drawing.Size(100, 28)
        Me.btnClearAllControlStatus.TabIndex = 6
        Me.btnClearAllControlStatus.Text = "Clear All"
        Me.btnClearAllControlStatus.UseVisualStyleBackColor = true
        '
        'btnClearAllProXRCommandStatus
        '
        Me.btnClearAllProXRCommandStatus.Location = New System.Drawing.Point(475, 390)
        Me.btnClearAllProXRCommandStatus.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnClearAllProXRCommandStatus.Name = "btnClearAllProXRCommandStatus"
        Me.btnClearAllProXRCommandStatus.Size = New System.Drawing.Size(100, 28)
        Me.btnClearAllProXRCommandStatus.TabIndex = 6
        Me.btnClearAllProXRCommandStatus.Text = "Clear All"
        Me.btnClearAllProXRCommandStatus.UseVisualStyleBackColor = true
        '
        'btnApplyToAllBanks
        '
        Me.btnApplyToAllBanks.Location = New System.Drawing.Point(457, 22)
        Me.btnApplyToAllBanks.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnApplyToAllBanks.Name = "btnApplyToAllBanks"
        Me.btnApplyToAllBanks.Size = New System.Drawing.Size(180, 46)
        Me.btnApplyToAllBanks.TabIndex = 6
        Me.btnApplyToAllBanks.Text = "Apply These Settings to All Banks"
        Me.btnApplyToAllBanks.UseVisualStyleBackColor = true
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(352, 498)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(128, 63)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = true
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(509, 498)
        Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(128, 63)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = true
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(16, 498)
        Me.btnChangeMode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(285, 64)
        Me.btnChangeMode.TabIndex = 77
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = false
        '
        'Bar
        '
        Me.Bar.Location = New System.Drawing.Point(16, 499)
        Me.Bar.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(621, 62)
        Me.Bar.TabIndex = 78
        Me.Bar.Value = 1
        Me.Bar.Visible = false
        '
        'Holiday
        '
        Me.Holiday.AutoSize = true
        Me.Holiday.Location = New System.Drawing.Point(12, 23)
        Me.Holiday.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Holiday.Name = "Holiday"
        Me.Holiday.Size = New System.Drawing.Size(116, 21)
        Me.Holiday.TabIndex = 79
        Me.Holiday.Text = "Holiday Mode"
        Me.Holiday.UseVisualStyleBackColor = true
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Holiday)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 439)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(621, 53)
        Me.GroupBox4.TabIndex = 80
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = "Shows the Holiday Mode Status at Midnight"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.Label3.Location = New System.Drawing.Point(13, 571)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(538, 39)
        Me.Label3.TabIndex = 569
        Me.Label3.Text = "NOTE: Reactor Relay Settings are Not Stored in the Midnight Backup Buffer.  React"& _ 
    "or will decide how to restore relays based on sensor settings if power is lost."
        '
        'frmMidnightBufferFusion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 16!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 619)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox4)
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
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "frmMidnightBufferFusion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fusion Midnight Backup Buffer"
        Me.GroupBox12.ResumeLayout(false)
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.ResumeLayout(false)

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
    Friend WithEvents Holiday As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
