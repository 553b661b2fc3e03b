<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLINEAR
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
        Me.POS1 = New System.Windows.Forms.ProgressBar()
        Me.STOP1 = New System.Windows.Forms.Button()
        Me.MoveTo_UNIT1 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.IN1 = New System.Windows.Forms.Button()
        Me.OUT1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Actual_RAW1 = New System.Windows.Forms.TextBox()
        Me.Actual_UNIT1 = New System.Windows.Forms.TextBox()
        Me.MoveTo_RAW1 = New System.Windows.Forms.TextBox()
        Me.MoveTo1 = New System.Windows.Forms.HScrollBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.End4 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Begin4 = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.End3 = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Begin3 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.End2 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Begin2 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.End1 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Begin1 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Model4 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Model3 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Model2 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Model1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Actual_RAW2 = New System.Windows.Forms.TextBox()
        Me.Actual_UNIT2 = New System.Windows.Forms.TextBox()
        Me.MoveTo_RAW2 = New System.Windows.Forms.TextBox()
        Me.MoveTo2 = New System.Windows.Forms.HScrollBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.OUT2 = New System.Windows.Forms.Button()
        Me.STOP2 = New System.Windows.Forms.Button()
        Me.IN2 = New System.Windows.Forms.Button()
        Me.POS2 = New System.Windows.Forms.ProgressBar()
        Me.MoveTo_UNIT2 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Actual_RAW3 = New System.Windows.Forms.TextBox()
        Me.Actual_UNIT3 = New System.Windows.Forms.TextBox()
        Me.MoveTo_RAW3 = New System.Windows.Forms.TextBox()
        Me.MoveTo3 = New System.Windows.Forms.HScrollBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.OUT3 = New System.Windows.Forms.Button()
        Me.STOP3 = New System.Windows.Forms.Button()
        Me.IN3 = New System.Windows.Forms.Button()
        Me.POS3 = New System.Windows.Forms.ProgressBar()
        Me.MoveTo_UNIT3 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Actual_RAW4 = New System.Windows.Forms.TextBox()
        Me.Actual_UNIT4 = New System.Windows.Forms.TextBox()
        Me.MoveTo_RAW4 = New System.Windows.Forms.TextBox()
        Me.MoveTo4 = New System.Windows.Forms.HScrollBar()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.OUT4 = New System.Windows.Forms.Button()
        Me.STOP4 = New System.Windows.Forms.Button()
        Me.IN4 = New System.Windows.Forms.Button()
        Me.POS4 = New System.Windows.Forms.ProgressBar()
        Me.MoveTo_UNIT4 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Unit_Centimeters = New System.Windows.Forms.RadioButton()
        Me.Unit_Inches = New System.Windows.Forms.RadioButton()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.OVERLOAD = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.End4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Begin4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.End3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Begin3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.End2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Begin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.End1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Begin1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'POS1
        '
        Me.POS1.Location = New System.Drawing.Point(255, 58)
        Me.POS1.Maximum = 1023
        Me.POS1.Name = "POS1"
        Me.POS1.Size = New System.Drawing.Size(351, 27)
        Me.POS1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.POS1.TabIndex = 58
        '
        'STOP1
        '
        Me.STOP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STOP1.Location = New System.Drawing.Point(12, 19)
        Me.STOP1.Name = "STOP1"
        Me.STOP1.Size = New System.Drawing.Size(131, 30)
        Me.STOP1.TabIndex = 0
        Me.STOP1.Text = "STOP"
        Me.STOP1.UseVisualStyleBackColor = True
        '
        'MoveTo_UNIT1
        '
        Me.MoveTo_UNIT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTo_UNIT1.Location = New System.Drawing.Point(711, 33)
        Me.MoveTo_UNIT1.Name = "MoveTo_UNIT1"
        Me.MoveTo_UNIT1.Size = New System.Drawing.Size(93, 22)
        Me.MoveTo_UNIT1.TabIndex = 64
        Me.MoveTo_UNIT1.Text = "<inches>"
        Me.MoveTo_UNIT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'IN1
        '
        Me.IN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IN1.Location = New System.Drawing.Point(13, 55)
        Me.IN1.Name = "IN1"
        Me.IN1.Size = New System.Drawing.Size(62, 30)
        Me.IN1.TabIndex = 111
        Me.IN1.Text = "IN"
        Me.IN1.UseVisualStyleBackColor = True
        '
        'OUT1
        '
        Me.OUT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OUT1.Location = New System.Drawing.Point(81, 55)
        Me.OUT1.Name = "OUT1"
        Me.OUT1.Size = New System.Drawing.Size(62, 30)
        Me.OUT1.TabIndex = 115
        Me.OUT1.Text = "OUT"
        Me.OUT1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Actual_RAW1)
        Me.GroupBox1.Controls.Add(Me.Actual_UNIT1)
        Me.GroupBox1.Controls.Add(Me.MoveTo_RAW1)
        Me.GroupBox1.Controls.Add(Me.MoveTo1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.OUT1)
        Me.GroupBox1.Controls.Add(Me.STOP1)
        Me.GroupBox1.Controls.Add(Me.IN1)
        Me.GroupBox1.Controls.Add(Me.POS1)
        Me.GroupBox1.Controls.Add(Me.MoveTo_UNIT1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(813, 100)
        Me.GroupBox1.TabIndex = 119
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Linear Actuator 1"
        '
        'Actual_RAW1
        '
        Me.Actual_RAW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_RAW1.Location = New System.Drawing.Point(612, 61)
        Me.Actual_RAW1.Name = "Actual_RAW1"
        Me.Actual_RAW1.Size = New System.Drawing.Size(93, 22)
        Me.Actual_RAW1.TabIndex = 124
        Me.Actual_RAW1.Text = "1023"
        Me.Actual_RAW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Actual_UNIT1
        '
        Me.Actual_UNIT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_UNIT1.Location = New System.Drawing.Point(711, 61)
        Me.Actual_UNIT1.Name = "Actual_UNIT1"
        Me.Actual_UNIT1.Size = New System.Drawing.Size(93, 22)
        Me.Actual_UNIT1.TabIndex = 123
        Me.Actual_UNIT1.Text = "<inches>"
        Me.Actual_UNIT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveTo_RAW1
        '
        Me.MoveTo_RAW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTo_RAW1.Location = New System.Drawing.Point(612, 33)
        Me.MoveTo_RAW1.Name = "MoveTo_RAW1"
        Me.MoveTo_RAW1.Size = New System.Drawing.Size(93, 22)
        Me.MoveTo_RAW1.TabIndex = 122
        Me.MoveTo_RAW1.Text = "1023"
        Me.MoveTo_RAW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveTo1
        '
        Me.MoveTo1.Location = New System.Drawing.Point(255, 26)
        Me.MoveTo1.Maximum = 1023
        Me.MoveTo1.Name = "MoveTo1"
        Me.MoveTo1.Size = New System.Drawing.Size(351, 23)
        Me.MoveTo1.TabIndex = 120
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(178, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 21)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "Move To:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(151, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 21)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "Actual Position:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.End4)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Begin4)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.End3)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Begin3)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.End2)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Begin2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.End1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Begin1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Model4)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Model3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Model2)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Model1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(705, 126)
        Me.GroupBox2.TabIndex = 120
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Linear Actuator Model Numbers:"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(523, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(78, 21)
        Me.Label19.TabIndex = 144
        Me.Label19.Text = "Stop Pos:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'End4
        '
        Me.End4.Location = New System.Drawing.Point(607, 97)
        Me.End4.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.End4.Name = "End4"
        Me.End4.Size = New System.Drawing.Size(80, 20)
        Me.End4.TabIndex = 143
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(523, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 21)
        Me.Label20.TabIndex = 142
        Me.Label20.Text = "Start Pos:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Begin4
        '
        Me.Begin4.Location = New System.Drawing.Point(607, 73)
        Me.Begin4.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Begin4.Name = "Begin4"
        Me.Begin4.Size = New System.Drawing.Size(80, 20)
        Me.Begin4.TabIndex = 141
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(351, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 21)
        Me.Label16.TabIndex = 140
        Me.Label16.Text = "Stop Pos:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'End3
        '
        Me.End3.Location = New System.Drawing.Point(435, 98)
        Me.End3.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.End3.Name = "End3"
        Me.End3.Size = New System.Drawing.Size(80, 20)
        Me.End3.TabIndex = 139
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(351, 73)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 21)
        Me.Label18.TabIndex = 138
        Me.Label18.Text = "Start Pos:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Begin3
        '
        Me.Begin3.Location = New System.Drawing.Point(435, 74)
        Me.Begin3.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Begin3.Name = "Begin3"
        Me.Begin3.Size = New System.Drawing.Size(80, 20)
        Me.Begin3.TabIndex = 137
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(179, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 21)
        Me.Label10.TabIndex = 136
        Me.Label10.Text = "Stop Pos:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'End2
        '
        Me.End2.Location = New System.Drawing.Point(263, 97)
        Me.End2.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.End2.Name = "End2"
        Me.End2.Size = New System.Drawing.Size(80, 20)
        Me.End2.TabIndex = 135
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(179, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 21)
        Me.Label14.TabIndex = 134
        Me.Label14.Text = "Start Pos:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Begin2
        '
        Me.Begin2.Location = New System.Drawing.Point(263, 73)
        Me.Begin2.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Begin2.Name = "Begin2"
        Me.Begin2.Size = New System.Drawing.Size(80, 20)
        Me.Begin2.TabIndex = 133
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 21)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "Stop Pos:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'End1
        '
        Me.End1.Location = New System.Drawing.Point(93, 96)
        Me.End1.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.End1.Name = "End1"
        Me.End1.Size = New System.Drawing.Size(80, 20)
        Me.End1.TabIndex = 131
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 21)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Start Pos:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Begin1
        '
        Me.Begin1.Location = New System.Drawing.Point(93, 72)
        Me.Begin1.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Begin1.Name = "Begin1"
        Me.Begin1.Size = New System.Drawing.Size(80, 20)
        Me.Begin1.TabIndex = 127
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(523, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 21)
        Me.Label12.TabIndex = 129
        Me.Label12.Text = "Linear Actuator 4:"
        '
        'Model4
        '
        Me.Model4.FormattingEnabled = True
        Me.Model4.Items.AddRange(New Object() {"FA-PO-35-12-6"""})
        Me.Model4.Location = New System.Drawing.Point(525, 45)
        Me.Model4.Name = "Model4"
        Me.Model4.Size = New System.Drawing.Size(164, 21)
        Me.Model4.TabIndex = 128
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(351, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 21)
        Me.Label11.TabIndex = 127
        Me.Label11.Text = "Linear Actuator 3:"
        '
        'Model3
        '
        Me.Model3.FormattingEnabled = True
        Me.Model3.Items.AddRange(New Object() {"FA-PO-35-12-6"""})
        Me.Model3.Location = New System.Drawing.Point(353, 45)
        Me.Model3.Name = "Model3"
        Me.Model3.Size = New System.Drawing.Size(164, 21)
        Me.Model3.TabIndex = 126
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(179, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(166, 21)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "Linear Actuator 2:"
        '
        'Model2
        '
        Me.Model2.FormattingEnabled = True
        Me.Model2.Items.AddRange(New Object() {"FA-PO-35-12-6"""})
        Me.Model2.Location = New System.Drawing.Point(181, 45)
        Me.Model2.Name = "Model2"
        Me.Model2.Size = New System.Drawing.Size(164, 21)
        Me.Model2.TabIndex = 124
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(166, 21)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Linear Actuator 1:"
        '
        'Model1
        '
        Me.Model1.FormattingEnabled = True
        Me.Model1.Items.AddRange(New Object() {"6 Inch Travel"})
        Me.Model1.Location = New System.Drawing.Point(9, 45)
        Me.Model1.Name = "Model1"
        Me.Model1.Size = New System.Drawing.Size(164, 21)
        Me.Model1.TabIndex = 121
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Actual_RAW2)
        Me.GroupBox3.Controls.Add(Me.Actual_UNIT2)
        Me.GroupBox3.Controls.Add(Me.MoveTo_RAW2)
        Me.GroupBox3.Controls.Add(Me.MoveTo2)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.OUT2)
        Me.GroupBox3.Controls.Add(Me.STOP2)
        Me.GroupBox3.Controls.Add(Me.IN2)
        Me.GroupBox3.Controls.Add(Me.POS2)
        Me.GroupBox3.Controls.Add(Me.MoveTo_UNIT2)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 250)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(813, 100)
        Me.GroupBox3.TabIndex = 123
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Linear Actuator 2"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(151, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 21)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "Actual Position:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Actual_RAW2
        '
        Me.Actual_RAW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_RAW2.Location = New System.Drawing.Point(612, 62)
        Me.Actual_RAW2.Name = "Actual_RAW2"
        Me.Actual_RAW2.Size = New System.Drawing.Size(93, 22)
        Me.Actual_RAW2.TabIndex = 124
        Me.Actual_RAW2.Text = "1023"
        Me.Actual_RAW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Actual_UNIT2
        '
        Me.Actual_UNIT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_UNIT2.Location = New System.Drawing.Point(711, 62)
        Me.Actual_UNIT2.Name = "Actual_UNIT2"
        Me.Actual_UNIT2.Size = New System.Drawing.Size(93, 22)
        Me.Actual_UNIT2.TabIndex = 123
        Me.Actual_UNIT2.Text = "<inches>"
        Me.Actual_UNIT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveTo_RAW2
        '
        Me.MoveTo_RAW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTo_RAW2.Location = New System.Drawing.Point(612, 33)
        Me.MoveTo_RAW2.Name = "MoveTo_RAW2"
        Me.MoveTo_RAW2.Size = New System.Drawing.Size(93, 22)
        Me.MoveTo_RAW2.TabIndex = 122
        Me.MoveTo_RAW2.Text = "1023"
        Me.MoveTo_RAW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveTo2
        '
        Me.MoveTo2.Location = New System.Drawing.Point(255, 26)
        Me.MoveTo2.Maximum = 1023
        Me.MoveTo2.Name = "MoveTo2"
        Me.MoveTo2.Size = New System.Drawing.Size(351, 23)
        Me.MoveTo2.TabIndex = 120
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(178, 26)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 21)
        Me.Label13.TabIndex = 121
        Me.Label13.Text = "Move To:"
        '
        'OUT2
        '
        Me.OUT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OUT2.Location = New System.Drawing.Point(81, 55)
        Me.OUT2.Name = "OUT2"
        Me.OUT2.Size = New System.Drawing.Size(62, 30)
        Me.OUT2.TabIndex = 115
        Me.OUT2.Text = "OUT"
        Me.OUT2.UseVisualStyleBackColor = True
        '
        'STOP2
        '
        Me.STOP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STOP2.Location = New System.Drawing.Point(12, 19)
        Me.STOP2.Name = "STOP2"
        Me.STOP2.Size = New System.Drawing.Size(131, 30)
        Me.STOP2.TabIndex = 0
        Me.STOP2.Text = "STOP"
        Me.STOP2.UseVisualStyleBackColor = True
        '
        'IN2
        '
        Me.IN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IN2.Location = New System.Drawing.Point(13, 55)
        Me.IN2.Name = "IN2"
        Me.IN2.Size = New System.Drawing.Size(62, 30)
        Me.IN2.TabIndex = 111
        Me.IN2.Text = "IN"
        Me.IN2.UseVisualStyleBackColor = True
        '
        'POS2
        '
        Me.POS2.Location = New System.Drawing.Point(255, 58)
        Me.POS2.Maximum = 1023
        Me.POS2.Name = "POS2"
        Me.POS2.Size = New System.Drawing.Size(351, 27)
        Me.POS2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.POS2.TabIndex = 58
        '
        'MoveTo_UNIT2
        '
        Me.MoveTo_UNIT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTo_UNIT2.Location = New System.Drawing.Point(711, 33)
        Me.MoveTo_UNIT2.Name = "MoveTo_UNIT2"
        Me.MoveTo_UNIT2.Size = New System.Drawing.Size(93, 22)
        Me.MoveTo_UNIT2.TabIndex = 64
        Me.MoveTo_UNIT2.Text = "<inches>"
        Me.MoveTo_UNIT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Actual_RAW3)
        Me.GroupBox4.Controls.Add(Me.Actual_UNIT3)
        Me.GroupBox4.Controls.Add(Me.MoveTo_RAW3)
        Me.GroupBox4.Controls.Add(Me.MoveTo3)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.OUT3)
        Me.GroupBox4.Controls.Add(Me.STOP3)
        Me.GroupBox4.Controls.Add(Me.IN3)
        Me.GroupBox4.Controls.Add(Me.POS3)
        Me.GroupBox4.Controls.Add(Me.MoveTo_UNIT3)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 356)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(813, 100)
        Me.GroupBox4.TabIndex = 124
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Linear Actuator 3"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(148, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 21)
        Me.Label6.TabIndex = 125
        Me.Label6.Text = "Actual Position:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Actual_RAW3
        '
        Me.Actual_RAW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_RAW3.Location = New System.Drawing.Point(612, 62)
        Me.Actual_RAW3.Name = "Actual_RAW3"
        Me.Actual_RAW3.Size = New System.Drawing.Size(93, 22)
        Me.Actual_RAW3.TabIndex = 124
        Me.Actual_RAW3.Text = "1023"
        Me.Actual_RAW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Actual_UNIT3
        '
        Me.Actual_UNIT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_UNIT3.Location = New System.Drawing.Point(711, 62)
        Me.Actual_UNIT3.Name = "Actual_UNIT3"
        Me.Actual_UNIT3.Size = New System.Drawing.Size(93, 22)
        Me.Actual_UNIT3.TabIndex = 123
        Me.Actual_UNIT3.Text = "<inches>"
        Me.Actual_UNIT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveTo_RAW3
        '
        Me.MoveTo_RAW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTo_RAW3.Location = New System.Drawing.Point(612, 33)
        Me.MoveTo_RAW3.Name = "MoveTo_RAW3"
        Me.MoveTo_RAW3.Size = New System.Drawing.Size(93, 22)
        Me.MoveTo_RAW3.TabIndex = 122
        Me.MoveTo_RAW3.Text = "1023"
        Me.MoveTo_RAW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveTo3
        '
        Me.MoveTo3.Location = New System.Drawing.Point(255, 26)
        Me.MoveTo3.Maximum = 1023
        Me.MoveTo3.Name = "MoveTo3"
        Me.MoveTo3.Size = New System.Drawing.Size(351, 23)
        Me.MoveTo3.TabIndex = 120
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(178, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 21)
        Me.Label15.TabIndex = 121
        Me.Label15.Text = "Move To:"
        '
        'OUT3
        '
        Me.OUT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OUT3.Location = New System.Drawing.Point(81, 55)
        Me.OUT3.Name = "OUT3"
        Me.OUT3.Size = New System.Drawing.Size(62, 30)
        Me.OUT3.TabIndex = 115
        Me.OUT3.Text = "OUT"
        Me.OUT3.UseVisualStyleBackColor = True
        '
        'STOP3
        '
        Me.STOP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STOP3.Location = New System.Drawing.Point(12, 19)
        Me.STOP3.Name = "STOP3"
        Me.STOP3.Size = New System.Drawing.Size(131, 30)
        Me.STOP3.TabIndex = 0
        Me.STOP3.Text = "STOP"
        Me.STOP3.UseVisualStyleBackColor = True
        '
        'IN3
        '
        Me.IN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IN3.Location = New System.Drawing.Point(13, 55)
        Me.IN3.Name = "IN3"
        Me.IN3.Size = New System.Drawing.Size(62, 30)
        Me.IN3.TabIndex = 111
        Me.IN3.Text = "IN"
        Me.IN3.UseVisualStyleBackColor = True
        '
        'POS3
        '
        Me.POS3.Location = New System.Drawing.Point(255, 58)
        Me.POS3.Maximum = 1023
        Me.POS3.Name = "POS3"
        Me.POS3.Size = New System.Drawing.Size(351, 27)
        Me.POS3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.POS3.TabIndex = 58
        '
        'MoveTo_UNIT3
        '
        Me.MoveTo_UNIT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTo_UNIT3.Location = New System.Drawing.Point(711, 33)
        Me.MoveTo_UNIT3.Name = "MoveTo_UNIT3"
        Me.MoveTo_UNIT3.Size = New System.Drawing.Size(93, 22)
        Me.MoveTo_UNIT3.TabIndex = 64
        Me.MoveTo_UNIT3.Text = "<inches>"
        Me.MoveTo_UNIT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Actual_RAW4)
        Me.GroupBox5.Controls.Add(Me.Actual_UNIT4)
        Me.GroupBox5.Controls.Add(Me.MoveTo_RAW4)
        Me.GroupBox5.Controls.Add(Me.MoveTo4)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.OUT4)
        Me.GroupBox5.Controls.Add(Me.STOP4)
        Me.GroupBox5.Controls.Add(Me.IN4)
        Me.GroupBox5.Controls.Add(Me.POS4)
        Me.GroupBox5.Controls.Add(Me.MoveTo_UNIT4)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 462)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(813, 100)
        Me.GroupBox5.TabIndex = 125
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Linear Actuator 4"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(151, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 21)
        Me.Label7.TabIndex = 125
        Me.Label7.Text = "Actual Position:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Actual_RAW4
        '
        Me.Actual_RAW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_RAW4.Location = New System.Drawing.Point(612, 61)
        Me.Actual_RAW4.Name = "Actual_RAW4"
        Me.Actual_RAW4.Size = New System.Drawing.Size(93, 22)
        Me.Actual_RAW4.TabIndex = 124
        Me.Actual_RAW4.Text = "1023"
        Me.Actual_RAW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Actual_UNIT4
        '
        Me.Actual_UNIT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Actual_UNIT4.Location = New System.Drawing.Point(711, 61)
        Me.Actual_UNIT4.Name = "Actual_UNIT4"
        Me.Actual_UNIT4.Size = New System.Drawing.Size(93, 22)
        Me.Actual_UNIT4.TabIndex = 123
        Me.Actual_UNIT4.Text = "<inches>"
        Me.Actual_UNIT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveTo_RAW4
        '
        Me.MoveTo_RAW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTo_RAW4.Location = New System.Drawing.Point(612, 33)
        Me.MoveTo_RAW4.Name = "MoveTo_RAW4"
        Me.MoveTo_RAW4.Size = New System.Drawing.Size(93, 22)
        Me.MoveTo_RAW4.TabIndex = 122
        Me.MoveTo_RAW4.Text = "1023"
        Me.MoveTo_RAW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoveTo4
        '
        Me.MoveTo4.Location = New System.Drawing.Point(255, 26)
        Me.MoveTo4.Maximum = 1023
        Me.MoveTo4.Name = "MoveTo4"
        Me.MoveTo4.Size = New System.Drawing.Size(351, 23)
        Me.MoveTo4.TabIndex = 120
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(178, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 21)
        Me.Label17.TabIndex = 121
        Me.Label17.Text = "Move To:"
        '
        'OUT4
        '
        Me.OUT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OUT4.Location = New System.Drawing.Point(81, 55)
        Me.OUT4.Name = "OUT4"
        Me.OUT4.Size = New System.Drawing.Size(62, 30)
        Me.OUT4.TabIndex = 115
        Me.OUT4.Text = "OUT"
        Me.OUT4.UseVisualStyleBackColor = True
        '
        'STOP4
        '
        Me.STOP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STOP4.Location = New System.Drawing.Point(12, 19)
        Me.STOP4.Name = "STOP4"
        Me.STOP4.Size = New System.Drawing.Size(131, 30)
        Me.STOP4.TabIndex = 0
        Me.STOP4.Text = "STOP"
        Me.STOP4.UseVisualStyleBackColor = True
        '
        'IN4
        '
        Me.IN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IN4.Location = New System.Drawing.Point(13, 55)
        Me.IN4.Name = "IN4"
        Me.IN4.Size = New System.Drawing.Size(62, 30)
        Me.IN4.TabIndex = 111
        Me.IN4.Text = "IN"
        Me.IN4.UseVisualStyleBackColor = True
        '
        'POS4
        '
        Me.POS4.Location = New System.Drawing.Point(255, 58)
        Me.POS4.Maximum = 1023
        Me.POS4.Name = "POS4"
        Me.POS4.Size = New System.Drawing.Size(351, 27)
        Me.POS4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.POS4.TabIndex = 58
        '
        'MoveTo_UNIT4
        '
        Me.MoveTo_UNIT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveTo_UNIT4.Location = New System.Drawing.Point(711, 33)
        Me.MoveTo_UNIT4.Name = "MoveTo_UNIT4"
        Me.MoveTo_UNIT4.Size = New System.Drawing.Size(93, 22)
        Me.MoveTo_UNIT4.TabIndex = 64
        Me.MoveTo_UNIT4.Text = "<inches>"
        Me.MoveTo_UNIT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Unit_Centimeters)
        Me.GroupBox6.Controls.Add(Me.Unit_Inches)
        Me.GroupBox6.Location = New System.Drawing.Point(723, 57)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(102, 79)
        Me.GroupBox6.TabIndex = 126
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Units:"
        '
        'Unit_Centimeters
        '
        Me.Unit_Centimeters.AutoSize = True
        Me.Unit_Centimeters.Location = New System.Drawing.Point(13, 49)
        Me.Unit_Centimeters.Name = "Unit_Centimeters"
        Me.Unit_Centimeters.Size = New System.Drawing.Size(80, 17)
        Me.Unit_Centimeters.TabIndex = 128
        Me.Unit_Centimeters.Text = "Centimeters"
        Me.Unit_Centimeters.UseVisualStyleBackColor = True
        '
        'Unit_Inches
        '
        Me.Unit_Inches.AutoSize = True
        Me.Unit_Inches.Checked = True
        Me.Unit_Inches.Location = New System.Drawing.Point(13, 21)
        Me.Unit_Inches.Name = "Unit_Inches"
        Me.Unit_Inches.Size = New System.Drawing.Size(57, 17)
        Me.Unit_Inches.TabIndex = 127
        Me.Unit_Inches.TabStop = True
        Me.Unit_Inches.Text = "Inches"
        Me.Unit_Inches.UseVisualStyleBackColor = True
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Calibri", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(609, 852)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 46)
        Me.btnChangeMode.TabIndex = 127
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(654, 2)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 475
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label21)
        Me.GroupBox23.Controls.Add(Me.Label22)
        Me.GroupBox23.Controls.Add(Me.Label23)
        Me.GroupBox23.Controls.Add(Me.Label24)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(12, 568)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(692, 106)
        Me.GroupBox23.TabIndex = 476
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
        Me.CMD_Description.Size = New System.Drawing.Size(607, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(26, 81)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 15)
        Me.Label21.TabIndex = 100
        Me.Label21.Text = "Method"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(69, 15)
        Me.Label22.TabIndex = 93
        Me.Label22.Text = "Description"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(24, 60)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 15)
        Me.Label23.TabIndex = 99
        Me.Label23.Text = "Receive"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(20, 39)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 15)
        Me.Label24.TabIndex = 95
        Me.Label24.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(607, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(607, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(607, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 677)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 477
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Linear Actuator Quick Start Guide"
        '
        'OVERLOAD
        '
        Me.OVERLOAD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OVERLOAD.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OVERLOAD.Location = New System.Drawing.Point(183, 2)
        Me.OVERLOAD.Name = "OVERLOAD"
        Me.OVERLOAD.Size = New System.Drawing.Size(444, 16)
        Me.OVERLOAD.TabIndex = 145
        Me.OVERLOAD.Text = "MOTOR OVERLOAD DETECTED"
        Me.OVERLOAD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.OVERLOAD.Visible = False
        '
        'frmLINEAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 568)
        Me.Controls.Add(Me.OVERLOAD)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmLINEAR"
        Me.Text = "Linear Actuator Control Panel"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.End4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Begin4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.End3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Begin3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.End2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Begin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.End1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Begin1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents POS1 As System.Windows.Forms.ProgressBar
    Friend WithEvents STOP1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MoveTo_UNIT1 As System.Windows.Forms.TextBox
    Friend WithEvents IN1 As System.Windows.Forms.Button
    Friend WithEvents OUT1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MoveTo_RAW1 As System.Windows.Forms.TextBox
    Friend WithEvents MoveTo1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Model4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Model3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Model2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Model1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MoveTo_RAW2 As System.Windows.Forms.TextBox
    Friend WithEvents MoveTo2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents OUT2 As System.Windows.Forms.Button
    Friend WithEvents STOP2 As System.Windows.Forms.Button
    Friend WithEvents IN2 As System.Windows.Forms.Button
    Friend WithEvents POS2 As System.Windows.Forms.ProgressBar
    Friend WithEvents MoveTo_UNIT2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MoveTo_RAW3 As System.Windows.Forms.TextBox
    Friend WithEvents MoveTo3 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents OUT3 As System.Windows.Forms.Button
    Friend WithEvents STOP3 As System.Windows.Forms.Button
    Friend WithEvents IN3 As System.Windows.Forms.Button
    Friend WithEvents POS3 As System.Windows.Forms.ProgressBar
    Friend WithEvents MoveTo_UNIT3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents MoveTo_RAW4 As System.Windows.Forms.TextBox
    Friend WithEvents MoveTo4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents OUT4 As System.Windows.Forms.Button
    Friend WithEvents STOP4 As System.Windows.Forms.Button
    Friend WithEvents IN4 As System.Windows.Forms.Button
    Friend WithEvents POS4 As System.Windows.Forms.ProgressBar
    Friend WithEvents MoveTo_UNIT4 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_RAW1 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_UNIT1 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_RAW2 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_UNIT2 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_RAW3 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_UNIT3 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_RAW4 As System.Windows.Forms.TextBox
    Friend WithEvents Actual_UNIT4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Unit_Centimeters As System.Windows.Forms.RadioButton
    Friend WithEvents Unit_Inches As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents End4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Begin4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents End3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Begin3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents End2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Begin2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents End1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Begin1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents OVERLOAD As System.Windows.Forms.Label

End Class
