Partial Class frmSCAN_Quality
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Relay1 = New System.Windows.Forms.RadioButton()
        Me.Relay2 = New System.Windows.Forms.RadioButton()
        Me.Relay4 = New System.Windows.Forms.RadioButton()
        Me.Relay8 = New System.Windows.Forms.RadioButton()
        Me.Relay16 = New System.Windows.Forms.RadioButton()
        Me.Relay24 = New System.Windows.Forms.RadioButton()
        Me.Relay32 = New System.Windows.Forms.RadioButton()
        Me.Relay40 = New System.Windows.Forms.RadioButton()
        Me.Relay48 = New System.Windows.Forms.RadioButton()
        Me.Relay56 = New System.Windows.Forms.RadioButton()
        Me.Relay64 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TestBanks = New System.Windows.Forms.HScrollBar()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.TestSelected = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TestSpeed = New System.Windows.Forms.HScrollBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Change = New System.Windows.Forms.Button()
        Me.Clear = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SCAN1 = New System.Windows.Forms.Label()
        Me.SCAN2 = New System.Windows.Forms.Label()
        Me.SCAN3 = New System.Windows.Forms.Label()
        Me.SCAN4 = New System.Windows.Forms.Label()
        Me.SCAN5 = New System.Windows.Forms.Label()
        Me.SCAN6 = New System.Windows.Forms.Label()
        Me.SCAN7 = New System.Windows.Forms.Label()
        Me.SCAN8 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.R0 = New System.Windows.Forms.Label()
        Me.R1 = New System.Windows.Forms.Label()
        Me.R2 = New System.Windows.Forms.Label()
        Me.R3 = New System.Windows.Forms.Label()
        Me.R4 = New System.Windows.Forms.Label()
        Me.R5 = New System.Windows.Forms.Label()
        Me.R6 = New System.Windows.Forms.Label()
        Me.R7 = New System.Windows.Forms.Label()
        Me.R8 = New System.Windows.Forms.Label()
        Me.R9 = New System.Windows.Forms.Label()
        Me.R10 = New System.Windows.Forms.Label()
        Me.R11 = New System.Windows.Forms.Label()
        Me.R12 = New System.Windows.Forms.Label()
        Me.R13 = New System.Windows.Forms.Label()
        Me.R14 = New System.Windows.Forms.Label()
        Me.R15 = New System.Windows.Forms.Label()
        Me.R16 = New System.Windows.Forms.Label()
        Me.R17 = New System.Windows.Forms.Label()
        Me.R18 = New System.Windows.Forms.Label()
        Me.R19 = New System.Windows.Forms.Label()
        Me.R20 = New System.Windows.Forms.Label()
        Me.R21 = New System.Windows.Forms.Label()
        Me.R22 = New System.Windows.Forms.Label()
        Me.R23 = New System.Windows.Forms.Label()
        Me.R24 = New System.Windows.Forms.Label()
        Me.R25 = New System.Windows.Forms.Label()
        Me.R26 = New System.Windows.Forms.Label()
        Me.R27 = New System.Windows.Forms.Label()
        Me.R28 = New System.Windows.Forms.Label()
        Me.R29 = New System.Windows.Forms.Label()
        Me.R30 = New System.Windows.Forms.Label()
        Me.R31 = New System.Windows.Forms.Label()
        Me.R32 = New System.Windows.Forms.Label()
        Me.R33 = New System.Windows.Forms.Label()
        Me.R34 = New System.Windows.Forms.Label()
        Me.R35 = New System.Windows.Forms.Label()
        Me.R36 = New System.Windows.Forms.Label()
        Me.R37 = New System.Windows.Forms.Label()
        Me.R38 = New System.Windows.Forms.Label()
        Me.R39 = New System.Windows.Forms.Label()
        Me.R40 = New System.Windows.Forms.Label()
        Me.R41 = New System.Windows.Forms.Label()
        Me.R42 = New System.Windows.Forms.Label()
        Me.R43 = New System.Windows.Forms.Label()
        Me.R44 = New System.Windows.Forms.Label()
        Me.R45 = New System.Windows.Forms.Label()
        Me.R46 = New System.Windows.Forms.Label()
        Me.R47 = New System.Windows.Forms.Label()
        Me.R48 = New System.Windows.Forms.Label()
        Me.R49 = New System.Windows.Forms.Label()
        Me.R50 = New System.Windows.Forms.Label()
        Me.R51 = New System.Windows.Forms.Label()
        Me.R52 = New System.Windows.Forms.Label()
        Me.R53 = New System.Windows.Forms.Label()
        Me.R54 = New System.Windows.Forms.Label()
        Me.R55 = New System.Windows.Forms.Label()
        Me.R56 = New System.Windows.Forms.Label()
        Me.R57 = New System.Windows.Forms.Label()
        Me.R58 = New System.Windows.Forms.Label()
        Me.R59 = New System.Windows.Forms.Label()
        Me.R60 = New System.Windows.Forms.Label()
        Me.R61 = New System.Windows.Forms.Label()
        Me.R62 = New System.Windows.Forms.Label()
        Me.R63 = New System.Windows.Forms.Label()
        Me.R64 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Relay1)
        Me.GroupBox2.Controls.Add(Me.Relay2)
        Me.GroupBox2.Controls.Add(Me.Relay4)
        Me.GroupBox2.Controls.Add(Me.Relay8)
        Me.GroupBox2.Controls.Add(Me.Relay16)
        Me.GroupBox2.Controls.Add(Me.Relay24)
        Me.GroupBox2.Controls.Add(Me.Relay32)
        Me.GroupBox2.Controls.Add(Me.Relay40)
        Me.GroupBox2.Controls.Add(Me.Relay48)
        Me.GroupBox2.Controls.Add(Me.Relay56)
        Me.GroupBox2.Controls.Add(Me.Relay64)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(400, 100)
        Me.GroupBox2.Text = "Inputs on the Board"
        '
        'Relay1
        '
        Me.Relay1.Location = New System.Drawing.Point(13, 19)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(72, 17)
        Me.Relay1.Text = "1 Input"
        '
        'Relay2
        '
        Me.Relay2.Location = New System.Drawing.Point(106, 19)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(72, 17)
        Me.Relay2.Text = "2 Inputs"
        '
        'Relay4
        '
        Me.Relay4.Location = New System.Drawing.Point(220, 19)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Size = New System.Drawing.Size(72, 17)
        Me.Relay4.Text = "4 Inputs"
        '
        'Relay8
        '
        Me.Relay8.Location = New System.Drawing.Point(322, 19)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Size = New System.Drawing.Size(72, 17)
        Me.Relay8.Checked = True
        Me.Relay8.Text = "8 Inputs"
        '
        'Relay16
        '
        Me.Relay16.Location = New System.Drawing.Point(13, 42)
        Me.Relay16.Name = "Relay16"
        Me.Relay16.Size = New System.Drawing.Size(72, 17)
        Me.Relay16.Text = "16 Inputs"
        '
        'Relay24
        '
        Me.Relay24.Location = New System.Drawing.Point(106, 42)
        Me.Relay24.Name = "Relay24"
        Me.Relay24.Size = New System.Drawing.Size(72, 17)
        Me.Relay24.Text = "24 Inputs"
        '
        'Relay32
        '
        Me.Relay32.Location = New System.Drawing.Point(220, 42)
        Me.Relay32.Name = "Relay32"
        Me.Relay32.Size = New System.Drawing.Size(72, 17)
        Me.Relay32.Text = "32 Inputs"
        '
        'Relay40
        '
        Me.Relay40.Location = New System.Drawing.Point(322, 42)
        Me.Relay40.Name = "Relay40"
        Me.Relay40.Size = New System.Drawing.Size(72, 17)
        Me.Relay40.Text = "40 Inputs"
        '
        'Relay48
        '
        Me.Relay48.Location = New System.Drawing.Point(13, 65)
        Me.Relay48.Name = "Relay48"
        Me.Relay48.Size = New System.Drawing.Size(72, 17)
        Me.Relay48.Text = "48 Inputs"
        '
        'Relay56
        '
        Me.Relay56.Location = New System.Drawing.Point(106, 65)
        Me.Relay56.Name = "Relay56"
        Me.Relay56.Size = New System.Drawing.Size(72, 17)
        Me.Relay56.Text = "56 Inputs"
        '
        'Relay64
        '
        Me.Relay64.Location = New System.Drawing.Point(220, 65)
        Me.Relay64.Name = "Relay64"
        Me.Relay64.Size = New System.Drawing.Size(72, 17)
        Me.Relay64.Text = "64 Inputs"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TestBanks)
        Me.GroupBox1.Controls.Add(Me.lb1)
        Me.GroupBox1.Controls.Add(Me.TestSelected)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 118)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 82)
        Me.GroupBox1.Text = "Test Input Banks"
        '
        'TestBanks
        '
        Me.TestBanks.Location = New System.Drawing.Point(13, 16)
        Me.TestBanks.Name = "TestBanks"
        Me.TestBanks.Size = New System.Drawing.Size(316, 21)
        Me.TestBanks.LargeChange = 1
        Me.TestBanks.Maximum = 8
        Me.TestBanks.Minimum = 1
        Me.TestBanks.Value = 1
        '
        'lb1
        '
        Me.lb1.Location = New System.Drawing.Point(351, 21)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(16, 16)
        Me.lb1.Text = "1"
        '
        'TestSelected
        '
        Me.TestSelected.Location = New System.Drawing.Point(13, 49)
        Me.TestSelected.Name = "TestSelected"
        Me.TestSelected.Size = New System.Drawing.Size(160, 17)
        Me.TestSelected.Text = "Test Selected Bank ONLY"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TestSpeed)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 206)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(400, 50)
        Me.GroupBox3.Text = "Testing Speed"
        '
        'TestSpeed
        '
        Me.TestSpeed.Location = New System.Drawing.Point(13, 16)
        Me.TestSpeed.Name = "TestSpeed"
        Me.TestSpeed.Size = New System.Drawing.Size(316, 21)
        Me.TestSpeed.LargeChange = 1
        Me.TestSpeed.Maximum = 250
        Me.TestSpeed.Minimum = 3
        Me.TestSpeed.Value = 10
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(351, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 16)
        Me.Label1.Text = "10"
        '
        'Timer1
        '
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(30, 275)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 13)
        Me.Label2.Text = "Program/Run Jumper Test:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(186, 270)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 23)
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Text = "FAIL"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(30, 307)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 13)
        Me.Label5.Text = "LED Visual Test:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(186, 302)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 23)
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Text = "FAIL"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(30, 340)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 13)
        Me.Label7.Text = "Input Continuity Test:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(186, 335)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 23)
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Text = "FAIL"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(30, 373)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 13)
        Me.Label10.Text = "XR Expansion Port Test:"
        Me.Label10.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(186, 368)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 23)
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Text = "FAIL"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Visible = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(9, 406)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(174, 13)
        Me.Label12.Text = "Communications Module 3.3V Test:"
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(186, 401)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 23)
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Text = "FAIL"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(28, 439)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(151, 13)
        Me.Label15.Text = "Measure Aux Output Voltages:"
        Me.Label15.Visible = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(186, 434)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 23)
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Text = "FAIL"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Visible = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(253, 373)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(140, 13)
        Me.Label18.Text = "Not Available on All Models"
        Me.Label18.Visible = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(253, 406)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(140, 13)
        Me.Label17.Text = "Not Available on All Models"
        Me.Label17.Visible = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(253, 439)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 13)
        Me.Label16.Text = "Not Available on All Models"
        Me.Label16.Visible = False
        '
        'Reset
        '
        Me.Reset.Location = New System.Drawing.Point(253, 266)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(159, 30)
        Me.Reset.Text = "Reset Test"
        '
        'Change
        '
        Me.Change.Location = New System.Drawing.Point(253, 302)
        Me.Change.Name = "Change"
        Me.Change.Size = New System.Drawing.Size(159, 30)
        Me.Change.Text = "Change Boards"
        '
        'Clear
        '
        Me.Clear.Location = New System.Drawing.Point(253, 338)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(159, 30)
        Me.Clear.Text = "Clear Results"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(430, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(420, 30)
        Me.Label13.Text = "Close one input at a time. An input shows PASS when it is the only one closed in its bank."
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(530, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 16)
        Me.Label27.Text = "1"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(570, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 16)
        Me.Label28.Text = "2"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(610, 48)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 16)
        Me.Label29.Text = "3"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(650, 48)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 16)
        Me.Label30.Text = "4"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(690, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 16)
        Me.Label31.Text = "5"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(730, 48)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 16)
        Me.Label32.Text = "6"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(770, 48)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 16)
        Me.Label33.Text = "7"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(810, 48)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 16)
        Me.Label35.Text = "8"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(430, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.Text = "Bank Reading:"
        '
        'SCAN1
        '
        Me.SCAN1.Location = New System.Drawing.Point(530, 66)
        Me.SCAN1.Name = "SCAN1"
        Me.SCAN1.Size = New System.Drawing.Size(34, 24)
        Me.SCAN1.BackColor = System.Drawing.Color.White
        Me.SCAN1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SCAN2
        '
        Me.SCAN2.Location = New System.Drawing.Point(570, 66)
        Me.SCAN2.Name = "SCAN2"
        Me.SCAN2.Size = New System.Drawing.Size(34, 24)
        Me.SCAN2.BackColor = System.Drawing.Color.White
        Me.SCAN2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SCAN3
        '
        Me.SCAN3.Location = New System.Drawing.Point(610, 66)
        Me.SCAN3.Name = "SCAN3"
        Me.SCAN3.Size = New System.Drawing.Size(34, 24)
        Me.SCAN3.BackColor = System.Drawing.Color.White
        Me.SCAN3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SCAN4
        '
        Me.SCAN4.Location = New System.Drawing.Point(650, 66)
        Me.SCAN4.Name = "SCAN4"
        Me.SCAN4.Size = New System.Drawing.Size(34, 24)
        Me.SCAN4.BackColor = System.Drawing.Color.White
        Me.SCAN4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SCAN5
        '
        Me.SCAN5.Location = New System.Drawing.Point(690, 66)
        Me.SCAN5.Name = "SCAN5"
        Me.SCAN5.Size = New System.Drawing.Size(34, 24)
        Me.SCAN5.BackColor = System.Drawing.Color.White
        Me.SCAN5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SCAN6
        '
        Me.SCAN6.Location = New System.Drawing.Point(730, 66)
        Me.SCAN6.Name = "SCAN6"
        Me.SCAN6.Size = New System.Drawing.Size(34, 24)
        Me.SCAN6.BackColor = System.Drawing.Color.White
        Me.SCAN6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SCAN7
        '
        Me.SCAN7.Location = New System.Drawing.Point(770, 66)
        Me.SCAN7.Name = "SCAN7"
        Me.SCAN7.Size = New System.Drawing.Size(34, 24)
        Me.SCAN7.BackColor = System.Drawing.Color.White
        Me.SCAN7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'SCAN8
        '
        Me.SCAN8.Location = New System.Drawing.Point(810, 66)
        Me.SCAN8.Name = "SCAN8"
        Me.SCAN8.Size = New System.Drawing.Size(34, 24)
        Me.SCAN8.BackColor = System.Drawing.Color.White
        Me.SCAN8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(430, 100)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 52)
        Me.Label19.Text = "Banks 1-2"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(430, 156)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(96, 24)
        Me.Label21.Text = "Bank 3"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(430, 184)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(96, 24)
        Me.Label22.Text = "Bank 4"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(430, 212)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 24)
        Me.Label23.Text = "Bank 5"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(430, 240)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 24)
        Me.Label24.Text = "Bank 6"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(430, 268)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 24)
        Me.Label25.Text = "Bank 7"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(430, 296)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 24)
        Me.Label26.Text = "Bank 8"
        '
        'R0
        '
        Me.R0.Location = New System.Drawing.Point(430, 0)
        Me.R0.Name = "R0"
        Me.R0.Size = New System.Drawing.Size(34, 24)
        Me.R0.Visible = False
        '
        'R1
        '
        Me.R1.Location = New System.Drawing.Point(530, 100)
        Me.R1.Name = "R1"
        Me.R1.Size = New System.Drawing.Size(34, 24)
        Me.R1.BackColor = System.Drawing.Color.White
        Me.R1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R1.Text = "1"
        Me.R1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R2
        '
        Me.R2.Location = New System.Drawing.Point(570, 100)
        Me.R2.Name = "R2"
        Me.R2.Size = New System.Drawing.Size(34, 24)
        Me.R2.BackColor = System.Drawing.Color.White
        Me.R2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R2.Text = "2"
        Me.R2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R3
        '
        Me.R3.Location = New System.Drawing.Point(610, 100)
        Me.R3.Name = "R3"
        Me.R3.Size = New System.Drawing.Size(34, 24)
        Me.R3.BackColor = System.Drawing.Color.White
        Me.R3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R3.Text = "3"
        Me.R3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R4
        '
        Me.R4.Location = New System.Drawing.Point(650, 100)
        Me.R4.Name = "R4"
        Me.R4.Size = New System.Drawing.Size(34, 24)
        Me.R4.BackColor = System.Drawing.Color.White
        Me.R4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R4.Text = "4"
        Me.R4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R5
        '
        Me.R5.Location = New System.Drawing.Point(690, 100)
        Me.R5.Name = "R5"
        Me.R5.Size = New System.Drawing.Size(34, 24)
        Me.R5.BackColor = System.Drawing.Color.White
        Me.R5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R5.Text = "5"
        Me.R5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R6
        '
        Me.R6.Location = New System.Drawing.Point(730, 100)
        Me.R6.Name = "R6"
        Me.R6.Size = New System.Drawing.Size(34, 24)
        Me.R6.BackColor = System.Drawing.Color.White
        Me.R6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R6.Text = "6"
        Me.R6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R7
        '
        Me.R7.Location = New System.Drawing.Point(770, 100)
        Me.R7.Name = "R7"
        Me.R7.Size = New System.Drawing.Size(34, 24)
        Me.R7.BackColor = System.Drawing.Color.White
        Me.R7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R7.Text = "7"
        Me.R7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R8
        '
        Me.R8.Location = New System.Drawing.Point(810, 100)
        Me.R8.Name = "R8"
        Me.R8.Size = New System.Drawing.Size(34, 24)
        Me.R8.BackColor = System.Drawing.Color.White
        Me.R8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R8.Text = "8"
        Me.R8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R9
        '
        Me.R9.Location = New System.Drawing.Point(530, 128)
        Me.R9.Name = "R9"
        Me.R9.Size = New System.Drawing.Size(34, 24)
        Me.R9.BackColor = System.Drawing.Color.White
        Me.R9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R9.Text = "9"
        Me.R9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R10
        '
        Me.R10.Location = New System.Drawing.Point(570, 128)
        Me.R10.Name = "R10"
        Me.R10.Size = New System.Drawing.Size(34, 24)
        Me.R10.BackColor = System.Drawing.Color.White
        Me.R10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R10.Text = "10"
        Me.R10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R11
        '
        Me.R11.Location = New System.Drawing.Point(610, 128)
        Me.R11.Name = "R11"
        Me.R11.Size = New System.Drawing.Size(34, 24)
        Me.R11.BackColor = System.Drawing.Color.White
        Me.R11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R11.Text = "11"
        Me.R11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R12
        '
        Me.R12.Location = New System.Drawing.Point(650, 128)
        Me.R12.Name = "R12"
        Me.R12.Size = New System.Drawing.Size(34, 24)
        Me.R12.BackColor = System.Drawing.Color.White
        Me.R12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R12.Text = "12"
        Me.R12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R13
        '
        Me.R13.Location = New System.Drawing.Point(690, 128)
        Me.R13.Name = "R13"
        Me.R13.Size = New System.Drawing.Size(34, 24)
        Me.R13.BackColor = System.Drawing.Color.White
        Me.R13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R13.Text = "13"
        Me.R13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R14
        '
        Me.R14.Location = New System.Drawing.Point(730, 128)
        Me.R14.Name = "R14"
        Me.R14.Size = New System.Drawing.Size(34, 24)
        Me.R14.BackColor = System.Drawing.Color.White
        Me.R14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R14.Text = "14"
        Me.R14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R15
        '
        Me.R15.Location = New System.Drawing.Point(770, 128)
        Me.R15.Name = "R15"
        Me.R15.Size = New System.Drawing.Size(34, 24)
        Me.R15.BackColor = System.Drawing.Color.White
        Me.R15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R15.Text = "15"
        Me.R15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R16
        '
        Me.R16.Location = New System.Drawing.Point(810, 128)
        Me.R16.Name = "R16"
        Me.R16.Size = New System.Drawing.Size(34, 24)
        Me.R16.BackColor = System.Drawing.Color.White
        Me.R16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R16.Text = "16"
        Me.R16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R17
        '
        Me.R17.Location = New System.Drawing.Point(530, 156)
        Me.R17.Name = "R17"
        Me.R17.Size = New System.Drawing.Size(34, 24)
        Me.R17.BackColor = System.Drawing.Color.White
        Me.R17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R17.Text = "17"
        Me.R17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R18
        '
        Me.R18.Location = New System.Drawing.Point(570, 156)
        Me.R18.Name = "R18"
        Me.R18.Size = New System.Drawing.Size(34, 24)
        Me.R18.BackColor = System.Drawing.Color.White
        Me.R18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R18.Text = "18"
        Me.R18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R19
        '
        Me.R19.Location = New System.Drawing.Point(610, 156)
        Me.R19.Name = "R19"
        Me.R19.Size = New System.Drawing.Size(34, 24)
        Me.R19.BackColor = System.Drawing.Color.White
        Me.R19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R19.Text = "19"
        Me.R19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R20
        '
        Me.R20.Location = New System.Drawing.Point(650, 156)
        Me.R20.Name = "R20"
        Me.R20.Size = New System.Drawing.Size(34, 24)
        Me.R20.BackColor = System.Drawing.Color.White
        Me.R20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R20.Text = "20"
        Me.R20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R21
        '
        Me.R21.Location = New System.Drawing.Point(690, 156)
        Me.R21.Name = "R21"
        Me.R21.Size = New System.Drawing.Size(34, 24)
        Me.R21.BackColor = System.Drawing.Color.White
        Me.R21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R21.Text = "21"
        Me.R21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R22
        '
        Me.R22.Location = New System.Drawing.Point(730, 156)
        Me.R22.Name = "R22"
        Me.R22.Size = New System.Drawing.Size(34, 24)
        Me.R22.BackColor = System.Drawing.Color.White
        Me.R22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R22.Text = "22"
        Me.R22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R23
        '
        Me.R23.Location = New System.Drawing.Point(770, 156)
        Me.R23.Name = "R23"
        Me.R23.Size = New System.Drawing.Size(34, 24)
        Me.R23.BackColor = System.Drawing.Color.White
        Me.R23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R23.Text = "23"
        Me.R23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R24
        '
        Me.R24.Location = New System.Drawing.Point(810, 156)
        Me.R24.Name = "R24"
        Me.R24.Size = New System.Drawing.Size(34, 24)
        Me.R24.BackColor = System.Drawing.Color.White
        Me.R24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R24.Text = "24"
        Me.R24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R25
        '
        Me.R25.Location = New System.Drawing.Point(530, 184)
        Me.R25.Name = "R25"
        Me.R25.Size = New System.Drawing.Size(34, 24)
        Me.R25.BackColor = System.Drawing.Color.White
        Me.R25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R25.Text = "25"
        Me.R25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R26
        '
        Me.R26.Location = New System.Drawing.Point(570, 184)
        Me.R26.Name = "R26"
        Me.R26.Size = New System.Drawing.Size(34, 24)
        Me.R26.BackColor = System.Drawing.Color.White
        Me.R26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R26.Text = "26"
        Me.R26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R27
        '
        Me.R27.Location = New System.Drawing.Point(610, 184)
        Me.R27.Name = "R27"
        Me.R27.Size = New System.Drawing.Size(34, 24)
        Me.R27.BackColor = System.Drawing.Color.White
        Me.R27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R27.Text = "27"
        Me.R27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R28
        '
        Me.R28.Location = New System.Drawing.Point(650, 184)
        Me.R28.Name = "R28"
        Me.R28.Size = New System.Drawing.Size(34, 24)
        Me.R28.BackColor = System.Drawing.Color.White
        Me.R28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R28.Text = "28"
        Me.R28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R29
        '
        Me.R29.Location = New System.Drawing.Point(690, 184)
        Me.R29.Name = "R29"
        Me.R29.Size = New System.Drawing.Size(34, 24)
        Me.R29.BackColor = System.Drawing.Color.White
        Me.R29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R29.Text = "29"
        Me.R29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R30
        '
        Me.R30.Location = New System.Drawing.Point(730, 184)
        Me.R30.Name = "R30"
        Me.R30.Size = New System.Drawing.Size(34, 24)
        Me.R30.BackColor = System.Drawing.Color.White
        Me.R30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R30.Text = "30"
        Me.R30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R31
        '
        Me.R31.Location = New System.Drawing.Point(770, 184)
        Me.R31.Name = "R31"
        Me.R31.Size = New System.Drawing.Size(34, 24)
        Me.R31.BackColor = System.Drawing.Color.White
        Me.R31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R31.Text = "31"
        Me.R31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R32
        '
        Me.R32.Location = New System.Drawing.Point(810, 184)
        Me.R32.Name = "R32"
        Me.R32.Size = New System.Drawing.Size(34, 24)
        Me.R32.BackColor = System.Drawing.Color.White
        Me.R32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R32.Text = "32"
        Me.R32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R33
        '
        Me.R33.Location = New System.Drawing.Point(530, 212)
        Me.R33.Name = "R33"
        Me.R33.Size = New System.Drawing.Size(34, 24)
        Me.R33.BackColor = System.Drawing.Color.White
        Me.R33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R33.Text = "33"
        Me.R33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R34
        '
        Me.R34.Location = New System.Drawing.Point(570, 212)
        Me.R34.Name = "R34"
        Me.R34.Size = New System.Drawing.Size(34, 24)
        Me.R34.BackColor = System.Drawing.Color.White
        Me.R34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R34.Text = "34"
        Me.R34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R35
        '
        Me.R35.Location = New System.Drawing.Point(610, 212)
        Me.R35.Name = "R35"
        Me.R35.Size = New System.Drawing.Size(34, 24)
        Me.R35.BackColor = System.Drawing.Color.White
        Me.R35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R35.Text = "35"
        Me.R35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R36
        '
        Me.R36.Location = New System.Drawing.Point(650, 212)
        Me.R36.Name = "R36"
        Me.R36.Size = New System.Drawing.Size(34, 24)
        Me.R36.BackColor = System.Drawing.Color.White
        Me.R36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R36.Text = "36"
        Me.R36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R37
        '
        Me.R37.Location = New System.Drawing.Point(690, 212)
        Me.R37.Name = "R37"
        Me.R37.Size = New System.Drawing.Size(34, 24)
        Me.R37.BackColor = System.Drawing.Color.White
        Me.R37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R37.Text = "37"
        Me.R37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R38
        '
        Me.R38.Location = New System.Drawing.Point(730, 212)
        Me.R38.Name = "R38"
        Me.R38.Size = New System.Drawing.Size(34, 24)
        Me.R38.BackColor = System.Drawing.Color.White
        Me.R38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R38.Text = "38"
        Me.R38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R39
        '
        Me.R39.Location = New System.Drawing.Point(770, 212)
        Me.R39.Name = "R39"
        Me.R39.Size = New System.Drawing.Size(34, 24)
        Me.R39.BackColor = System.Drawing.Color.White
        Me.R39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R39.Text = "39"
        Me.R39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R40
        '
        Me.R40.Location = New System.Drawing.Point(810, 212)
        Me.R40.Name = "R40"
        Me.R40.Size = New System.Drawing.Size(34, 24)
        Me.R40.BackColor = System.Drawing.Color.White
        Me.R40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R40.Text = "40"
        Me.R40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R41
        '
        Me.R41.Location = New System.Drawing.Point(530, 240)
        Me.R41.Name = "R41"
        Me.R41.Size = New System.Drawing.Size(34, 24)
        Me.R41.BackColor = System.Drawing.Color.White
        Me.R41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R41.Text = "41"
        Me.R41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R42
        '
        Me.R42.Location = New System.Drawing.Point(570, 240)
        Me.R42.Name = "R42"
        Me.R42.Size = New System.Drawing.Size(34, 24)
        Me.R42.BackColor = System.Drawing.Color.White
        Me.R42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R42.Text = "42"
        Me.R42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R43
        '
        Me.R43.Location = New System.Drawing.Point(610, 240)
        Me.R43.Name = "R43"
        Me.R43.Size = New System.Drawing.Size(34, 24)
        Me.R43.BackColor = System.Drawing.Color.White
        Me.R43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R43.Text = "43"
        Me.R43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R44
        '
        Me.R44.Location = New System.Drawing.Point(650, 240)
        Me.R44.Name = "R44"
        Me.R44.Size = New System.Drawing.Size(34, 24)
        Me.R44.BackColor = System.Drawing.Color.White
        Me.R44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R44.Text = "44"
        Me.R44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R45
        '
        Me.R45.Location = New System.Drawing.Point(690, 240)
        Me.R45.Name = "R45"
        Me.R45.Size = New System.Drawing.Size(34, 24)
        Me.R45.BackColor = System.Drawing.Color.White
        Me.R45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R45.Text = "45"
        Me.R45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R46
        '
        Me.R46.Location = New System.Drawing.Point(730, 240)
        Me.R46.Name = "R46"
        Me.R46.Size = New System.Drawing.Size(34, 24)
        Me.R46.BackColor = System.Drawing.Color.White
        Me.R46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R46.Text = "46"
        Me.R46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R47
        '
        Me.R47.Location = New System.Drawing.Point(770, 240)
        Me.R47.Name = "R47"
        Me.R47.Size = New System.Drawing.Size(34, 24)
        Me.R47.BackColor = System.Drawing.Color.White
        Me.R47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R47.Text = "47"
        Me.R47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R48
        '
        Me.R48.Location = New System.Drawing.Point(810, 240)
        Me.R48.Name = "R48"
        Me.R48.Size = New System.Drawing.Size(34, 24)
        Me.R48.BackColor = System.Drawing.Color.White
        Me.R48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R48.Text = "48"
        Me.R48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R49
        '
        Me.R49.Location = New System.Drawing.Point(530, 268)
        Me.R49.Name = "R49"
        Me.R49.Size = New System.Drawing.Size(34, 24)
        Me.R49.BackColor = System.Drawing.Color.White
        Me.R49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R49.Text = "49"
        Me.R49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R50
        '
        Me.R50.Location = New System.Drawing.Point(570, 268)
        Me.R50.Name = "R50"
        Me.R50.Size = New System.Drawing.Size(34, 24)
        Me.R50.BackColor = System.Drawing.Color.White
        Me.R50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R50.Text = "50"
        Me.R50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R51
        '
        Me.R51.Location = New System.Drawing.Point(610, 268)
        Me.R51.Name = "R51"
        Me.R51.Size = New System.Drawing.Size(34, 24)
        Me.R51.BackColor = System.Drawing.Color.White
        Me.R51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R51.Text = "51"
        Me.R51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R52
        '
        Me.R52.Location = New System.Drawing.Point(650, 268)
        Me.R52.Name = "R52"
        Me.R52.Size = New System.Drawing.Size(34, 24)
        Me.R52.BackColor = System.Drawing.Color.White
        Me.R52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R52.Text = "52"
        Me.R52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R53
        '
        Me.R53.Location = New System.Drawing.Point(690, 268)
        Me.R53.Name = "R53"
        Me.R53.Size = New System.Drawing.Size(34, 24)
        Me.R53.BackColor = System.Drawing.Color.White
        Me.R53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R53.Text = "53"
        Me.R53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R54
        '
        Me.R54.Location = New System.Drawing.Point(730, 268)
        Me.R54.Name = "R54"
        Me.R54.Size = New System.Drawing.Size(34, 24)
        Me.R54.BackColor = System.Drawing.Color.White
        Me.R54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R54.Text = "54"
        Me.R54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R55
        '
        Me.R55.Location = New System.Drawing.Point(770, 268)
        Me.R55.Name = "R55"
        Me.R55.Size = New System.Drawing.Size(34, 24)
        Me.R55.BackColor = System.Drawing.Color.White
        Me.R55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R55.Text = "55"
        Me.R55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R56
        '
        Me.R56.Location = New System.Drawing.Point(810, 268)
        Me.R56.Name = "R56"
        Me.R56.Size = New System.Drawing.Size(34, 24)
        Me.R56.BackColor = System.Drawing.Color.White
        Me.R56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R56.Text = "56"
        Me.R56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R57
        '
        Me.R57.Location = New System.Drawing.Point(530, 296)
        Me.R57.Name = "R57"
        Me.R57.Size = New System.Drawing.Size(34, 24)
        Me.R57.BackColor = System.Drawing.Color.White
        Me.R57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R57.Text = "57"
        Me.R57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R58
        '
        Me.R58.Location = New System.Drawing.Point(570, 296)
        Me.R58.Name = "R58"
        Me.R58.Size = New System.Drawing.Size(34, 24)
        Me.R58.BackColor = System.Drawing.Color.White
        Me.R58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R58.Text = "58"
        Me.R58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R59
        '
        Me.R59.Location = New System.Drawing.Point(610, 296)
        Me.R59.Name = "R59"
        Me.R59.Size = New System.Drawing.Size(34, 24)
        Me.R59.BackColor = System.Drawing.Color.White
        Me.R59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R59.Text = "59"
        Me.R59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R60
        '
        Me.R60.Location = New System.Drawing.Point(650, 296)
        Me.R60.Name = "R60"
        Me.R60.Size = New System.Drawing.Size(34, 24)
        Me.R60.BackColor = System.Drawing.Color.White
        Me.R60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R60.Text = "60"
        Me.R60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R61
        '
        Me.R61.Location = New System.Drawing.Point(690, 296)
        Me.R61.Name = "R61"
        Me.R61.Size = New System.Drawing.Size(34, 24)
        Me.R61.BackColor = System.Drawing.Color.White
        Me.R61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R61.Text = "61"
        Me.R61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R62
        '
        Me.R62.Location = New System.Drawing.Point(730, 296)
        Me.R62.Name = "R62"
        Me.R62.Size = New System.Drawing.Size(34, 24)
        Me.R62.BackColor = System.Drawing.Color.White
        Me.R62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R62.Text = "62"
        Me.R62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R63
        '
        Me.R63.Location = New System.Drawing.Point(770, 296)
        Me.R63.Name = "R63"
        Me.R63.Size = New System.Drawing.Size(34, 24)
        Me.R63.BackColor = System.Drawing.Color.White
        Me.R63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R63.Text = "63"
        Me.R63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'R64
        '
        Me.R64.Location = New System.Drawing.Point(810, 296)
        Me.R64.Name = "R64"
        Me.R64.Size = New System.Drawing.Size(34, 24)
        Me.R64.BackColor = System.Drawing.Color.White
        Me.R64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.R64.Text = "64"
        Me.R64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSCAN_Quality
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 470)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Change)
        Me.Controls.Add(Me.Clear)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.SCAN1)
        Me.Controls.Add(Me.SCAN2)
        Me.Controls.Add(Me.SCAN3)
        Me.Controls.Add(Me.SCAN4)
        Me.Controls.Add(Me.SCAN5)
        Me.Controls.Add(Me.SCAN6)
        Me.Controls.Add(Me.SCAN7)
        Me.Controls.Add(Me.SCAN8)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.R0)
        Me.Controls.Add(Me.R1)
        Me.Controls.Add(Me.R2)
        Me.Controls.Add(Me.R3)
        Me.Controls.Add(Me.R4)
        Me.Controls.Add(Me.R5)
        Me.Controls.Add(Me.R6)
        Me.Controls.Add(Me.R7)
        Me.Controls.Add(Me.R8)
        Me.Controls.Add(Me.R9)
        Me.Controls.Add(Me.R10)
        Me.Controls.Add(Me.R11)
        Me.Controls.Add(Me.R12)
        Me.Controls.Add(Me.R13)
        Me.Controls.Add(Me.R14)
        Me.Controls.Add(Me.R15)
        Me.Controls.Add(Me.R16)
        Me.Controls.Add(Me.R17)
        Me.Controls.Add(Me.R18)
        Me.Controls.Add(Me.R19)
        Me.Controls.Add(Me.R20)
        Me.Controls.Add(Me.R21)
        Me.Controls.Add(Me.R22)
        Me.Controls.Add(Me.R23)
        Me.Controls.Add(Me.R24)
        Me.Controls.Add(Me.R25)
        Me.Controls.Add(Me.R26)
        Me.Controls.Add(Me.R27)
        Me.Controls.Add(Me.R28)
        Me.Controls.Add(Me.R29)
        Me.Controls.Add(Me.R30)
        Me.Controls.Add(Me.R31)
        Me.Controls.Add(Me.R32)
        Me.Controls.Add(Me.R33)
        Me.Controls.Add(Me.R34)
        Me.Controls.Add(Me.R35)
        Me.Controls.Add(Me.R36)
        Me.Controls.Add(Me.R37)
        Me.Controls.Add(Me.R38)
        Me.Controls.Add(Me.R39)
        Me.Controls.Add(Me.R40)
        Me.Controls.Add(Me.R41)
        Me.Controls.Add(Me.R42)
        Me.Controls.Add(Me.R43)
        Me.Controls.Add(Me.R44)
        Me.Controls.Add(Me.R45)
        Me.Controls.Add(Me.R46)
        Me.Controls.Add(Me.R47)
        Me.Controls.Add(Me.R48)
        Me.Controls.Add(Me.R49)
        Me.Controls.Add(Me.R50)
        Me.Controls.Add(Me.R51)
        Me.Controls.Add(Me.R52)
        Me.Controls.Add(Me.R53)
        Me.Controls.Add(Me.R54)
        Me.Controls.Add(Me.R55)
        Me.Controls.Add(Me.R56)
        Me.Controls.Add(Me.R57)
        Me.Controls.Add(Me.R58)
        Me.Controls.Add(Me.R59)
        Me.Controls.Add(Me.R60)
        Me.Controls.Add(Me.R61)
        Me.Controls.Add(Me.R62)
        Me.Controls.Add(Me.R63)
        Me.Controls.Add(Me.R64)
        Me.Name = "frmSCAN_Quality"
        Me.Text = "SCAN Input Board Quality Control and Diagnostics"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents Change As System.Windows.Forms.Button
    Friend WithEvents R8 As System.Windows.Forms.Label
    Friend WithEvents R6 As System.Windows.Forms.Label
    Friend WithEvents R4 As System.Windows.Forms.Label
    Friend WithEvents R2 As System.Windows.Forms.Label
    Friend WithEvents R7 As System.Windows.Forms.Label
    Friend WithEvents R5 As System.Windows.Forms.Label
    Friend WithEvents R3 As System.Windows.Forms.Label
    Friend WithEvents R1 As System.Windows.Forms.Label
    Friend WithEvents Clear As System.Windows.Forms.Button
    Friend WithEvents R15 As System.Windows.Forms.Label
    Friend WithEvents R16 As System.Windows.Forms.Label
    Friend WithEvents R13 As System.Windows.Forms.Label
    Friend WithEvents R14 As System.Windows.Forms.Label
    Friend WithEvents R11 As System.Windows.Forms.Label
    Friend WithEvents R12 As System.Windows.Forms.Label
    Friend WithEvents R9 As System.Windows.Forms.Label
    Friend WithEvents R10 As System.Windows.Forms.Label
    Friend WithEvents R31 As System.Windows.Forms.Label
    Friend WithEvents R32 As System.Windows.Forms.Label
    Friend WithEvents R29 As System.Windows.Forms.Label
    Friend WithEvents R30 As System.Windows.Forms.Label
    Friend WithEvents R27 As System.Windows.Forms.Label
    Friend WithEvents R28 As System.Windows.Forms.Label
    Friend WithEvents R25 As System.Windows.Forms.Label
    Friend WithEvents R26 As System.Windows.Forms.Label
    Friend WithEvents R17 As System.Windows.Forms.Label
    Friend WithEvents R18 As System.Windows.Forms.Label
    Friend WithEvents R19 As System.Windows.Forms.Label
    Friend WithEvents R20 As System.Windows.Forms.Label
    Friend WithEvents R21 As System.Windows.Forms.Label
    Friend WithEvents R22 As System.Windows.Forms.Label
    Friend WithEvents R23 As System.Windows.Forms.Label
    Friend WithEvents R24 As System.Windows.Forms.Label
    Friend WithEvents R63 As System.Windows.Forms.Label
    Friend WithEvents R64 As System.Windows.Forms.Label
    Friend WithEvents R61 As System.Windows.Forms.Label
    Friend WithEvents R62 As System.Windows.Forms.Label
    Friend WithEvents R59 As System.Windows.Forms.Label
    Friend WithEvents R60 As System.Windows.Forms.Label
    Friend WithEvents R57 As System.Windows.Forms.Label
    Friend WithEvents R58 As System.Windows.Forms.Label
    Friend WithEvents R49 As System.Windows.Forms.Label
    Friend WithEvents R50 As System.Windows.Forms.Label
    Friend WithEvents R51 As System.Windows.Forms.Label
    Friend WithEvents R52 As System.Windows.Forms.Label
    Friend WithEvents R53 As System.Windows.Forms.Label
    Friend WithEvents R54 As System.Windows.Forms.Label
    Friend WithEvents R55 As System.Windows.Forms.Label
    Friend WithEvents R56 As System.Windows.Forms.Label
    Friend WithEvents R47 As System.Windows.Forms.Label
    Friend WithEvents R48 As System.Windows.Forms.Label
    Friend WithEvents R45 As System.Windows.Forms.Label
    Friend WithEvents R46 As System.Windows.Forms.Label
    Friend WithEvents R43 As System.Windows.Forms.Label
    Friend WithEvents R44 As System.Windows.Forms.Label
    Friend WithEvents R41 As System.Windows.Forms.Label
    Friend WithEvents R42 As System.Windows.Forms.Label
    Friend WithEvents R33 As System.Windows.Forms.Label
End Class
