<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProXRStandardConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProXRStandardConfig))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnWriteReps = New System.Windows.Forms.Button
        Me.btnReadReps = New System.Windows.Forms.Button
        Me.HScrollBarReps = New System.Windows.Forms.HScrollBar
        Me.lbReps = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbStoreTiming = New System.Windows.Forms.Button
        Me.lbReadTiming = New System.Windows.Forms.Button
        Me.HScrollBarTiming = New System.Windows.Forms.HScrollBar
        Me.lbTiming = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnStoreBanks = New System.Windows.Forms.Button
        Me.btnReadBanks = New System.Windows.Forms.Button
        Me.HScrollBarBanks = New System.Windows.Forms.HScrollBar
        Me.lbBanks = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.btnStoreTestCycle = New System.Windows.Forms.Button
        Me.HScrollBarTestCycle = New System.Windows.Forms.HScrollBar
        Me.lbTestCycle = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnChangBaudrateTo384 = New System.Windows.Forms.Button
        Me.btnConfigureToFactoryDefaultSetting = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnWriteReps)
        Me.GroupBox1.Controls.Add(Me.btnReadReps)
        Me.GroupBox1.Controls.Add(Me.HScrollBarReps)
        Me.GroupBox1.Controls.Add(Me.lbReps)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 11)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(724, 212)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Relay Repetitions"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(589, 55)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 119)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label4.Location = New System.Drawing.Point(13, 175)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(710, 32)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(13, 55)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(568, 111)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'btnWriteReps
        '
        Me.btnWriteReps.Location = New System.Drawing.Point(596, 17)
        Me.btnWriteReps.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnWriteReps.Name = "btnWriteReps"
        Me.btnWriteReps.Size = New System.Drawing.Size(124, 36)
        Me.btnWriteReps.TabIndex = 4
        Me.btnWriteReps.Text = "Write/Store Reps Value to Controller"
        Me.btnWriteReps.UseVisualStyleBackColor = True
        '
        'btnReadReps
        '
        Me.btnReadReps.Location = New System.Drawing.Point(466, 17)
        Me.btnReadReps.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnReadReps.Name = "btnReadReps"
        Me.btnReadReps.Size = New System.Drawing.Size(124, 36)
        Me.btnReadReps.TabIndex = 4
        Me.btnReadReps.Text = "Read Reps Value from Controller"
        Me.btnReadReps.UseVisualStyleBackColor = True
        '
        'HScrollBarReps
        '
        Me.HScrollBarReps.LargeChange = 1
        Me.HScrollBarReps.Location = New System.Drawing.Point(13, 24)
        Me.HScrollBarReps.Maximum = 15
        Me.HScrollBarReps.Name = "HScrollBarReps"
        Me.HScrollBarReps.Size = New System.Drawing.Size(387, 21)
        Me.HScrollBarReps.TabIndex = 3
        '
        'lbReps
        '
        Me.lbReps.BackColor = System.Drawing.Color.White
        Me.lbReps.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbReps.Location = New System.Drawing.Point(417, 28)
        Me.lbReps.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbReps.Name = "lbReps"
        Me.lbReps.Size = New System.Drawing.Size(39, 14)
        Me.lbReps.TabIndex = 2
        Me.lbReps.Text = "0"
        Me.lbReps.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lbStoreTiming)
        Me.GroupBox2.Controls.Add(Me.lbReadTiming)
        Me.GroupBox2.Controls.Add(Me.HScrollBarTiming)
        Me.GroupBox2.Controls.Add(Me.lbTiming)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 228)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox2.Size = New System.Drawing.Size(724, 154)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Serial Timing"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(566, 53)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 49)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "This Setting Can ONLY Be Changed while in Configuration Mode."
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label6.Location = New System.Drawing.Point(566, 102)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 42)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Clicking This Button Will Set the Communication Baud Rate of the Program to 38.4K" & _
            " Baud"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(13, 55)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(525, 89)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'lbStoreTiming
        '
        Me.lbStoreTiming.Location = New System.Drawing.Point(568, 17)
        Me.lbStoreTiming.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.lbStoreTiming.Name = "lbStoreTiming"
        Me.lbStoreTiming.Size = New System.Drawing.Size(152, 36)
        Me.lbStoreTiming.TabIndex = 4
        Me.lbStoreTiming.Text = "Store Serial Timing Value Into the Controller"
        Me.lbStoreTiming.UseVisualStyleBackColor = True
        '
        'lbReadTiming
        '
        Me.lbReadTiming.Location = New System.Drawing.Point(427, 17)
        Me.lbReadTiming.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.lbReadTiming.Name = "lbReadTiming"
        Me.lbReadTiming.Size = New System.Drawing.Size(137, 36)
        Me.lbReadTiming.TabIndex = 4
        Me.lbReadTiming.Text = "Read Serial Timing Value from Controller"
        Me.lbReadTiming.UseVisualStyleBackColor = True
        '
        'HScrollBarTiming
        '
        Me.HScrollBarTiming.LargeChange = 1
        Me.HScrollBarTiming.Location = New System.Drawing.Point(13, 24)
        Me.HScrollBarTiming.Maximum = 255
        Me.HScrollBarTiming.Minimum = 3
        Me.HScrollBarTiming.Name = "HScrollBarTiming"
        Me.HScrollBarTiming.Size = New System.Drawing.Size(362, 21)
        Me.HScrollBarTiming.TabIndex = 3
        Me.HScrollBarTiming.Value = 3
        '
        'lbTiming
        '
        Me.lbTiming.BackColor = System.Drawing.Color.White
        Me.lbTiming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTiming.Location = New System.Drawing.Point(377, 28)
        Me.lbTiming.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbTiming.Name = "lbTiming"
        Me.lbTiming.Size = New System.Drawing.Size(39, 14)
        Me.lbTiming.TabIndex = 2
        Me.lbTiming.Text = "0"
        Me.lbTiming.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.btnStoreBanks)
        Me.GroupBox3.Controls.Add(Me.btnReadBanks)
        Me.GroupBox3.Controls.Add(Me.HScrollBarBanks)
        Me.GroupBox3.Controls.Add(Me.lbBanks)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 386)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox3.Size = New System.Drawing.Size(724, 154)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Attached Banks"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(566, 53)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(147, 49)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "This Setting Can ONLY Be Changed while in Configuration Mode."
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label10.Location = New System.Drawing.Point(566, 102)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(154, 42)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Clicking This Button Will Set the Communication Baud Rate of the Program to 38.4K" & _
            " Baud"
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(13, 55)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(525, 89)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = resources.GetString("Label11.Text")
        '
        'btnStoreBanks
        '
        Me.btnStoreBanks.Location = New System.Drawing.Point(571, 17)
        Me.btnStoreBanks.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnStoreBanks.Name = "btnStoreBanks"
        Me.btnStoreBanks.Size = New System.Drawing.Size(152, 36)
        Me.btnStoreBanks.TabIndex = 4
        Me.btnStoreBanks.Text = "Store Attached Banks Value Into the Controller"
        Me.btnStoreBanks.UseVisualStyleBackColor = True
        '
        'btnReadBanks
        '
        Me.btnReadBanks.Location = New System.Drawing.Point(427, 17)
        Me.btnReadBanks.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnReadBanks.Name = "btnReadBanks"
        Me.btnReadBanks.Size = New System.Drawing.Size(137, 36)
        Me.btnReadBanks.TabIndex = 4
        Me.btnReadBanks.Text = "Read Attached Banks Value from Controller"
        Me.btnReadBanks.UseVisualStyleBackColor = True
        '
        'HScrollBarBanks
        '
        Me.HScrollBarBanks.LargeChange = 1
        Me.HScrollBarBanks.Location = New System.Drawing.Point(13, 24)
        Me.HScrollBarBanks.Maximum = 32
        Me.HScrollBarBanks.Minimum = 1
        Me.HScrollBarBanks.Name = "HScrollBarBanks"
        Me.HScrollBarBanks.Size = New System.Drawing.Size(362, 21)
        Me.HScrollBarBanks.TabIndex = 3
        Me.HScrollBarBanks.Value = 1
        '
        'lbBanks
        '
        Me.lbBanks.BackColor = System.Drawing.Color.White
        Me.lbBanks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbBanks.Location = New System.Drawing.Point(377, 28)
        Me.lbBanks.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbBanks.Name = "lbBanks"
        Me.lbBanks.Size = New System.Drawing.Size(39, 14)
        Me.lbBanks.TabIndex = 2
        Me.lbBanks.Text = "0"
        Me.lbBanks.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.btnStoreTestCycle)
        Me.GroupBox4.Controls.Add(Me.HScrollBarTestCycle)
        Me.GroupBox4.Controls.Add(Me.lbTestCycle)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 544)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.GroupBox4.Size = New System.Drawing.Size(724, 89)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Test Cycle Mode"
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(13, 55)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(703, 33)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'btnStoreTestCycle
        '
        Me.btnStoreTestCycle.Location = New System.Drawing.Point(427, 17)
        Me.btnStoreTestCycle.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnStoreTestCycle.Name = "btnStoreTestCycle"
        Me.btnStoreTestCycle.Size = New System.Drawing.Size(234, 36)
        Me.btnStoreTestCycle.TabIndex = 4
        Me.btnStoreTestCycle.Text = "Store Test Cycle Data (Works in Any Mode)"
        Me.btnStoreTestCycle.UseVisualStyleBackColor = True
        '
        'HScrollBarTestCycle
        '
        Me.HScrollBarTestCycle.LargeChange = 1
        Me.HScrollBarTestCycle.Location = New System.Drawing.Point(13, 24)
        Me.HScrollBarTestCycle.Maximum = 32
        Me.HScrollBarTestCycle.Name = "HScrollBarTestCycle"
        Me.HScrollBarTestCycle.Size = New System.Drawing.Size(362, 21)
        Me.HScrollBarTestCycle.TabIndex = 3
        '
        'lbTestCycle
        '
        Me.lbTestCycle.BackColor = System.Drawing.Color.White
        Me.lbTestCycle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbTestCycle.Location = New System.Drawing.Point(377, 28)
        Me.lbTestCycle.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbTestCycle.Name = "lbTestCycle"
        Me.lbTestCycle.Size = New System.Drawing.Size(39, 14)
        Me.lbTestCycle.TabIndex = 2
        Me.lbTestCycle.Text = "0"
        Me.lbTestCycle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label13.Location = New System.Drawing.Point(4, 639)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(451, 46)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'btnChangBaudrateTo384
        '
        Me.btnChangBaudrateTo384.Location = New System.Drawing.Point(518, 639)
        Me.btnChangBaudrateTo384.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnChangBaudrateTo384.Name = "btnChangBaudrateTo384"
        Me.btnChangBaudrateTo384.Size = New System.Drawing.Size(214, 29)
        Me.btnChangBaudrateTo384.TabIndex = 4
        Me.btnChangBaudrateTo384.Text = "Change Baud Rate to 38.4K Baud"
        Me.btnChangBaudrateTo384.UseVisualStyleBackColor = True
        Me.btnChangBaudrateTo384.Visible = False
        '
        'btnConfigureToFactoryDefaultSetting
        '
        Me.btnConfigureToFactoryDefaultSetting.Location = New System.Drawing.Point(332, 673)
        Me.btnConfigureToFactoryDefaultSetting.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.btnConfigureToFactoryDefaultSetting.Name = "btnConfigureToFactoryDefaultSetting"
        Me.btnConfigureToFactoryDefaultSetting.Size = New System.Drawing.Size(400, 29)
        Me.btnConfigureToFactoryDefaultSetting.TabIndex = 4
        Me.btnConfigureToFactoryDefaultSetting.Text = "Configure Controller to Factory Default Settings - Configuration Mode ONLY"
        Me.btnConfigureToFactoryDefaultSetting.UseVisualStyleBackColor = True
        '
        'frmProXRStandardConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(742, 708)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnConfigureToFactoryDefaultSetting)
        Me.Controls.Add(Me.btnChangBaudrateTo384)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "frmProXRStandardConfig"
        Me.Text = "ProXR Standard Configuration"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnWriteReps As System.Windows.Forms.Button
    Friend WithEvents btnReadReps As System.Windows.Forms.Button
    Friend WithEvents HScrollBarReps As System.Windows.Forms.HScrollBar
    Friend WithEvents lbReps As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbStoreTiming As System.Windows.Forms.Button
    Friend WithEvents lbReadTiming As System.Windows.Forms.Button
    Friend WithEvents HScrollBarTiming As System.Windows.Forms.HScrollBar
    Friend WithEvents lbTiming As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnStoreBanks As System.Windows.Forms.Button
    Friend WithEvents btnReadBanks As System.Windows.Forms.Button
    Friend WithEvents HScrollBarBanks As System.Windows.Forms.HScrollBar
    Friend WithEvents lbBanks As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnStoreTestCycle As System.Windows.Forms.Button
    Friend WithEvents HScrollBarTestCycle As System.Windows.Forms.HScrollBar
    Friend WithEvents lbTestCycle As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnChangBaudrateTo384 As System.Windows.Forms.Button
    Friend WithEvents btnConfigureToFactoryDefaultSetting As System.Windows.Forms.Button
End Class
