<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFusionLifetimeCounter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFusionLifetimeCounter))
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.RebootNow = New System.Windows.Forms.Button()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LC4 = New System.Windows.Forms.TextBox()
        Me.ResetLC4 = New System.Windows.Forms.Button()
        Me.IncreaseLC4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LC3 = New System.Windows.Forms.TextBox()
        Me.IncreaseLC3 = New System.Windows.Forms.Button()
        Me.ResetLC3 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LC2 = New System.Windows.Forms.TextBox()
        Me.IncreaseLC2 = New System.Windows.Forms.Button()
        Me.ResetLC2 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LC1 = New System.Windows.Forms.TextBox()
        Me.IncreaseLC1 = New System.Windows.Forms.Button()
        Me.ResetLC1 = New System.Windows.Forms.Button()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label15)
        Me.GroupBox23.Controls.Add(Me.Label16)
        Me.GroupBox23.Controls.Add(Me.Label17)
        Me.GroupBox23.Controls.Add(Me.Label18)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 460)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(690, 106)
        Me.GroupBox23.TabIndex = 458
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
        Me.CMD_Description.Size = New System.Drawing.Size(603, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 15)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "Method"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 15)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Description"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(24, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 15)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "Receive"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 15)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(603, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(603, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(603, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(639, 2)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'RebootNow
        '
        Me.RebootNow.Location = New System.Drawing.Point(402, 428)
        Me.RebootNow.Name = "RebootNow"
        Me.RebootNow.Size = New System.Drawing.Size(296, 23)
        Me.RebootNow.TabIndex = 486
        Me.RebootNow.Text = "Reboot Controller (Save Lifetime Counter Value)"
        Me.RebootNow.UseVisualStyleBackColor = True
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(756, 586)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 46)
        Me.btnChangeMode.TabIndex = 487
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 380)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(685, 45)
        Me.Label1.TabIndex = 490
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'LC4
        '
        Me.LC4.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LC4.ForeColor = System.Drawing.Color.Black
        Me.LC4.Location = New System.Drawing.Point(9, 19)
        Me.LC4.Multiline = True
        Me.LC4.Name = "LC4"
        Me.LC4.Size = New System.Drawing.Size(476, 52)
        Me.LC4.TabIndex = 497
        Me.LC4.Text = "0"
        Me.LC4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ResetLC4
        '
        Me.ResetLC4.Location = New System.Drawing.Point(491, 48)
        Me.ResetLC4.Name = "ResetLC4"
        Me.ResetLC4.Size = New System.Drawing.Size(189, 23)
        Me.ResetLC4.TabIndex = 499
        Me.ResetLC4.Text = "Reset Lifetime Counter 4"
        Me.ResetLC4.UseVisualStyleBackColor = True
        '
        'IncreaseLC4
        '
        Me.IncreaseLC4.Location = New System.Drawing.Point(491, 19)
        Me.IncreaseLC4.Name = "IncreaseLC4"
        Me.IncreaseLC4.Size = New System.Drawing.Size(189, 23)
        Me.IncreaseLC4.TabIndex = 498
        Me.IncreaseLC4.Text = "Increase Lifetime Counter 4"
        Me.IncreaseLC4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LC4)
        Me.GroupBox1.Controls.Add(Me.IncreaseLC4)
        Me.GroupBox1.Controls.Add(Me.ResetLC4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 291)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(686, 83)
        Me.GroupBox1.TabIndex = 500
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lifetime Counter 4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LC3)
        Me.GroupBox2.Controls.Add(Me.IncreaseLC3)
        Me.GroupBox2.Controls.Add(Me.ResetLC3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 202)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(686, 83)
        Me.GroupBox2.TabIndex = 501
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Lifetime Counter 3"
        '
        'LC3
        '
        Me.LC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LC3.ForeColor = System.Drawing.Color.Black
        Me.LC3.Location = New System.Drawing.Point(9, 19)
        Me.LC3.Multiline = True
        Me.LC3.Name = "LC3"
        Me.LC3.Size = New System.Drawing.Size(476, 52)
        Me.LC3.TabIndex = 497
        Me.LC3.Text = "0"
        Me.LC3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IncreaseLC3
        '
        Me.IncreaseLC3.Location = New System.Drawing.Point(491, 19)
        Me.IncreaseLC3.Name = "IncreaseLC3"
        Me.IncreaseLC3.Size = New System.Drawing.Size(189, 23)
        Me.IncreaseLC3.TabIndex = 498
        Me.IncreaseLC3.Text = "Increase Lifetime Counter 3"
        Me.IncreaseLC3.UseVisualStyleBackColor = True
        '
        'ResetLC3
        '
        Me.ResetLC3.Location = New System.Drawing.Point(491, 48)
        Me.ResetLC3.Name = "ResetLC3"
        Me.ResetLC3.Size = New System.Drawing.Size(189, 23)
        Me.ResetLC3.TabIndex = 499
        Me.ResetLC3.Text = "Reset Lifetime Counter 3"
        Me.ResetLC3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LC2)
        Me.GroupBox3.Controls.Add(Me.IncreaseLC2)
        Me.GroupBox3.Controls.Add(Me.ResetLC2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 113)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(686, 83)
        Me.GroupBox3.TabIndex = 502
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Lifetime Counter 2"
        '
        'LC2
        '
        Me.LC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LC2.ForeColor = System.Drawing.Color.Black
        Me.LC2.Location = New System.Drawing.Point(9, 19)
        Me.LC2.Multiline = True
        Me.LC2.Name = "LC2"
        Me.LC2.Size = New System.Drawing.Size(476, 52)
        Me.LC2.TabIndex = 497
        Me.LC2.Text = "0"
        Me.LC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IncreaseLC2
        '
        Me.IncreaseLC2.Location = New System.Drawing.Point(491, 19)
        Me.IncreaseLC2.Name = "IncreaseLC2"
        Me.IncreaseLC2.Size = New System.Drawing.Size(189, 23)
        Me.IncreaseLC2.TabIndex = 498
        Me.IncreaseLC2.Text = "Increase Lifetime Counter 2"
        Me.IncreaseLC2.UseVisualStyleBackColor = True
        '
        'ResetLC2
        '
        Me.ResetLC2.Location = New System.Drawing.Point(491, 48)
        Me.ResetLC2.Name = "ResetLC2"
        Me.ResetLC2.Size = New System.Drawing.Size(189, 23)
        Me.ResetLC2.TabIndex = 499
        Me.ResetLC2.Text = "Reset Lifetime Counter 2"
        Me.ResetLC2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LC1)
        Me.GroupBox4.Controls.Add(Me.IncreaseLC1)
        Me.GroupBox4.Controls.Add(Me.ResetLC1)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 24)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(686, 83)
        Me.GroupBox4.TabIndex = 503
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Lifetime Counter 1"
        '
        'LC1
        '
        Me.LC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LC1.ForeColor = System.Drawing.Color.Black
        Me.LC1.Location = New System.Drawing.Point(9, 19)
        Me.LC1.Multiline = True
        Me.LC1.Name = "LC1"
        Me.LC1.Size = New System.Drawing.Size(476, 52)
        Me.LC1.TabIndex = 497
        Me.LC1.Text = "0"
        Me.LC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IncreaseLC1
        '
        Me.IncreaseLC1.Location = New System.Drawing.Point(491, 19)
        Me.IncreaseLC1.Name = "IncreaseLC1"
        Me.IncreaseLC1.Size = New System.Drawing.Size(189, 23)
        Me.IncreaseLC1.TabIndex = 498
        Me.IncreaseLC1.Text = "Increase Lifetime Counter 1"
        Me.IncreaseLC1.UseVisualStyleBackColor = True
        '
        'ResetLC1
        '
        Me.ResetLC1.Location = New System.Drawing.Point(491, 48)
        Me.ResetLC1.Name = "ResetLC1"
        Me.ResetLC1.Size = New System.Drawing.Size(189, 23)
        Me.ResetLC1.TabIndex = 499
        Me.ResetLC1.Text = "Reset Lifetime Counter 1"
        Me.ResetLC1.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(9, 569)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel2.TabIndex = 504
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Fusion Reactor Quick Start Guide"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(14, 433)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 505
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        '
        'frmFusionLifetimeCounter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 458)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.RebootNow)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.GroupBox23)
        Me.Name = "frmFusionLifetimeCounter"
        Me.Text = "Fusion Reactor: Lifetime Counters"
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents RebootNow As System.Windows.Forms.Button
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LC4 As System.Windows.Forms.TextBox
    Friend WithEvents ResetLC4 As System.Windows.Forms.Button
    Friend WithEvents IncreaseLC4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LC3 As System.Windows.Forms.TextBox
    Friend WithEvents IncreaseLC3 As System.Windows.Forms.Button
    Friend WithEvents ResetLC3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LC2 As System.Windows.Forms.TextBox
    Friend WithEvents IncreaseLC2 As System.Windows.Forms.Button
    Friend WithEvents ResetLC2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LC1 As System.Windows.Forms.TextBox
    Friend WithEvents IncreaseLC1 As System.Windows.Forms.Button
    Friend WithEvents ResetLC1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
