<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFastFX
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Trinary = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.AllOn = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.AllOff = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AllUp = New System.Windows.Forms.Button()
        Me.HScrollBar6 = New System.Windows.Forms.HScrollBar()
        Me.AllDown = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SoftRandom = New System.Windows.Forms.Button()
        Me.FXSpeed = New System.Windows.Forms.HScrollBar()
        Me.OuterLights = New System.Windows.Forms.Button()
        Me.Random = New System.Windows.Forms.Button()
        Me.InnerLights = New System.Windows.Forms.Button()
        Me.StopFX = New System.Windows.Forms.Button()
        Me.ThreeStep = New System.Windows.Forms.Button()
        Me.ChaseFX = New System.Windows.Forms.Button()
        Me.TwoStep = New System.Windows.Forms.Button()
        Me.ChaseFX2 = New System.Windows.Forms.Button()
        Me.Cylon = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HScrollBar4 = New System.Windows.Forms.HScrollBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.HScrollBar5 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HScrollBar3 = New System.Windows.Forms.HScrollBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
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
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(803, 225)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lighting Effects"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Controls.Add(Me.Trinary)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.AllOn)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.AllOff)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.AllUp)
        Me.GroupBox5.Controls.Add(Me.HScrollBar6)
        Me.GroupBox5.Controls.Add(Me.AllDown)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.SoftRandom)
        Me.GroupBox5.Controls.Add(Me.FXSpeed)
        Me.GroupBox5.Controls.Add(Me.OuterLights)
        Me.GroupBox5.Controls.Add(Me.Random)
        Me.GroupBox5.Controls.Add(Me.InnerLights)
        Me.GroupBox5.Controls.Add(Me.StopFX)
        Me.GroupBox5.Controls.Add(Me.ThreeStep)
        Me.GroupBox5.Controls.Add(Me.ChaseFX)
        Me.GroupBox5.Controls.Add(Me.TwoStep)
        Me.GroupBox5.Controls.Add(Me.ChaseFX2)
        Me.GroupBox5.Controls.Add(Me.Cylon)
        Me.GroupBox5.Location = New System.Drawing.Point(325, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(469, 200)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fast FX Get you Started Quickly with Simple Lighting Effects with No Programming!" & _
            ""
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(6, 176)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(162, 17)
        Me.RadioButton2.TabIndex = 60
        Me.RadioButton2.Text = "Manually Setup Slider Values"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(6, 154)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(162, 17)
        Me.RadioButton1.TabIndex = 59
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Use Suggested Slider Values"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Trinary
        '
        Me.Trinary.Location = New System.Drawing.Point(373, 46)
        Me.Trinary.Name = "Trinary"
        Me.Trinary.Size = New System.Drawing.Size(84, 23)
        Me.Trinary.TabIndex = 20
        Me.Trinary.Text = "Trinary"
        Me.Trinary.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(16, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Dim Speed"
        '
        'AllOn
        '
        Me.AllOn.Location = New System.Drawing.Point(373, 72)
        Me.AllOn.Name = "AllOn"
        Me.AllOn.Size = New System.Drawing.Size(84, 23)
        Me.AllOn.TabIndex = 19
        Me.AllOn.Text = "All On"
        Me.AllOn.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(21, 107)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "FX Speed"
        '
        'AllOff
        '
        Me.AllOff.Location = New System.Drawing.Point(283, 72)
        Me.AllOff.Name = "AllOff"
        Me.AllOff.Size = New System.Drawing.Size(84, 23)
        Me.AllOff.TabIndex = 18
        Me.AllOff.Text = "All Off"
        Me.AllOff.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(432, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "0"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AllUp
        '
        Me.AllUp.Location = New System.Drawing.Point(193, 72)
        Me.AllUp.Name = "AllUp"
        Me.AllUp.Size = New System.Drawing.Size(84, 23)
        Me.AllUp.TabIndex = 17
        Me.AllUp.Text = "All Up"
        Me.AllUp.UseVisualStyleBackColor = True
        '
        'HScrollBar6
        '
        Me.HScrollBar6.LargeChange = 1
        Me.HScrollBar6.Location = New System.Drawing.Point(78, 125)
        Me.HScrollBar6.Maximum = 255
        Me.HScrollBar6.Name = "HScrollBar6"
        Me.HScrollBar6.Size = New System.Drawing.Size(351, 15)
        Me.HScrollBar6.TabIndex = 2
        '
        'AllDown
        '
        Me.AllDown.Location = New System.Drawing.Point(103, 72)
        Me.AllDown.Name = "AllDown"
        Me.AllDown.Size = New System.Drawing.Size(84, 23)
        Me.AllDown.TabIndex = 16
        Me.AllDown.Text = "All Down"
        Me.AllDown.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(432, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SoftRandom
        '
        Me.SoftRandom.Location = New System.Drawing.Point(283, 46)
        Me.SoftRandom.Name = "SoftRandom"
        Me.SoftRandom.Size = New System.Drawing.Size(84, 23)
        Me.SoftRandom.TabIndex = 15
        Me.SoftRandom.Text = "Comet Fallout"
        Me.SoftRandom.UseVisualStyleBackColor = True
        '
        'FXSpeed
        '
        Me.FXSpeed.LargeChange = 1
        Me.FXSpeed.Location = New System.Drawing.Point(78, 104)
        Me.FXSpeed.Maximum = 255
        Me.FXSpeed.Name = "FXSpeed"
        Me.FXSpeed.Size = New System.Drawing.Size(351, 15)
        Me.FXSpeed.TabIndex = 1
        '
        'OuterLights
        '
        Me.OuterLights.Location = New System.Drawing.Point(193, 46)
        Me.OuterLights.Name = "OuterLights"
        Me.OuterLights.Size = New System.Drawing.Size(84, 23)
        Me.OuterLights.TabIndex = 14
        Me.OuterLights.Text = "Step Light"
        Me.OuterLights.UseVisualStyleBackColor = True
        '
        'Random
        '
        Me.Random.Location = New System.Drawing.Point(13, 46)
        Me.Random.Name = "Random"
        Me.Random.Size = New System.Drawing.Size(84, 23)
        Me.Random.TabIndex = 10
        Me.Random.Text = "Random"
        Me.Random.UseVisualStyleBackColor = True
        '
        'InnerLights
        '
        Me.InnerLights.Location = New System.Drawing.Point(103, 46)
        Me.InnerLights.Name = "InnerLights"
        Me.InnerLights.Size = New System.Drawing.Size(84, 23)
        Me.InnerLights.TabIndex = 13
        Me.InnerLights.Text = "Dual Cylon"
        Me.InnerLights.UseVisualStyleBackColor = True
        '
        'StopFX
        '
        Me.StopFX.Location = New System.Drawing.Point(13, 72)
        Me.StopFX.Name = "StopFX"
        Me.StopFX.Size = New System.Drawing.Size(84, 23)
        Me.StopFX.TabIndex = 1
        Me.StopFX.Text = "Stop FX"
        Me.StopFX.UseVisualStyleBackColor = True
        '
        'ThreeStep
        '
        Me.ThreeStep.Location = New System.Drawing.Point(373, 19)
        Me.ThreeStep.Name = "ThreeStep"
        Me.ThreeStep.Size = New System.Drawing.Size(84, 23)
        Me.ThreeStep.TabIndex = 12
        Me.ThreeStep.Text = "Three-Step"
        Me.ThreeStep.UseVisualStyleBackColor = True
        '
        'ChaseFX
        '
        Me.ChaseFX.Location = New System.Drawing.Point(13, 19)
        Me.ChaseFX.Name = "ChaseFX"
        Me.ChaseFX.Size = New System.Drawing.Size(84, 23)
        Me.ChaseFX.TabIndex = 7
        Me.ChaseFX.Text = "Chase FX"
        Me.ChaseFX.UseVisualStyleBackColor = True
        '
        'TwoStep
        '
        Me.TwoStep.Location = New System.Drawing.Point(283, 19)
        Me.TwoStep.Name = "TwoStep"
        Me.TwoStep.Size = New System.Drawing.Size(84, 23)
        Me.TwoStep.TabIndex = 11
        Me.TwoStep.Text = "Two-Step"
        Me.TwoStep.UseVisualStyleBackColor = True
        '
        'ChaseFX2
        '
        Me.ChaseFX2.Location = New System.Drawing.Point(103, 19)
        Me.ChaseFX2.Name = "ChaseFX2"
        Me.ChaseFX2.Size = New System.Drawing.Size(84, 23)
        Me.ChaseFX2.TabIndex = 8
        Me.ChaseFX2.Text = "Chase FX2"
        Me.ChaseFX2.UseVisualStyleBackColor = True
        '
        'Cylon
        '
        Me.Cylon.Location = New System.Drawing.Point(193, 19)
        Me.Cylon.Name = "Cylon"
        Me.Cylon.Size = New System.Drawing.Size(84, 23)
        Me.Cylon.TabIndex = 9
        Me.Cylon.Text = "Cylon"
        Me.Cylon.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.HScrollBar4)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.HScrollBar5)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 157)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(313, 63)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Fast On Starlight: Select a Bright Spot (Slow Off)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(24, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Dim Speed"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(35, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Highlight"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(273, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "0"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar4
        '
        Me.HScrollBar4.LargeChange = 1
        Me.HScrollBar4.Location = New System.Drawing.Point(86, 37)
        Me.HScrollBar4.Maximum = 255
        Me.HScrollBar4.Name = "HScrollBar4"
        Me.HScrollBar4.Size = New System.Drawing.Size(184, 13)
        Me.HScrollBar4.TabIndex = 2
        Me.HScrollBar4.Value = 48
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(273, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar5
        '
        Me.HScrollBar5.LargeChange = 1
        Me.HScrollBar5.Location = New System.Drawing.Point(86, 16)
        Me.HScrollBar5.Maximum = 31
        Me.HScrollBar5.Name = "HScrollBar5"
        Me.HScrollBar5.Size = New System.Drawing.Size(184, 17)
        Me.HScrollBar5.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.HScrollBar3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.HScrollBar2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(313, 63)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Soft On Starlight: Select a Bright Spot"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(35, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Highlight"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(24, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Dim Speed"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(273, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "0"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar3
        '
        Me.HScrollBar3.LargeChange = 1
        Me.HScrollBar3.Location = New System.Drawing.Point(86, 37)
        Me.HScrollBar3.Maximum = 255
        Me.HScrollBar3.Name = "HScrollBar3"
        Me.HScrollBar3.Size = New System.Drawing.Size(184, 16)
        Me.HScrollBar3.TabIndex = 2
        Me.HScrollBar3.Value = 48
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(273, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "0"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar2
        '
        Me.HScrollBar2.LargeChange = 1
        Me.HScrollBar2.Location = New System.Drawing.Point(86, 18)
        Me.HScrollBar2.Maximum = 31
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(184, 14)
        Me.HScrollBar2.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 63)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Point to Point Fading Spot Light"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(35, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Highlight"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(273, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HScrollBar1
        '
        Me.HScrollBar1.LargeChange = 1
        Me.HScrollBar1.Location = New System.Drawing.Point(86, 16)
        Me.HScrollBar1.Maximum = 31
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(184, 15)
        Me.HScrollBar1.TabIndex = 1
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(10, 352)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(155, 13)
        Me.LinkLabel1.TabIndex = 458
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Pulsar Series Quick Start Guide"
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
        Me.GroupBox23.Location = New System.Drawing.Point(12, 243)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(803, 106)
        Me.GroupBox23.TabIndex = 457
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
        Me.CMD_Description.Size = New System.Drawing.Size(713, 21)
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
        Me.CMD_Method.Size = New System.Drawing.Size(713, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(713, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(713, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(750, 2)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 479
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmFastFX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 242)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmFastFX"
        Me.Text = "Pulsar Series Fast FX"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AllOn As System.Windows.Forms.Button
    Friend WithEvents AllOff As System.Windows.Forms.Button
    Friend WithEvents AllUp As System.Windows.Forms.Button
    Friend WithEvents AllDown As System.Windows.Forms.Button
    Friend WithEvents SoftRandom As System.Windows.Forms.Button
    Friend WithEvents OuterLights As System.Windows.Forms.Button
    Friend WithEvents InnerLights As System.Windows.Forms.Button
    Friend WithEvents ThreeStep As System.Windows.Forms.Button
    Friend WithEvents TwoStep As System.Windows.Forms.Button
    Friend WithEvents Random As System.Windows.Forms.Button
    Friend WithEvents Cylon As System.Windows.Forms.Button
    Friend WithEvents ChaseFX2 As System.Windows.Forms.Button
    Friend WithEvents ChaseFX As System.Windows.Forms.Button
    Friend WithEvents StopFX As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar6 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents FXSpeed As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar5 As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Trinary As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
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
End Class
