<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPWM8X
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
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnE3C252 = New System.Windows.Forms.Button()
        Me.btnGetE3C = New System.Windows.Forms.Button()
        Me.btnStoreE3C = New System.Windows.Forms.Button()
        Me.HScrollBarE3C = New System.Windows.Forms.HScrollBar()
        Me.lbE3C = New System.Windows.Forms.Label()
        Me.btnStorePowerUp = New System.Windows.Forms.Button()
        Me.HScrollBar9 = New System.Windows.Forms.HScrollBar()
        Me.HScrollBar8 = New System.Windows.Forms.HScrollBar()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.HScrollBar7 = New System.Windows.Forms.HScrollBar()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.HScrollBar6 = New System.Windows.Forms.HScrollBar()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HScrollBarAll = New System.Windows.Forms.HScrollBar()
        Me.lbAll = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.btnStorePowerUp)
        Me.GroupBox1.Controls.Add(Me.HScrollBar9)
        Me.GroupBox1.Controls.Add(Me.HScrollBar8)
        Me.GroupBox1.Controls.Add(Me.lb8)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.HScrollBar7)
        Me.GroupBox1.Controls.Add(Me.lb7)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.HScrollBar6)
        Me.GroupBox1.Controls.Add(Me.lb6)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.HScrollBar5)
        Me.GroupBox1.Controls.Add(Me.lb5)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.HScrollBar4)
        Me.GroupBox1.Controls.Add(Me.lb4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.HScrollBar3)
        Me.GroupBox1.Controls.Add(Me.lb3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.HScrollBar2)
        Me.GroupBox1.Controls.Add(Me.lb2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.HScrollBarAll)
        Me.GroupBox1.Controls.Add(Me.lbAll)
        Me.GroupBox1.Controls.Add(Me.HScrollBar1)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.lb1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(402, 496)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Set Brightness Level"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(195, 358)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 13)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "Slow On Mode"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnE3C252)
        Me.GroupBox2.Controls.Add(Me.btnGetE3C)
        Me.GroupBox2.Controls.Add(Me.btnStoreE3C)
        Me.GroupBox2.Controls.Add(Me.HScrollBarE3C)
        Me.GroupBox2.Controls.Add(Me.lbE3C)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 390)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(379, 97)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select an E3C Device Number"
        '
        'btnE3C252
        '
        Me.btnE3C252.Location = New System.Drawing.Point(270, 48)
        Me.btnE3C252.Name = "btnE3C252"
        Me.btnE3C252.Size = New System.Drawing.Size(98, 43)
        Me.btnE3C252.TabIndex = 23
        Me.btnE3C252.Text = "E3C 252"
        Me.btnE3C252.UseVisualStyleBackColor = True
        '
        'btnGetE3C
        '
        Me.btnGetE3C.Location = New System.Drawing.Point(140, 48)
        Me.btnGetE3C.Name = "btnGetE3C"
        Me.btnGetE3C.Size = New System.Drawing.Size(124, 43)
        Me.btnGetE3C.TabIndex = 23
        Me.btnGetE3C.Text = "Get E3C Device Number"
        Me.btnGetE3C.UseVisualStyleBackColor = True
        '
        'btnStoreE3C
        '
        Me.btnStoreE3C.Location = New System.Drawing.Point(12, 48)
        Me.btnStoreE3C.Name = "btnStoreE3C"
        Me.btnStoreE3C.Size = New System.Drawing.Size(124, 43)
        Me.btnStoreE3C.TabIndex = 23
        Me.btnStoreE3C.Text = "Store E3C Device Number"
        Me.btnStoreE3C.UseVisualStyleBackColor = True
        '
        'HScrollBarE3C
        '
        Me.HScrollBarE3C.LargeChange = 1
        Me.HScrollBarE3C.Location = New System.Drawing.Point(12, 20)
        Me.HScrollBarE3C.Maximum = 255
        Me.HScrollBarE3C.Name = "HScrollBarE3C"
        Me.HScrollBarE3C.Size = New System.Drawing.Size(310, 21)
        Me.HScrollBarE3C.TabIndex = 22
        '
        'lbE3C
        '
        Me.lbE3C.AutoSize = True
        Me.lbE3C.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbE3C.Location = New System.Drawing.Point(325, 25)
        Me.lbE3C.Name = "lbE3C"
        Me.lbE3C.Size = New System.Drawing.Size(32, 16)
        Me.lbE3C.TabIndex = 21
        Me.lbE3C.Text = "???"
        '
        'btnStorePowerUp
        '
        Me.btnStorePowerUp.Location = New System.Drawing.Point(11, 310)
        Me.btnStorePowerUp.Name = "btnStorePowerUp"
        Me.btnStorePowerUp.Size = New System.Drawing.Size(368, 28)
        Me.btnStorePowerUp.TabIndex = 23
        Me.btnStorePowerUp.Text = "Store as Default Powerup"
        Me.btnStorePowerUp.UseVisualStyleBackColor = True
        '
        'HScrollBar9
        '
        Me.HScrollBar9.LargeChange = 1
        Me.HScrollBar9.Location = New System.Drawing.Point(11, 350)
        Me.HScrollBar9.Maximum = 1
        Me.HScrollBar9.Name = "HScrollBar9"
        Me.HScrollBar9.Size = New System.Drawing.Size(160, 21)
        Me.HScrollBar9.TabIndex = 22
        '
        'HScrollBar8
        '
        Me.HScrollBar8.LargeChange = 1
        Me.HScrollBar8.Location = New System.Drawing.Point(54, 272)
        Me.HScrollBar8.Maximum = 255
        Me.HScrollBar8.Name = "HScrollBar8"
        Me.HScrollBar8.Size = New System.Drawing.Size(301, 21)
        Me.HScrollBar8.TabIndex = 22
        '
        'lb8
        '
        Me.lb8.AutoSize = True
        Me.lb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.Location = New System.Drawing.Point(358, 276)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(32, 16)
        Me.lb8.TabIndex = 21
        Me.lb8.Text = "???"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 276)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "8"
        '
        'HScrollBar7
        '
        Me.HScrollBar7.LargeChange = 1
        Me.HScrollBar7.Location = New System.Drawing.Point(54, 242)
        Me.HScrollBar7.Maximum = 255
        Me.HScrollBar7.Name = "HScrollBar7"
        Me.HScrollBar7.Size = New System.Drawing.Size(301, 21)
        Me.HScrollBar7.TabIndex = 19
        '
        'lb7
        '
        Me.lb7.AutoSize = True
        Me.lb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.Location = New System.Drawing.Point(358, 246)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(32, 16)
        Me.lb7.TabIndex = 17
        Me.lb7.Text = "???"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 246)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "7"
        '
        'HScrollBar6
        '
        Me.HScrollBar6.LargeChange = 1
        Me.HScrollBar6.Location = New System.Drawing.Point(54, 211)
        Me.HScrollBar6.Maximum = 255
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Size = New System.Drawing.Size(301, 21)
        Me.HScrollBar6.TabIndex = 16
        '
        'lb6
        '
        Me.lb6.AutoSize = True
        Me.lb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.Location = New System.Drawing.Point(358, 215)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(32, 16)
        Me.lb6.TabIndex = 15
        Me.lb6.Text = "???"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 215)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "6"
        '
        'HScrollBar5
        '
        Me.HScrollBar5.LargeChange = 1
        Me.HScrollBar5.Location = New System.Drawing.Point(54, 181)
        Me.HScrollBar5.Maximum = 255
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Size = New System.Drawing.Size(301, 21)
        Me.HScrollBar5.TabIndex = 13
        '
        'lb5
        '
        Me.lb5.AutoSize = True
        Me.lb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.Location = New System.Drawing.Point(358, 185)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(32, 16)
        Me.lb5.TabIndex = 11
        Me.lb5.Text = "???"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 185)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "5"
        '
        'HScrollBar4
        '
        Me.HScrollBar4.LargeChange = 1
        Me.HScrollBar4.Location = New System.Drawing.Point(54, 150)
        Me.HScrollBar4.Maximum = 255
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.Size = New System.Drawing.Size(301, 21)
        Me.HScrollBar4.TabIndex = 10
        '
        'lb4
        '
        Me.lb4.AutoSize = True
        Me.lb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.Location = New System.Drawing.Point(358, 154)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(32, 16)
        Me.lb4.TabIndex = 9
        Me.lb4.Text = "???"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 154)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "4"
        '
        'HScrollBar3
        '
        Me.HScrollBar3.LargeChange = 1
        Me.HScrollBar3.Location = New System.Drawing.Point(54, 120)
        Me.HScrollBar3.Maximum = 255
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(301, 21)
        Me.HScrollBar3.TabIndex = 7
        '
        'lb3
        '
        Me.lb3.AutoSize = True
        Me.lb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.Location = New System.Drawing.Point(358, 124)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(32, 16)
        Me.lb3.TabIndex = 5
        Me.lb3.Text = "???"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "3"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(54, 89)
        Me.HScrollBar2.Maximum = 255
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(301, 21)
        Me.HScrollBar2.TabIndex = 4
        '
        'lb2
        '
        Me.lb2.AutoSize = True
        Me.lb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.Location = New System.Drawing.Point(358, 93)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(32, 16)
        Me.lb2.TabIndex = 3
        Me.lb2.Text = "???"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "2"
        '
        'HScrollBarAll
        '
        Me.HScrollBarAll.LargeChange = 1
        Me.HScrollBarAll.Location = New System.Drawing.Point(54, 16)
        Me.HScrollBarAll.Maximum = 255
        Me.HScrollBarAll.Name = "HScrollBarAll"
        Me.HScrollBarAll.Size = New System.Drawing.Size(301, 29)
        Me.HScrollBarAll.TabIndex = 1
        '
        'lbAll
        '
        Me.lbAll.AutoSize = True
        Me.lbAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbAll.Location = New System.Drawing.Point(358, 24)
        Me.lbAll.Name = "lbAll"
        Me.lbAll.Size = New System.Drawing.Size(32, 16)
        Me.lbAll.TabIndex = 0
        Me.lbAll.Text = "???"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(54, 59)
        Me.HScrollBar1.Maximum = 255
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(301, 21)
        Me.HScrollBar1.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "All"
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.Location = New System.Drawing.Point(358, 63)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(32, 16)
        Me.lb1.TabIndex = 0
        Me.lb1.Text = "???"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1"
        '
        'frmPWM8X
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(427, 510)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPWM8X"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dimmer/Speed Controller"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnStorePowerUp As System.Windows.Forms.Button
    Friend WithEvents HScrollBar9 As System.Windows.Forms.HScrollBar
    Friend WithEvents HScrollBar8 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar7 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar6 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar5 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnE3C252 As System.Windows.Forms.Button
    Friend WithEvents btnGetE3C As System.Windows.Forms.Button
    Friend WithEvents btnStoreE3C As System.Windows.Forms.Button
    Friend WithEvents HScrollBarE3C As System.Windows.Forms.HScrollBar
    Friend WithEvents lbE3C As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents HScrollBarAll As System.Windows.Forms.HScrollBar
    Friend WithEvents lbAll As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents NCDComponent1 As NCD.NCDComponent
End Class
