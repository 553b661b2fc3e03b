Partial Class frmI2C
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Port = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.A7 = New System.Windows.Forms.TextBox()
        Me.A6 = New System.Windows.Forms.TextBox()
        Me.A5 = New System.Windows.Forms.TextBox()
        Me.A4 = New System.Windows.Forms.TextBox()
        Me.A3 = New System.Windows.Forms.TextBox()
        Me.A2 = New System.Windows.Forms.TextBox()
        Me.A1 = New System.Windows.Forms.TextBox()
        Me.A0 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXBytes = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RXBytes = New System.Windows.Forms.NumericUpDown()
        Me.SendI2C = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Address = New System.Windows.Forms.NumericUpDown()
        Me.USA = New System.Windows.Forms.TextBox()
        Me.USB = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SA = New System.Windows.Forms.TextBox()
        Me.SB = New System.Windows.Forms.TextBox()
        Me.NOTES = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MORE = New System.Windows.Forms.Button()
        Me._ERROR = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TX0 = New System.Windows.Forms.TextBox()
        Me.TX1 = New System.Windows.Forms.TextBox()
        Me.TX2 = New System.Windows.Forms.TextBox()
        Me.TX3 = New System.Windows.Forms.TextBox()
        Me.TX4 = New System.Windows.Forms.TextBox()
        Me.TX5 = New System.Windows.Forms.TextBox()
        Me.TX6 = New System.Windows.Forms.TextBox()
        Me.TX7 = New System.Windows.Forms.TextBox()
        Me.TX8 = New System.Windows.Forms.TextBox()
        Me.TX9 = New System.Windows.Forms.TextBox()
        Me.TX10 = New System.Windows.Forms.TextBox()
        Me.TX11 = New System.Windows.Forms.TextBox()
        Me.TX12 = New System.Windows.Forms.TextBox()
        Me.TX13 = New System.Windows.Forms.TextBox()
        Me.TX14 = New System.Windows.Forms.TextBox()
        Me.TX15 = New System.Windows.Forms.TextBox()
        Me.TX16 = New System.Windows.Forms.TextBox()
        Me.TX17 = New System.Windows.Forms.TextBox()
        Me.TX18 = New System.Windows.Forms.TextBox()
        Me.TX19 = New System.Windows.Forms.TextBox()
        Me.TX20 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RX0 = New System.Windows.Forms.TextBox()
        Me.RX1 = New System.Windows.Forms.TextBox()
        Me.RX2 = New System.Windows.Forms.TextBox()
        Me.RX3 = New System.Windows.Forms.TextBox()
        Me.RX4 = New System.Windows.Forms.TextBox()
        Me.RX5 = New System.Windows.Forms.TextBox()
        Me.RX6 = New System.Windows.Forms.TextBox()
        Me.RX7 = New System.Windows.Forms.TextBox()
        Me.RX8 = New System.Windows.Forms.TextBox()
        Me.RX9 = New System.Windows.Forms.TextBox()
        Me.RX10 = New System.Windows.Forms.TextBox()
        Me.RX11 = New System.Windows.Forms.TextBox()
        Me.RX12 = New System.Windows.Forms.TextBox()
        Me.RX13 = New System.Windows.Forms.TextBox()
        Me.RX14 = New System.Windows.Forms.TextBox()
        Me.RX15 = New System.Windows.Forms.TextBox()
        Me.RX16 = New System.Windows.Forms.TextBox()
        Me.Demos = New System.Windows.Forms.GroupBox()
        Me.Samples = New System.Windows.Forms.TreeView()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Demos.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Port)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 70)
        Me.GroupBox7.Text = "I2C Port:"
        '
        'Port
        '
        Me.Port.Location = New System.Drawing.Point(10, 22)
        Me.Port.Name = "Port"
        Me.Port.Size = New System.Drawing.Size(50, 20)
        Me.Port.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(66, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 36)
        Me.Label3.Text = "0 = Internal I2C Port"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.A7)
        Me.GroupBox4.Controls.Add(Me.A6)
        Me.GroupBox4.Controls.Add(Me.A5)
        Me.GroupBox4.Controls.Add(Me.A4)
        Me.GroupBox4.Controls.Add(Me.A3)
        Me.GroupBox4.Controls.Add(Me.A2)
        Me.GroupBox4.Controls.Add(Me.A1)
        Me.GroupBox4.Controls.Add(Me.A0)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(218, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(360, 70)
        Me.GroupBox4.Text = "Address Bits (Click a Bit to Change It):"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(280, 16)
        Me.Label5.Text = "A7    A6    A5    A4    A3    A2    A1    R/W"
        '
        'A7
        '
        Me.A7.Location = New System.Drawing.Point(10, 38)
        Me.A7.Name = "A7"
        Me.A7.Size = New System.Drawing.Size(28, 20)
        Me.A7.ReadOnly = True
        Me.A7.Text = "0"
        Me.A7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A6
        '
        Me.A6.Location = New System.Drawing.Point(44, 38)
        Me.A6.Name = "A6"
        Me.A6.Size = New System.Drawing.Size(28, 20)
        Me.A6.ReadOnly = True
        Me.A6.Text = "0"
        Me.A6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A5
        '
        Me.A5.Location = New System.Drawing.Point(78, 38)
        Me.A5.Name = "A5"
        Me.A5.Size = New System.Drawing.Size(28, 20)
        Me.A5.ReadOnly = True
        Me.A5.Text = "0"
        Me.A5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A4
        '
        Me.A4.Location = New System.Drawing.Point(112, 38)
        Me.A4.Name = "A4"
        Me.A4.Size = New System.Drawing.Size(28, 20)
        Me.A4.ReadOnly = True
        Me.A4.Text = "0"
        Me.A4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A3
        '
        Me.A3.Location = New System.Drawing.Point(146, 38)
        Me.A3.Name = "A3"
        Me.A3.Size = New System.Drawing.Size(28, 20)
        Me.A3.ReadOnly = True
        Me.A3.Text = "0"
        Me.A3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A2
        '
        Me.A2.Location = New System.Drawing.Point(180, 38)
        Me.A2.Name = "A2"
        Me.A2.Size = New System.Drawing.Size(28, 20)
        Me.A2.ReadOnly = True
        Me.A2.Text = "0"
        Me.A2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A1
        '
        Me.A1.Location = New System.Drawing.Point(214, 38)
        Me.A1.Name = "A1"
        Me.A1.Size = New System.Drawing.Size(28, 20)
        Me.A1.ReadOnly = True
        Me.A1.Text = "0"
        Me.A1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A0
        '
        Me.A0.Location = New System.Drawing.Point(248, 38)
        Me.A0.Name = "A0"
        Me.A0.Size = New System.Drawing.Size(28, 20)
        Me.A0.ReadOnly = True
        Me.A0.Text = "0"
        Me.A0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(290, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.Text = "WRITE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.TXBytes)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.RXBytes)
        Me.GroupBox6.Controls.Add(Me.SendI2C)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Location = New System.Drawing.Point(584, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(300, 156)
        Me.GroupBox6.Text = "Bytes:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 20)
        Me.Label1.Text = "Bytes to Send (with TX0):"
        '
        'TXBytes
        '
        Me.TXBytes.Location = New System.Drawing.Point(170, 20)
        Me.TXBytes.Name = "TXBytes"
        Me.TXBytes.Size = New System.Drawing.Size(60, 20)
        Me.TXBytes.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.TXBytes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TXBytes.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 20)
        Me.Label2.Text = "Bytes to Receive:"
        '
        'RXBytes
        '
        Me.RXBytes.Location = New System.Drawing.Point(170, 48)
        Me.RXBytes.Name = "RXBytes"
        Me.RXBytes.Size = New System.Drawing.Size(60, 20)
        Me.RXBytes.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'SendI2C
        '
        Me.SendI2C.Location = New System.Drawing.Point(10, 78)
        Me.SendI2C.Name = "SendI2C"
        Me.SendI2C.Size = New System.Drawing.Size(280, 30)
        Me.SendI2C.Text = "Send I2C Command"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(280, 36)
        Me.Label6.Text = "TX0 stands for the address byte; TX1 onward are the data bytes."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Address)
        Me.GroupBox3.Controls.Add(Me.USA)
        Me.GroupBox3.Controls.Add(Me.USB)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 88)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 80)
        Me.GroupBox3.Text = "7-Bit I2C Address:"
        '
        'Address
        '
        Me.Address.Location = New System.Drawing.Point(10, 22)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(60, 20)
        Me.Address.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'USA
        '
        Me.USA.Location = New System.Drawing.Point(80, 22)
        Me.USA.Name = "USA"
        Me.USA.Size = New System.Drawing.Size(110, 20)
        Me.USA.ReadOnly = True
        '
        'USB
        '
        Me.USB.Location = New System.Drawing.Point(80, 48)
        Me.USB.Name = "USB"
        Me.USB.Size = New System.Drawing.Size(110, 20)
        Me.USB.ReadOnly = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.SA)
        Me.GroupBox5.Controls.Add(Me.SB)
        Me.GroupBox5.Location = New System.Drawing.Point(218, 88)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(360, 80)
        Me.GroupBox5.Text = "8-Bit Address (with R/W Bit):"
        '
        'SA
        '
        Me.SA.Location = New System.Drawing.Point(10, 22)
        Me.SA.Name = "SA"
        Me.SA.Size = New System.Drawing.Size(160, 20)
        Me.SA.ReadOnly = True
        '
        'SB
        '
        Me.SB.Location = New System.Drawing.Point(10, 48)
        Me.SB.Name = "SB"
        Me.SB.Size = New System.Drawing.Size(160, 20)
        Me.SB.ReadOnly = True
        '
        'NOTES
        '
        Me.NOTES.Location = New System.Drawing.Point(12, 174)
        Me.NOTES.Name = "NOTES"
        Me.NOTES.Size = New System.Drawing.Size(572, 30)
        Me.NOTES.Text = "Pick a chip's address sample before its command samples."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(590, 178)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(200, 16)
        Me.LinkLabel1.Text = "Fusion I2C Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.Location = New System.Drawing.Point(800, 172)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(84, 28)
        Me.MORE.Text = "MORE"
        '
        '_ERROR
        '
        Me._ERROR.Location = New System.Drawing.Point(12, 206)
        Me._ERROR.Name = "_ERROR"
        Me._ERROR.Size = New System.Drawing.Size(872, 22)
        Me._ERROR.ForeColor = System.Drawing.Color.Red
        Me._ERROR.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TX0)
        Me.GroupBox1.Controls.Add(Me.TX1)
        Me.GroupBox1.Controls.Add(Me.TX2)
        Me.GroupBox1.Controls.Add(Me.TX3)
        Me.GroupBox1.Controls.Add(Me.TX4)
        Me.GroupBox1.Controls.Add(Me.TX5)
        Me.GroupBox1.Controls.Add(Me.TX6)
        Me.GroupBox1.Controls.Add(Me.TX7)
        Me.GroupBox1.Controls.Add(Me.TX8)
        Me.GroupBox1.Controls.Add(Me.TX9)
        Me.GroupBox1.Controls.Add(Me.TX10)
        Me.GroupBox1.Controls.Add(Me.TX11)
        Me.GroupBox1.Controls.Add(Me.TX12)
        Me.GroupBox1.Controls.Add(Me.TX13)
        Me.GroupBox1.Controls.Add(Me.TX14)
        Me.GroupBox1.Controls.Add(Me.TX15)
        Me.GroupBox1.Controls.Add(Me.TX16)
        Me.GroupBox1.Controls.Add(Me.TX17)
        Me.GroupBox1.Controls.Add(Me.TX18)
        Me.GroupBox1.Controls.Add(Me.TX19)
        Me.GroupBox1.Controls.Add(Me.TX20)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 230)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(872, 56)
        Me.GroupBox1.Text = "Transmit:"
        '
        'TX0
        '
        Me.TX0.Location = New System.Drawing.Point(8, 22)
        Me.TX0.Name = "TX0"
        Me.TX0.Size = New System.Drawing.Size(36, 20)
        Me.TX0.ReadOnly = True
        Me.TX0.Text = "ADR"
        '
        'TX1
        '
        Me.TX1.Location = New System.Drawing.Point(49, 22)
        Me.TX1.Name = "TX1"
        Me.TX1.Size = New System.Drawing.Size(36, 20)
        Me.TX1.Text = "0"
        Me.TX1.Visible = False
        '
        'TX2
        '
        Me.TX2.Location = New System.Drawing.Point(90, 22)
        Me.TX2.Name = "TX2"
        Me.TX2.Size = New System.Drawing.Size(36, 20)
        Me.TX2.Text = "0"
        Me.TX2.Visible = False
        '
        'TX3
        '
        Me.TX3.Location = New System.Drawing.Point(131, 22)
        Me.TX3.Name = "TX3"
        Me.TX3.Size = New System.Drawing.Size(36, 20)
        Me.TX3.Text = "0"
        Me.TX3.Visible = False
        '
        'TX4
        '
        Me.TX4.Location = New System.Drawing.Point(172, 22)
        Me.TX4.Name = "TX4"
        Me.TX4.Size = New System.Drawing.Size(36, 20)
        Me.TX4.Text = "0"
        Me.TX4.Visible = False
        '
        'TX5
        '
        Me.TX5.Location = New System.Drawing.Point(213, 22)
        Me.TX5.Name = "TX5"
        Me.TX5.Size = New System.Drawing.Size(36, 20)
        Me.TX5.Text = "0"
        Me.TX5.Visible = False
        '
        'TX6
        '
        Me.TX6.Location = New System.Drawing.Point(254, 22)
        Me.TX6.Name = "TX6"
        Me.TX6.Size = New System.Drawing.Size(36, 20)
        Me.TX6.Text = "0"
        Me.TX6.Visible = False
        '
        'TX7
        '
        Me.TX7.Location = New System.Drawing.Point(295, 22)
        Me.TX7.Name = "TX7"
        Me.TX7.Size = New System.Drawing.Size(36, 20)
        Me.TX7.Text = "0"
        Me.TX7.Visible = False
        '
        'TX8
        '
        Me.TX8.Location = New System.Drawing.Point(336, 22)
        Me.TX8.Name = "TX8"
        Me.TX8.Size = New System.Drawing.Size(36, 20)
        Me.TX8.Text = "0"
        Me.TX8.Visible = False
        '
        'TX9
        '
        Me.TX9.Location = New System.Drawing.Point(377, 22)
        Me.TX9.Name = "TX9"
        Me.TX9.Size = New System.Drawing.Size(36, 20)
        Me.TX9.Text = "0"
        Me.TX9.Visible = False
        '
        'TX10
        '
        Me.TX10.Location = New System.Drawing.Point(418, 22)
        Me.TX10.Name = "TX10"
        Me.TX10.Size = New System.Drawing.Size(36, 20)
        Me.TX10.Text = "0"
        Me.TX10.Visible = False
        '
        'TX11
        '
        Me.TX11.Location = New System.Drawing.Point(459, 22)
        Me.TX11.Name = "TX11"
        Me.TX11.Size = New System.Drawing.Size(36, 20)
        Me.TX11.Text = "0"
        Me.TX11.Visible = False
        '
        'TX12
        '
        Me.TX12.Location = New System.Drawing.Point(500, 22)
        Me.TX12.Name = "TX12"
        Me.TX12.Size = New System.Drawing.Size(36, 20)
        Me.TX12.Text = "0"
        Me.TX12.Visible = False
        '
        'TX13
        '
        Me.TX13.Location = New System.Drawing.Point(541, 22)
        Me.TX13.Name = "TX13"
        Me.TX13.Size = New System.Drawing.Size(36, 20)
        Me.TX13.Text = "0"
        Me.TX13.Visible = False
        '
        'TX14
        '
        Me.TX14.Location = New System.Drawing.Point(582, 22)
        Me.TX14.Name = "TX14"
        Me.TX14.Size = New System.Drawing.Size(36, 20)
        Me.TX14.Text = "0"
        Me.TX14.Visible = False
        '
        'TX15
        '
        Me.TX15.Location = New System.Drawing.Point(623, 22)
        Me.TX15.Name = "TX15"
        Me.TX15.Size = New System.Drawing.Size(36, 20)
        Me.TX15.Text = "0"
        Me.TX15.Visible = False
        '
        'TX16
        '
        Me.TX16.Location = New System.Drawing.Point(664, 22)
        Me.TX16.Name = "TX16"
        Me.TX16.Size = New System.Drawing.Size(36, 20)
        Me.TX16.Text = "0"
        Me.TX16.Visible = False
        '
        'TX17
        '
        Me.TX17.Location = New System.Drawing.Point(705, 22)
        Me.TX17.Name = "TX17"
        Me.TX17.Size = New System.Drawing.Size(36, 20)
        Me.TX17.Text = "0"
        Me.TX17.Visible = False
        '
        'TX18
        '
        Me.TX18.Location = New System.Drawing.Point(746, 22)
        Me.TX18.Name = "TX18"
        Me.TX18.Size = New System.Drawing.Size(36, 20)
        Me.TX18.Text = "0"
        Me.TX18.Visible = False
        '
        'TX19
        '
        Me.TX19.Location = New System.Drawing.Point(787, 22)
        Me.TX19.Name = "TX19"
        Me.TX19.Size = New System.Drawing.Size(36, 20)
        Me.TX19.Text = "0"
        Me.TX19.Visible = False
        '
        'TX20
        '
        Me.TX20.Location = New System.Drawing.Point(828, 22)
        Me.TX20.Name = "TX20"
        Me.TX20.Size = New System.Drawing.Size(36, 20)
        Me.TX20.Text = "0"
        Me.TX20.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RX0)
        Me.GroupBox2.Controls.Add(Me.RX1)
        Me.GroupBox2.Controls.Add(Me.RX2)
        Me.GroupBox2.Controls.Add(Me.RX3)
        Me.GroupBox2.Controls.Add(Me.RX4)
        Me.GroupBox2.Controls.Add(Me.RX5)
        Me.GroupBox2.Controls.Add(Me.RX6)
        Me.GroupBox2.Controls.Add(Me.RX7)
        Me.GroupBox2.Controls.Add(Me.RX8)
        Me.GroupBox2.Controls.Add(Me.RX9)
        Me.GroupBox2.Controls.Add(Me.RX10)
        Me.GroupBox2.Controls.Add(Me.RX11)
        Me.GroupBox2.Controls.Add(Me.RX12)
        Me.GroupBox2.Controls.Add(Me.RX13)
        Me.GroupBox2.Controls.Add(Me.RX14)
        Me.GroupBox2.Controls.Add(Me.RX15)
        Me.GroupBox2.Controls.Add(Me.RX16)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 292)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(872, 56)
        Me.GroupBox2.Text = "Receive:"
        '
        'RX0
        '
        Me.RX0.Location = New System.Drawing.Point(8, 22)
        Me.RX0.Name = "RX0"
        Me.RX0.Size = New System.Drawing.Size(36, 20)
        Me.RX0.ReadOnly = True
        Me.RX0.Text = "RX"
        '
        'RX1
        '
        Me.RX1.Location = New System.Drawing.Point(49, 22)
        Me.RX1.Name = "RX1"
        Me.RX1.Size = New System.Drawing.Size(36, 20)
        Me.RX1.ReadOnly = True
        Me.RX1.Visible = False
        '
        'RX2
        '
        Me.RX2.Location = New System.Drawing.Point(90, 22)
        Me.RX2.Name = "RX2"
        Me.RX2.Size = New System.Drawing.Size(36, 20)
        Me.RX2.ReadOnly = True
        Me.RX2.Visible = False
        '
        'RX3
        '
        Me.RX3.Location = New System.Drawing.Point(131, 22)
        Me.RX3.Name = "RX3"
        Me.RX3.Size = New System.Drawing.Size(36, 20)
        Me.RX3.ReadOnly = True
        Me.RX3.Visible = False
        '
        'RX4
        '
        Me.RX4.Location = New System.Drawing.Point(172, 22)
        Me.RX4.Name = "RX4"
        Me.RX4.Size = New System.Drawing.Size(36, 20)
        Me.RX4.ReadOnly = True
        Me.RX4.Visible = False
        '
        'RX5
        '
        Me.RX5.Location = New System.Drawing.Point(213, 22)
        Me.RX5.Name = "RX5"
        Me.RX5.Size = New System.Drawing.Size(36, 20)
        Me.RX5.ReadOnly = True
        Me.RX5.Visible = False
        '
        'RX6
        '
        Me.RX6.Location = New System.Drawing.Point(254, 22)
        Me.RX6.Name = "RX6"
        Me.RX6.Size = New System.Drawing.Size(36, 20)
        Me.RX6.ReadOnly = True
        Me.RX6.Visible = False
        '
        'RX7
        '
        Me.RX7.Location = New System.Drawing.Point(295, 22)
        Me.RX7.Name = "RX7"
        Me.RX7.Size = New System.Drawing.Size(36, 20)
        Me.RX7.ReadOnly = True
        Me.RX7.Visible = False
        '
        'RX8
        '
        Me.RX8.Location = New System.Drawing.Point(336, 22)
        Me.RX8.Name = "RX8"
        Me.RX8.Size = New System.Drawing.Size(36, 20)
        Me.RX8.ReadOnly = True
        Me.RX8.Visible = False
        '
        'RX9
        '
        Me.RX9.Location = New System.Drawing.Point(377, 22)
        Me.RX9.Name = "RX9"
        Me.RX9.Size = New System.Drawing.Size(36, 20)
        Me.RX9.ReadOnly = True
        Me.RX9.Visible = False
        '
        'RX10
        '
        Me.RX10.Location = New System.Drawing.Point(418, 22)
        Me.RX10.Name = "RX10"
        Me.RX10.Size = New System.Drawing.Size(36, 20)
        Me.RX10.ReadOnly = True
        Me.RX10.Visible = False
        '
        'RX11
        '
        Me.RX11.Location = New System.Drawing.Point(459, 22)
        Me.RX11.Name = "RX11"
        Me.RX11.Size = New System.Drawing.Size(36, 20)
        Me.RX11.ReadOnly = True
        Me.RX11.Visible = False
        '
        'RX12
        '
        Me.RX12.Location = New System.Drawing.Point(500, 22)
        Me.RX12.Name = "RX12"
        Me.RX12.Size = New System.Drawing.Size(36, 20)
        Me.RX12.ReadOnly = True
        Me.RX12.Visible = False
        '
        'RX13
        '
        Me.RX13.Location = New System.Drawing.Point(541, 22)
        Me.RX13.Name = "RX13"
        Me.RX13.Size = New System.Drawing.Size(36, 20)
        Me.RX13.ReadOnly = True
        Me.RX13.Visible = False
        '
        'RX14
        '
        Me.RX14.Location = New System.Drawing.Point(582, 22)
        Me.RX14.Name = "RX14"
        Me.RX14.Size = New System.Drawing.Size(36, 20)
        Me.RX14.ReadOnly = True
        Me.RX14.Visible = False
        '
        'RX15
        '
        Me.RX15.Location = New System.Drawing.Point(623, 22)
        Me.RX15.Name = "RX15"
        Me.RX15.Size = New System.Drawing.Size(36, 20)
        Me.RX15.ReadOnly = True
        Me.RX15.Visible = False
        '
        'RX16
        '
        Me.RX16.Location = New System.Drawing.Point(664, 22)
        Me.RX16.Name = "RX16"
        Me.RX16.Size = New System.Drawing.Size(36, 20)
        Me.RX16.ReadOnly = True
        Me.RX16.Visible = False
        '
        'Demos
        '
        Me.Demos.Controls.Add(Me.Samples)
        Me.Demos.Location = New System.Drawing.Point(890, 12)
        Me.Demos.Name = "Demos"
        Me.Demos.Size = New System.Drawing.Size(300, 336)
        Me.Demos.Text = "Samples (Click to Send):"
        '
        'Samples
        '
        Me.Samples.Location = New System.Drawing.Point(6, 19)
        Me.Samples.Name = "Samples"
        Me.Samples.Size = New System.Drawing.Size(288, 311)
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.Label11)
        Me.GroupBox23.Controls.Add(Me.Label13)
        Me.GroupBox23.Controls.Add(Me.Label12)
        Me.GroupBox23.Controls.Add(Me.Label10)
        Me.GroupBox23.Location = New System.Drawing.Point(12, 370)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(1178, 130)
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Location = New System.Drawing.Point(108, 18)
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(1060, 25)
        Me.CMD_Description.Text = "Command Decription"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Location = New System.Drawing.Point(108, 44)
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(1060, 25)
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Location = New System.Drawing.Point(108, 70)
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(1060, 25)
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'CMD_Method
        '
        Me.CMD_Method.Location = New System.Drawing.Point(108, 96)
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(1060, 25)
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 22)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 18)
        Me.Label11.Text = "Description"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(8, 48)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 18)
        Me.Label13.Text = "Transmit"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 18)
        Me.Label12.Text = "Receive"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.Text = "Method"
        With Me.Samples.Nodes.Add("24LC515 EEPROM").Nodes
            .Add("Write Demo 1")
            .Add("Write Demo 2")
            .Add("Write Demo 3")
            .Add("Write Demo 4")
            .Add("Write Demo 5")
            .Add("Read Demo")
            .Add("24LC515 Address 0")
            .Add("24LC515 Address 1")
            .Add("24LC515 Address 2")
            .Add("24LC515 Address 3")
        End With
        With Me.Samples.Nodes.Add("4x20 LCD").Nodes
            .Add("LCD Default Address 40")
            .Add("Display On")
            .Add("Display Off")
            .Add("Line 1 on 16x2 Display")
            .Add("Line 2 on 16x2 Display")
            .Add("Cursor Home")
            .Add("Underline Cursor On")
            .Add("Underline Cursor Off")
            .Add("Move Cursor Left")
            .Add("Move Cursor Right")
            .Add("Blinking Cursor Off")
            .Add("Blinking Cursor On")
            .Add("Backspace")
            .Add("Clear Screen")
            .Add("Contrast 1 (Minimum)")
            .Add("Contrast 10")
            .Add("Contrast 20")
            .Add("Contrast 30")
            .Add("Contrast 40 (Default)")
            .Add("Contrast 50 (Max)")
            .Add("Backlight Off (1)")
            .Add("Backlight Low (2)")
            .Add("Backlight Medium (5)")
            .Add("Backlight High (8)")
            .Add("Load Custom Character 0")
            .Add("Load Custom Character 1")
            .Add("Load Custom Character 2")
            .Add("Load Custom Character 3")
            .Add("Load Custom Character 4")
            .Add("Load Custom Character 5")
            .Add("Load Custom Character 6")
            .Add("Load Custom Character 7")
            .Add("Display Custom Characters 0-7")
            .Add("Scroll Display Left")
            .Add("Scroll Display Right")
            .Add("Change I2C Address of Display (80=Default)")
            .Add("Display Firmware Version")
            .Add("Display I2C Address")
            With .Add("Text  Demo 1").Nodes
                .Add("Part 1/1 Display On")
                .Add("Part 1/2 Cursor Home")
                .Add("Part 1/3 Fusion 4 Text")
                .Add("Part 1/4 Cursor Line 2")
                .Add("Part 1/5 BrabeDor.com Text")
            End With
        End With
        With Me.Samples.Nodes.Add("MCP23008 Relay").Nodes
            .Add("MCP23008 Address 0")
            .Add("MCP23008 Address 1")
            .Add("MCP23008 Address 2")
            .Add("MCP23008 Address 3")
            .Add("MCP23008 Address 4")
            .Add("MCP23008 Address 5")
            .Add("MCP23008 Address 6")
            .Add("MCP23008 Address 7")
            .Add("Step 2: MCP23008 Port Output Mode")
            .Add("MCP23008 All Relays Off")
            .Add("MCP23008 All Relays On")
            .Add("MCP23008 Even Relays On")
            .Add("MCP23008 Odd Relays On")
            .Add("MCP23008 Turn On Relay 1")
            .Add("MCP23008 Turn On Relay 2")
            .Add("MCP23008 Turn On Relay 3")
            .Add("MCP23008 Turn On Relay 4")
            .Add("MCP23008 Turn On Relay 5")
            .Add("MCP23008 Turn On Relay 6")
            .Add("MCP23008 Turn On Relay 7")
            .Add("MCP23008 Turn On Relay 8")
            .Add("Write Address of Port MCP23008")
            .Add("Read Port Data MCP23008")
        End With
        With Me.Samples.Nodes.Add("MCP23017").Nodes
            .Add("MCP23017 Address 0")
            .Add("MCP23017 Address 1")
            .Add("MCP23017 Address 2")
            .Add("MCP23017 Address 3")
            .Add("MCP23017 Address 4")
            .Add("MCP23017 Address 5")
            .Add("MCP23017 Address 6")
            .Add("MCP23017 Address 7")
            .Add("Configure Port A for Inputs")
            .Add("Configure Port A for Outputs")
            .Add("Same Logic State as Input Port A")
            .Add("Same Opposite State of Input Port A")
            .Add("Configure Port B for Inputs")
            .Add("Configure Port B for Outputs")
            .Add("Same Logic State as Input Port B")
            .Add("Same Opposite State of Input Port B")
            .Add("Pull Up Port A")
            .Add("Disable Port A Pull Up")
            .Add("Write Address of Port A")
            .Add("Read Port A and B")
            .Add("Turn Off Address Pointer Auto Increment")
            .Add("Turn On Address Pointer Auto Increment")
            .Add("Pull Up Port B")
            .Add("Disable Port B Pull Up")
            .Add("Write Address of Port B")
            .Add("Write Port A Value OFF")
            .Add("Write Port A Value ON")
            .Add("Write Port A Value 85")
            .Add("Write Port A Value 170")
            .Add("Write Port B Value OFF")
            .Add("Write Port B Value ON")
            .Add("Write Port B Value 85")
            .Add("Write Port B Value 170")
        End With
        With Me.Samples.Nodes.Add("SHT25 Humidity and Temperature Sensor").Nodes
            .Add("SHT25 Read Temperature (HM)")
            .Add("SHT25 Read Humidity (HM)")
        End With
        With Me.Samples.Nodes.Add("BH1750 Light Sensor").Nodes
            .Add("BH1750 Address 0")
            .Add("BH1750 Address 1")
            .Add("BH1750 Power Down")
            .Add("BH1750 Power On")
            .Add("BH1750 Reset")
            .Add("BH1750 Continuous 1 Lux H-Res Mode")
            .Add("BH1750 Continuous .5 Lux H-Res Mode")
            .Add("BH1750 Continuous 4 Lux L-Res Mode")
            .Add("BH1750 Read Result")
        End With
        With Me.Samples.Nodes.Add("TMP006 Temperature Sensor").Nodes
            .Add("TMP006 Address 0")
            .Add("TMP006 Address 1")
            .Add("TMP006 Address 4")
            .Add("TMP006 Address 5")
            .Add("TMP006 Read Voltage Register")
            .Add("TMP006 Read Temperature Register")
            .Add("TMP006 Read Configuration Register")
            .Add("TMP006 Read Manufacturer ID")
            .Add("TMP006 Read Device ID")
        End With
        With Me.Samples.Nodes.Add("MCP4725 DAC").Nodes
            .Add("MCP4725 Address 0")
            .Add("MCP4725 Address 1")
            .Add("MCP4725 Set Output to 0 VDC")
            .Add("MCP4725 Set Output to 1 VDC")
            .Add("MCP4725 Set Output to 2 VDC")
            .Add("MCP4725 Set Output to 2.5 VDC")
            .Add("MCP4725 Set Output to 3 VDC")
            .Add("MCP4725 Set Output to 4 VDC")
            .Add("MCP4725 Set Output to 5 VDC")
        End With
        With Me.Samples.Nodes.Add("MCP4661 Digital Potentiometer").Nodes
            .Add("MCP4661 Address 0")
            .Add("MCP4661 Address 1")
            .Add("MCP4661 Address 2")
            .Add("MCP4661 Address 3")
            .Add("MCP4661 Address 4")
            .Add("MCP4661 Address 5")
            .Add("MCP4661 Address 6")
            .Add("MCP4661 Address 7 (Eval Board)")
            .Add("MCP4661 Pot 1 Wiper 0")
            .Add("MCP4661 Pot 1 Wiper 128")
            .Add("MCP4661 Pot 1 Wiper 255")
            .Add("MCP4661 Pot 2 Wiper 0")
            .Add("MCP4661 Pot 2 Wiper 128")
            .Add("MCP4661 Pot 2 Wiper 255")
            .Add("MCP4661 Enable")
            .Add("MCP4661 Disable")
            .Add("MCP4661 Decrease Wiper 0")
            .Add("MCP4661 Increase Wiper 0")
            .Add("MCP4661 Decrease Wiper 1")
            .Add("MCP4661 Increase Wiper 1")
            .Add("MCP4661 Read Last Address Value")
            .Add("MCP4661 Read Wiper 0 Position")
            .Add("MCP4661 Read Wiper 1 Position")
        End With
        With Me.Samples.Nodes.Add("LTC2471 ADC").Nodes
            .Add("LTC2471 Address 0")
            .Add("LTC2471 Address 1")
            .Add("LTC2471 16-Bit Read")
        End With
        With Me.Samples.Nodes.Add("MCP4728 DAC").Nodes
            .Add("MCP4728 Address 0")
            .Add("MCP4728 Channel 1 Set Output to 0 V")
            .Add("MCP4728 Channel 1 Set Output to 2.5 V")
            .Add("MCP4728 Channel 1 Set Output to 5 V")
            .Add("MCP4728 Channel 2 Set Output to 0 V")
            .Add("MCP4728 Channel 2 Set Output to 2.5 V")
            .Add("MCP4728 Channel 2 Set Output to 5 V")
            .Add("MCP4728 Channel 3 Set Output to 0 V")
            .Add("MCP4728 Channel 3 Set Output to 2.5 V")
            .Add("MCP4728 Channel 3 Set Output to 5 V")
            .Add("MCP4728 Channel 4 Set Output to 0 V")
            .Add("MCP4728 Channel 4 Set Output to 2.5 V")
            .Add("MCP4728 Channel 4 Set Output to 5 V")
        End With
        With Me.Samples.Nodes.Add("TLC59116 LED Driver").Nodes
            .Add("TLC59116 Sequence")
            .Add("TLC59116 Evaluation Kit Demo - Dark Colors")
        End With
        '
        'frmI2C
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1202, 350)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.NOTES)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me._ERROR)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Demos)
        Me.Controls.Add(Me.GroupBox23)
        Me.Name = "frmI2C"
        Me.Text = "I2C Communications"
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Demos.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TX8 As System.Windows.Forms.TextBox
    Friend WithEvents TX7 As System.Windows.Forms.TextBox
    Friend WithEvents TX6 As System.Windows.Forms.TextBox
    Friend WithEvents TX5 As System.Windows.Forms.TextBox
    Friend WithEvents TX4 As System.Windows.Forms.TextBox
    Friend WithEvents TX3 As System.Windows.Forms.TextBox
    Friend WithEvents TX2 As System.Windows.Forms.TextBox
    Friend WithEvents TX1 As System.Windows.Forms.TextBox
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
    Friend WithEvents TX16 As System.Windows.Forms.TextBox
    Friend WithEvents TX15 As System.Windows.Forms.TextBox
    Friend WithEvents TX14 As System.Windows.Forms.TextBox
    Friend WithEvents TX13 As System.Windows.Forms.TextBox
    Friend WithEvents TX12 As System.Windows.Forms.TextBox
    Friend WithEvents TX11 As System.Windows.Forms.TextBox
    Friend WithEvents TX10 As System.Windows.Forms.TextBox
    Friend WithEvents TX9 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RX16 As System.Windows.Forms.TextBox
    Friend WithEvents RX15 As System.Windows.Forms.TextBox
    Friend WithEvents RX14 As System.Windows.Forms.TextBox
    Friend WithEvents RX13 As System.Windows.Forms.TextBox
    Friend WithEvents RX12 As System.Windows.Forms.TextBox
    Friend WithEvents RX11 As System.Windows.Forms.TextBox
    Friend WithEvents RX10 As System.Windows.Forms.TextBox
    Friend WithEvents RX9 As System.Windows.Forms.TextBox
    Friend WithEvents RX8 As System.Windows.Forms.TextBox
    Friend WithEvents RX7 As System.Windows.Forms.TextBox
    Friend WithEvents RX6 As System.Windows.Forms.TextBox
    Friend WithEvents RX5 As System.Windows.Forms.TextBox
    Friend WithEvents RX4 As System.Windows.Forms.TextBox
    Friend WithEvents RX3 As System.Windows.Forms.TextBox
    Friend WithEvents RX2 As System.Windows.Forms.TextBox
    Friend WithEvents RX1 As System.Windows.Forms.TextBox
    Friend WithEvents TXBytes As System.Windows.Forms.NumericUpDown
    Friend WithEvents RXBytes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Address As System.Windows.Forms.NumericUpDown
    Friend WithEvents SendI2C As System.Windows.Forms.Button
    Friend WithEvents Port As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents A1 As System.Windows.Forms.TextBox
    Friend WithEvents A2 As System.Windows.Forms.TextBox
    Friend WithEvents A3 As System.Windows.Forms.TextBox
    Friend WithEvents A4 As System.Windows.Forms.TextBox
    Friend WithEvents A5 As System.Windows.Forms.TextBox
    Friend WithEvents A6 As System.Windows.Forms.TextBox
    Friend WithEvents A7 As System.Windows.Forms.TextBox
    Friend WithEvents SA As System.Windows.Forms.TextBox
    Friend WithEvents USA As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TX0 As System.Windows.Forms.TextBox
    Friend WithEvents RX0 As System.Windows.Forms.TextBox
    Friend WithEvents Demos As System.Windows.Forms.GroupBox
    Friend WithEvents Samples As System.Windows.Forms.TreeView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TX20 As System.Windows.Forms.TextBox
    Friend WithEvents TX19 As System.Windows.Forms.TextBox
    Friend WithEvents TX18 As System.Windows.Forms.TextBox
    Friend WithEvents TX17 As System.Windows.Forms.TextBox
    Friend WithEvents _ERROR As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SB As System.Windows.Forms.TextBox
    Friend WithEvents USB As System.Windows.Forms.TextBox
    Friend WithEvents NOTES As System.Windows.Forms.Label
    Friend WithEvents A0 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
