<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOT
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Dat1 = New System.Windows.Forms.TextBox
        Me.PotSelect = New System.Windows.Forms.HScrollBar
        Me.SelectAll = New System.Windows.Forms.CheckBox
        Me.StorePot = New System.Windows.Forms.Button
        Me.LoadPot = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Dat2 = New System.Windows.Forms.TextBox
        Me.PotValue = New System.Windows.Forms.HScrollBar
        Me.TX = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Dat1)
        Me.GroupBox1.Controls.Add(Me.PotSelect)
        Me.GroupBox1.Controls.Add(Me.SelectAll)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(480, 52)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select a Potentiometer to Control"
        Me.GroupBox1.UseCompatibleTextRendering = True
        '
        'Dat1
        '
        Me.Dat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat1.Location = New System.Drawing.Point(421, 19)
        Me.Dat1.MaxLength = 3
        Me.Dat1.Name = "Dat1"
        Me.Dat1.Size = New System.Drawing.Size(42, 22)
        Me.Dat1.TabIndex = 15
        Me.Dat1.Text = "0"
        Me.Dat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PotSelect
        '
        Me.PotSelect.LargeChange = 1
        Me.PotSelect.Location = New System.Drawing.Point(102, 19)
        Me.PotSelect.Maximum = 255
        Me.PotSelect.Name = "PotSelect"
        Me.PotSelect.Size = New System.Drawing.Size(316, 22)
        Me.PotSelect.TabIndex = 1
        '
        'SelectAll
        '
        Me.SelectAll.AutoSize = True
        Me.SelectAll.Location = New System.Drawing.Point(18, 23)
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.Size = New System.Drawing.Size(70, 17)
        Me.SelectAll.TabIndex = 0
        Me.SelectAll.Text = "Select All"
        Me.SelectAll.UseVisualStyleBackColor = True
        '
        'StorePot
        '
        Me.StorePot.Location = New System.Drawing.Point(12, 128)
        Me.StorePot.Name = "StorePot"
        Me.StorePot.Size = New System.Drawing.Size(165, 43)
        Me.StorePot.TabIndex = 2
        Me.StorePot.Text = "Store Power-Up Default Value of Selected Potentiometer"
        Me.StorePot.UseVisualStyleBackColor = True
        '
        'LoadPot
        '
        Me.LoadPot.Location = New System.Drawing.Point(327, 128)
        Me.LoadPot.Name = "LoadPot"
        Me.LoadPot.Size = New System.Drawing.Size(165, 43)
        Me.LoadPot.TabIndex = 3
        Me.LoadPot.Text = "Load Power-Up Default Value Selected Potentiometer"
        Me.LoadPot.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Dat2)
        Me.GroupBox2.Controls.Add(Me.PotValue)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(480, 52)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Change the Resistance of the Selected Potentiometer"
        Me.GroupBox2.UseCompatibleTextRendering = True
        '
        'Dat2
        '
        Me.Dat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat2.Location = New System.Drawing.Point(421, 19)
        Me.Dat2.MaxLength = 3
        Me.Dat2.Name = "Dat2"
        Me.Dat2.Size = New System.Drawing.Size(42, 22)
        Me.Dat2.TabIndex = 15
        Me.Dat2.Text = "0"
        Me.Dat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PotValue
        '
        Me.PotValue.LargeChange = 1
        Me.PotValue.Location = New System.Drawing.Point(18, 19)
        Me.PotValue.Maximum = 255
        Me.PotValue.Name = "PotValue"
        Me.PotValue.Size = New System.Drawing.Size(400, 22)
        Me.PotValue.TabIndex = 1
        '
        'TX
        '
        Me.TX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX.Location = New System.Drawing.Point(12, 177)
        Me.TX.Name = "TX"
        Me.TX.Size = New System.Drawing.Size(480, 22)
        Me.TX.TabIndex = 57
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 204)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(191, 13)
        Me.LinkLabel1.TabIndex = 460
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Potentiometer Series Quick Start Guide"
        '
        'frmPOT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 226)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TX)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LoadPot)
        Me.Controls.Add(Me.StorePot)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmPOT"
        Me.Text = "Potentiometer Control Functions"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PotSelect As System.Windows.Forms.HScrollBar
    Friend WithEvents SelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents StorePot As System.Windows.Forms.Button
    Friend WithEvents LoadPot As System.Windows.Forms.Button
    Friend WithEvents Dat1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Dat2 As System.Windows.Forms.TextBox
    Friend WithEvents PotValue As System.Windows.Forms.HScrollBar
    Friend WithEvents TX As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
