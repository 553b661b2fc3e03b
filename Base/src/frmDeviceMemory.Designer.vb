<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeviceMemory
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PubMem8 = New System.Windows.Forms.TextBox()
        Me.PubMem7 = New System.Windows.Forms.TextBox()
        Me.PubMem6 = New System.Windows.Forms.TextBox()
        Me.PubMem5 = New System.Windows.Forms.TextBox()
        Me.PubMem4 = New System.Windows.Forms.TextBox()
        Me.PubMem3 = New System.Windows.Forms.TextBox()
        Me.PubMem2 = New System.Windows.Forms.TextBox()
        Me.PubMem1 = New System.Windows.Forms.TextBox()
        Me.btnStoreMemory = New System.Windows.Forms.Button()
        Me.btnReadMemory = New System.Windows.Forms.Button()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PubMem8)
        Me.GroupBox1.Controls.Add(Me.PubMem7)
        Me.GroupBox1.Controls.Add(Me.PubMem6)
        Me.GroupBox1.Controls.Add(Me.PubMem5)
        Me.GroupBox1.Controls.Add(Me.PubMem4)
        Me.GroupBox1.Controls.Add(Me.PubMem3)
        Me.GroupBox1.Controls.Add(Me.PubMem2)
        Me.GroupBox1.Controls.Add(Me.PubMem1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 31)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(857, 100)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Store and Recall Memory for your Own Use Directly in the Controller"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 74)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(841, 22)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Store up to 8 Bytes of Data into Controller Memory.  Randomly Write or Recall Mem" & _
    "ory at Any Time"
        '
        'PubMem8
        '
        Me.PubMem8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem8.Location = New System.Drawing.Point(753, 26)
        Me.PubMem8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PubMem8.MaxLength = 3
        Me.PubMem8.Name = "PubMem8"
        Me.PubMem8.Size = New System.Drawing.Size(97, 41)
        Me.PubMem8.TabIndex = 10
        Me.PubMem8.Text = "255"
        Me.PubMem8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem7
        '
        Me.PubMem7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem7.Location = New System.Drawing.Point(647, 26)
        Me.PubMem7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PubMem7.MaxLength = 3
        Me.PubMem7.Name = "PubMem7"
        Me.PubMem7.Size = New System.Drawing.Size(97, 41)
        Me.PubMem7.TabIndex = 8
        Me.PubMem7.Text = "255"
        Me.PubMem7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem6
        '
        Me.PubMem6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem6.Location = New System.Drawing.Point(540, 26)
        Me.PubMem6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PubMem6.MaxLength = 3
        Me.PubMem6.Name = "PubMem6"
        Me.PubMem6.Size = New System.Drawing.Size(97, 41)
        Me.PubMem6.TabIndex = 7
        Me.PubMem6.Text = "255"
        Me.PubMem6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem5
        '
        Me.PubMem5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem5.Location = New System.Drawing.Point(433, 26)
        Me.PubMem5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PubMem5.MaxLength = 3
        Me.PubMem5.Name = "PubMem5"
        Me.PubMem5.Size = New System.Drawing.Size(97, 41)
        Me.PubMem5.TabIndex = 6
        Me.PubMem5.Text = "255"
        Me.PubMem5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem4
        '
        Me.PubMem4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem4.Location = New System.Drawing.Point(327, 26)
        Me.PubMem4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PubMem4.MaxLength = 3
        Me.PubMem4.Name = "PubMem4"
        Me.PubMem4.Size = New System.Drawing.Size(97, 41)
        Me.PubMem4.TabIndex = 5
        Me.PubMem4.Text = "255"
        Me.PubMem4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem3
        '
        Me.PubMem3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem3.Location = New System.Drawing.Point(220, 26)
        Me.PubMem3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PubMem3.MaxLength = 3
        Me.PubMem3.Name = "PubMem3"
        Me.PubMem3.Size = New System.Drawing.Size(97, 41)
        Me.PubMem3.TabIndex = 4
        Me.PubMem3.Text = "255"
        Me.PubMem3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem2
        '
        Me.PubMem2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem2.Location = New System.Drawing.Point(113, 26)
        Me.PubMem2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PubMem2.MaxLength = 3
        Me.PubMem2.Name = "PubMem2"
        Me.PubMem2.Size = New System.Drawing.Size(97, 41)
        Me.PubMem2.TabIndex = 3
        Me.PubMem2.Text = "255"
        Me.PubMem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubMem1
        '
        Me.PubMem1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubMem1.Location = New System.Drawing.Point(7, 26)
        Me.PubMem1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PubMem1.MaxLength = 3
        Me.PubMem1.Name = "PubMem1"
        Me.PubMem1.Size = New System.Drawing.Size(97, 41)
        Me.PubMem1.TabIndex = 2
        Me.PubMem1.Text = "255"
        Me.PubMem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnStoreMemory
        '
        Me.btnStoreMemory.Location = New System.Drawing.Point(636, 138)
        Me.btnStoreMemory.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnStoreMemory.Name = "btnStoreMemory"
        Me.btnStoreMemory.Size = New System.Drawing.Size(236, 57)
        Me.btnStoreMemory.TabIndex = 2
        Me.btnStoreMemory.Text = "Store Above Data into Scratchpad Memory"
        Me.btnStoreMemory.UseVisualStyleBackColor = True
        '
        'btnReadMemory
        '
        Me.btnReadMemory.Location = New System.Drawing.Point(15, 138)
        Me.btnReadMemory.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnReadMemory.Name = "btnReadMemory"
        Me.btnReadMemory.Size = New System.Drawing.Size(267, 57)
        Me.btnReadMemory.TabIndex = 3
        Me.btnReadMemory.Text = "Read Scratchpad Data from Memory"
        Me.btnReadMemory.UseVisualStyleBackColor = True
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(313, 138)
        Me.btnChangeMode.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(285, 57)
        Me.btnChangeMode.TabIndex = 75
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(487, 336)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(388, 49)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Scratchpad Memory can be Write Protected in RUN Mode, Go to Device Coniguration t" & _
    "o Change Settings"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(16, 348)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(250, 17)
        Me.LinkLabel1.TabIndex = 467
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Scratchpad Memory Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label10)
        Me.GroupBox23.Controls.Add(Me.Label11)
        Me.GroupBox23.Controls.Add(Me.Label12)
        Me.GroupBox23.Controls.Add(Me.Label13)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(16, 202)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox23.Size = New System.Drawing.Size(859, 130)
        Me.GroupBox23.TabIndex = 466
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
        Me.CMD_Description.Size = New System.Drawing.Size(744, 25)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(35, 100)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 18)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "Method"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 22)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 18)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "Description"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(32, 74)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 18)
        Me.Label12.TabIndex = 99
        Me.Label12.Text = "Receive"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(27, 48)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 18)
        Me.Label13.TabIndex = 95
        Me.Label13.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(108, 96)
        Me.CMD_Method.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(744, 25)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(744, 25)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(744, 25)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(789, 6)
        Me.MORE.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(84, 28)
        Me.MORE.TabIndex = 474
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmDeviceMemory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(888, 202)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.btnReadMemory)
        Me.Controls.Add(Me.btnStoreMemory)
        Me.Controls.Add(Me.GroupBox1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmDeviceMemory"
        Me.Text = "Device Memory Features"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PubMem8 As System.Windows.Forms.TextBox
    Friend WithEvents PubMem7 As System.Windows.Forms.TextBox
    Friend WithEvents PubMem6 As System.Windows.Forms.TextBox
    Friend WithEvents PubMem5 As System.Windows.Forms.TextBox
    Friend WithEvents PubMem4 As System.Windows.Forms.TextBox
    Friend WithEvents PubMem3 As System.Windows.Forms.TextBox
    Friend WithEvents PubMem2 As System.Windows.Forms.TextBox
    Friend WithEvents PubMem1 As System.Windows.Forms.TextBox
    Friend WithEvents btnStoreMemory As System.Windows.Forms.Button
    Friend WithEvents btnReadMemory As System.Windows.Forms.Button
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
End Class
