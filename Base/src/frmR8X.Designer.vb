<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmR8X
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmR8X))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnTurnR4 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnTurnR3 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnTurnR2 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnTurnR8 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.btnTurnR7 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.btnTurnR5 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.btnTurnR6 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnTurnR1 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnReadR4 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus3 = New System.Windows.Forms.Label()
        Me.btnReadR3 = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus2 = New System.Windows.Forms.Label()
        Me.btnReadR2 = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus8 = New System.Windows.Forms.Label()
        Me.btnReadR8 = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus7 = New System.Windows.Forms.Label()
        Me.btnReadR7 = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus5 = New System.Windows.Forms.Label()
        Me.btnReadR5 = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus6 = New System.Windows.Forms.Label()
        Me.btnReadR6 = New System.Windows.Forms.Button()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.lbRelayStatus1 = New System.Windows.Forms.Label()
        Me.btnReadR1 = New System.Windows.Forms.Button()
        Me.btnReadAll = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnReportMode = New System.Windows.Forms.Button()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.lbPowerUp = New System.Windows.Forms.Label()
        Me.btnStorePowerUpDefault = New System.Windows.Forms.Button()
        Me.btnGetPowerUpDefault = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.lbMemoryBank = New System.Windows.Forms.Label()
        Me.HScrollBarMemoryBank = New System.Windows.Forms.HScrollBar()
        Me.btnGetCurrentPattern = New System.Windows.Forms.Button()
        Me.btnStoreCurrentPattern = New System.Windows.Forms.Button()
        Me.btnReadDeviceIdentificationData = New System.Windows.Forms.Button()
        Me.btnClearToFactoryDefaultSetting = New System.Windows.Forms.Button()
        Me.btnRelayAndCommunicationTest = New System.Windows.Forms.Button()
        Me.lbTest2WaysCommunication = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.lbE3CDeviceNumber = New System.Windows.Forms.Label()
        Me.HScrollBarE3CDeviceNumber = New System.Windows.Forms.HScrollBar()
        Me.btnProgramE3CNumber = New System.Windows.Forms.Button()
        Me.btnReadE3CNumber = New System.Windows.Forms.Button()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.lbEmulationDeviceNumber = New System.Windows.Forms.Label()
        Me.HScrollBarEmulationDeviceNumber = New System.Windows.Forms.HScrollBar()
        Me.btnProgramEmulationDeviceNumber = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.lbScrollSetStatus = New System.Windows.Forms.Label()
        Me.HScrollBarSetStatus = New System.Windows.Forms.HScrollBar()
        Me.btnTest2WaysCommunication = New System.Windows.Forms.Button()
        Me.btnReverseAllRelays = New System.Windows.Forms.Button()
        Me.btnInvertAllRelays = New System.Windows.Forms.Button()
        Me.btnTurnAllRelaysOn = New System.Windows.Forms.Button()
        Me.btnTurnAllRelaysOff = New System.Windows.Forms.Button()
        Me.lbError = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(594, 109)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Turn Individual Relay On/Off"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnTurnR4)
        Me.GroupBox4.Location = New System.Drawing.Point(220, 24)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(64, 67)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Relay 4"
        '
        'btnTurnR4
        '
        Me.btnTurnR4.Location = New System.Drawing.Point(8, 20)
        Me.btnTurnR4.Name = "btnTurnR4"
        Me.btnTurnR4.Size = New System.Drawing.Size(48, 39)
        Me.btnTurnR4.TabIndex = 0
        Me.btnTurnR4.Tag = "3"
        Me.btnTurnR4.Text = "OFF"
        Me.btnTurnR4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnTurnR3)
        Me.GroupBox5.Location = New System.Drawing.Point(150, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(64, 67)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Relay 3"
        '
        'btnTurnR3
        '
        Me.btnTurnR3.Location = New System.Drawing.Point(8, 20)
        Me.btnTurnR3.Name = "btnTurnR3"
        Me.btnTurnR3.Size = New System.Drawing.Size(48, 39)
        Me.btnTurnR3.TabIndex = 0
        Me.btnTurnR3.Tag = "2"
        Me.btnTurnR3.Text = "OFF"
        Me.btnTurnR3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnTurnR2)
        Me.GroupBox3.Location = New System.Drawing.Point(80, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(64, 67)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Relay 2"
        '
        'btnTurnR2
        '
        Me.btnTurnR2.Location = New System.Drawing.Point(8, 20)
        Me.btnTurnR2.Name = "btnTurnR2"
        Me.btnTurnR2.Size = New System.Drawing.Size(48, 39)
        Me.btnTurnR2.TabIndex = 0
        Me.btnTurnR2.Tag = "1"
        Me.btnTurnR2.Text = "OFF"
        Me.btnTurnR2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Location = New System.Drawing.Point(293, 11)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(293, 90)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "R8x Pro ONLY"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.btnTurnR8)
        Me.GroupBox10.Location = New System.Drawing.Point(219, 13)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(64, 67)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Relay 8"
        '
        'btnTurnR8
        '
        Me.btnTurnR8.Location = New System.Drawing.Point(8, 20)
        Me.btnTurnR8.Name = "btnTurnR8"
        Me.btnTurnR8.Size = New System.Drawing.Size(48, 39)
        Me.btnTurnR8.TabIndex = 0
        Me.btnTurnR8.Tag = "7"
        Me.btnTurnR8.Text = "OFF"
        Me.btnTurnR8.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnTurnR7)
        Me.GroupBox9.Location = New System.Drawing.Point(149, 13)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(64, 67)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Relay 7"
        '
        'btnTurnR7
        '
        Me.btnTurnR7.Location = New System.Drawing.Point(8, 20)
        Me.btnTurnR7.Name = "btnTurnR7"
        Me.btnTurnR7.Size = New System.Drawing.Size(48, 39)
        Me.btnTurnR7.TabIndex = 0
        Me.btnTurnR7.Tag = "6"
        Me.btnTurnR7.Text = "OFF"
        Me.btnTurnR7.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnTurnR5)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 13)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(64, 67)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Relay 5"
        '
        'btnTurnR5
        '
        Me.btnTurnR5.Location = New System.Drawing.Point(8, 20)
        Me.btnTurnR5.Name = "btnTurnR5"
        Me.btnTurnR5.Size = New System.Drawing.Size(48, 39)
        Me.btnTurnR5.TabIndex = 0
        Me.btnTurnR5.Tag = "4"
        Me.btnTurnR5.Text = "OFF"
        Me.btnTurnR5.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btnTurnR6)
        Me.GroupBox8.Location = New System.Drawing.Point(79, 13)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(64, 67)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Relay 6"
        '
        'btnTurnR6
        '
        Me.btnTurnR6.Location = New System.Drawing.Point(8, 20)
        Me.btnTurnR6.Name = "btnTurnR6"
        Me.btnTurnR6.Size = New System.Drawing.Size(48, 39)
        Me.btnTurnR6.TabIndex = 0
        Me.btnTurnR6.Tag = "5"
        Me.btnTurnR6.Text = "OFF"
        Me.btnTurnR6.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnTurnR1)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(64, 67)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Relay 1"
        '
        'btnTurnR1
        '
        Me.btnTurnR1.Location = New System.Drawing.Point(8, 20)
        Me.btnTurnR1.Name = "btnTurnR1"
        Me.btnTurnR1.Size = New System.Drawing.Size(48, 39)
        Me.btnTurnR1.TabIndex = 0
        Me.btnTurnR1.Tag = "0"
        Me.btnTurnR1.Text = "OFF"
        Me.btnTurnR1.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.GroupBox12)
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Controls.Add(Me.GroupBox14)
        Me.GroupBox11.Controls.Add(Me.GroupBox15)
        Me.GroupBox11.Controls.Add(Me.GroupBox20)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 126)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(594, 120)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Read Status of Relays"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.lbRelayStatus4)
        Me.GroupBox12.Controls.Add(Me.Label14)
        Me.GroupBox12.Controls.Add(Me.btnReadR4)
        Me.GroupBox12.Location = New System.Drawing.Point(220, 24)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(64, 73)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Relay 4"
        '
        'lbRelayStatus4
        '
        Me.lbRelayStatus4.AutoSize = True
        Me.lbRelayStatus4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus4.Location = New System.Drawing.Point(15, 24)
        Me.lbRelayStatus4.Name = "lbRelayStatus4"
        Me.lbRelayStatus4.Size = New System.Drawing.Size(32, 16)
        Me.lbRelayStatus4.TabIndex = 1
        Me.lbRelayStatus4.Tag = "3"
        Me.lbRelayStatus4.Text = "???"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(15, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 16)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "???"
        '
        'btnReadR4
        '
        Me.btnReadR4.Location = New System.Drawing.Point(8, 43)
        Me.btnReadR4.Name = "btnReadR4"
        Me.btnReadR4.Size = New System.Drawing.Size(48, 22)
        Me.btnReadR4.TabIndex = 0
        Me.btnReadR4.Tag = "3"
        Me.btnReadR4.Text = "Read"
        Me.btnReadR4.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.lbRelayStatus3)
        Me.GroupBox13.Controls.Add(Me.btnReadR3)
        Me.GroupBox13.Location = New System.Drawing.Point(150, 24)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(64, 73)
        Me.GroupBox13.TabIndex = 3
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Relay 3"
        '
        'lbRelayStatus3
        '
        Me.lbRelayStatus3.AutoSize = True
        Me.lbRelayStatus3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus3.Location = New System.Drawing.Point(15, 24)
        Me.lbRelayStatus3.Name = "lbRelayStatus3"
        Me.lbRelayStatus3.Size = New System.Drawing.Size(32, 16)
        Me.lbRelayStatus3.TabIndex = 1
        Me.lbRelayStatus3.Tag = "2"
        Me.lbRelayStatus3.Text = "???"
        '
        'btnReadR3
        '
        Me.btnReadR3.Location = New System.Drawing.Point(8, 43)
        Me.btnReadR3.Name = "btnReadR3"
        Me.btnReadR3.Size = New System.Drawing.Size(48, 22)
        Me.btnReadR3.TabIndex = 0
        Me.btnReadR3.Tag = "2"
        Me.btnReadR3.Text = "Read"
        Me.btnReadR3.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.lbRelayStatus2)
        Me.GroupBox14.Controls.Add(Me.btnReadR2)
        Me.GroupBox14.Location = New System.Drawing.Point(80, 24)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(64, 73)
        Me.GroupBox14.TabIndex = 2
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Relay 2"
        '
        'lbRelayStatus2
        '
        Me.lbRelayStatus2.AutoSize = True
        Me.lbRelayStatus2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus2.Location = New System.Drawing.Point(16, 24)
        Me.lbRelayStatus2.Name = "lbRelayStatus2"
        Me.lbRelayStatus2.Size = New System.Drawing.Size(32, 16)
        Me.lbRelayStatus2.TabIndex = 1
        Me.lbRelayStatus2.Tag = "1"
        Me.lbRelayStatus2.Text = "???"
        '
        'btnReadR2
        '
        Me.btnReadR2.Location = New System.Drawing.Point(8, 43)
        Me.btnReadR2.Name = "btnReadR2"
        Me.btnReadR2.Size = New System.Drawing.Size(48, 22)
        Me.btnReadR2.TabIndex = 0
        Me.btnReadR2.Tag = "1"
        Me.btnReadR2.Text = "Read"
        Me.btnReadR2.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.GroupBox16)
        Me.GroupBox15.Controls.Add(Me.GroupBox17)
        Me.GroupBox15.Controls.Add(Me.GroupBox18)
        Me.GroupBox15.Controls.Add(Me.GroupBox19)
        Me.GroupBox15.Location = New System.Drawing.Point(292, 11)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(293, 95)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "R8x Pro ONLY"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.lbRelayStatus8)
        Me.GroupBox16.Controls.Add(Me.btnReadR8)
        Me.GroupBox16.Location = New System.Drawing.Point(219, 13)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(64, 73)
        Me.GroupBox16.TabIndex = 4
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Relay 8"
        '
        'lbRelayStatus8
        '
        Me.lbRelayStatus8.AutoSize = True
        Me.lbRelayStatus8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus8.Location = New System.Drawing.Point(15, 25)
        Me.lbRelayStatus8.Name = "lbRelayStatus8"
        Me.lbRelayStatus8.Size = New System.Drawing.Size(32, 16)
        Me.lbRelayStatus8.TabIndex = 1
        Me.lbRelayStatus8.Tag = "7"
        Me.lbRelayStatus8.Text = "???"
        '
        'btnReadR8
        '
        Me.btnReadR8.Location = New System.Drawing.Point(8, 44)
        Me.btnReadR8.Name = "btnReadR8"
        Me.btnReadR8.Size = New System.Drawing.Size(48, 21)
        Me.btnReadR8.TabIndex = 0
        Me.btnReadR8.Tag = "7"
        Me.btnReadR8.Text = "Read"
        Me.btnReadR8.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.lbRelayStatus7)
        Me.GroupBox17.Controls.Add(Me.btnReadR7)
        Me.GroupBox17.Location = New System.Drawing.Point(149, 13)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(64, 73)
        Me.GroupBox17.TabIndex = 3
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Relay 7"
        '
        'lbRelayStatus7
        '
        Me.lbRelayStatus7.AutoSize = True
        Me.lbRelayStatus7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus7.Location = New System.Drawing.Point(14, 25)
        Me.lbRelayStatus7.Name = "lbRelayStatus7"
        Me.lbRelayStatus7.Size = New System.Drawing.Size(32, 16)
        Me.lbRelayStatus7.TabIndex = 1
        Me.lbRelayStatus7.Tag = "6"
        Me.lbRelayStatus7.Text = "???"
        '
        'btnReadR7
        '
        Me.btnReadR7.Location = New System.Drawing.Point(8, 44)
        Me.btnReadR7.Name = "btnReadR7"
        Me.btnReadR7.Size = New System.Drawing.Size(48, 21)
        Me.btnReadR7.TabIndex = 0
        Me.btnReadR7.Tag = "6"
        Me.btnReadR7.Text = "Read"
        Me.btnReadR7.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.lbRelayStatus5)
        Me.GroupBox18.Controls.Add(Me.btnReadR5)
        Me.GroupBox18.Location = New System.Drawing.Point(9, 13)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(64, 73)
        Me.GroupBox18.TabIndex = 0
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Relay 5"
        '
        'lbRelayStatus5
        '
        Me.lbRelayStatus5.AutoSize = True
        Me.lbRelayStatus5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus5.Location = New System.Drawing.Point(12, 25)
        Me.lbRelayStatus5.Name = "lbRelayStatus5"
        Me.lbRelayStatus5.Size = New System.Drawing.Size(32, 16)
        Me.lbRelayStatus5.TabIndex = 1
        Me.lbRelayStatus5.Tag = "4"
        Me.lbRelayStatus5.Text = "???"
        '
        'btnReadR5
        '
        Me.btnReadR5.Location = New System.Drawing.Point(8, 44)
        Me.btnReadR5.Name = "btnReadR5"
        Me.btnReadR5.Size = New System.Drawing.Size(48, 21)
        Me.btnReadR5.TabIndex = 0
        Me.btnReadR5.Tag = "4"
        Me.btnReadR5.Text = "Read"
        Me.btnReadR5.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.lbRelayStatus6)
        Me.GroupBox19.Controls.Add(Me.btnReadR6)
        Me.GroupBox19.Location = New System.Drawing.Point(79, 13)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(64, 73)
        Me.GroupBox19.TabIndex = 2
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Relay 6"
        '
        'lbRelayStatus6
        '
        Me.lbRelayStatus6.AutoSize = True
        Me.lbRelayStatus6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus6.Location = New System.Drawing.Point(14, 25)
        Me.lbRelayStatus6.Name = "lbRelayStatus6"
        Me.lbRelayStatus6.Size = New System.Drawing.Size(32, 16)
        Me.lbRelayStatus6.TabIndex = 1
        Me.lbRelayStatus6.Tag = "5"
        Me.lbRelayStatus6.Text = "???"
        '
        'btnReadR6
        '
        Me.btnReadR6.Location = New System.Drawing.Point(8, 44)
        Me.btnReadR6.Name = "btnReadR6"
        Me.btnReadR6.Size = New System.Drawing.Size(48, 21)
        Me.btnReadR6.TabIndex = 0
        Me.btnReadR6.Tag = "5"
        Me.btnReadR6.Text = "Read"
        Me.btnReadR6.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.lbRelayStatus1)
        Me.GroupBox20.Controls.Add(Me.btnReadR1)
        Me.GroupBox20.Location = New System.Drawing.Point(10, 24)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(64, 73)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Relay 1"
        '
        'lbRelayStatus1
        '
        Me.lbRelayStatus1.AutoSize = True
        Me.lbRelayStatus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbRelayStatus1.Location = New System.Drawing.Point(15, 24)
        Me.lbRelayStatus1.Name = "lbRelayStatus1"
        Me.lbRelayStatus1.Size = New System.Drawing.Size(32, 16)
        Me.lbRelayStatus1.TabIndex = 1
        Me.lbRelayStatus1.Tag = "0"
        Me.lbRelayStatus1.Text = "???"
        '
        'btnReadR1
        '
        Me.btnReadR1.Location = New System.Drawing.Point(8, 43)
        Me.btnReadR1.Name = "btnReadR1"
        Me.btnReadR1.Size = New System.Drawing.Size(48, 22)
        Me.btnReadR1.TabIndex = 0
        Me.btnReadR1.Tag = "0"
        Me.btnReadR1.Text = "Read"
        Me.btnReadR1.UseVisualStyleBackColor = True
        '
        'btnReadAll
        '
        Me.btnReadAll.Location = New System.Drawing.Point(437, 120)
        Me.btnReadAll.Name = "btnReadAll"
        Me.btnReadAll.Size = New System.Drawing.Size(145, 23)
        Me.btnReadAll.TabIndex = 5
        Me.btnReadAll.Text = "Read Status of All Relays"
        Me.btnReadAll.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label1)
        Me.GroupBox21.Controls.Add(Me.btnReportMode)
        Me.GroupBox21.Location = New System.Drawing.Point(13, 252)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(594, 68)
        Me.GroupBox21.TabIndex = 6
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Reporting Mode"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(496, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'btnReportMode
        '
        Me.btnReportMode.Location = New System.Drawing.Point(519, 19)
        Me.btnReportMode.Name = "btnReportMode"
        Me.btnReportMode.Size = New System.Drawing.Size(48, 37)
        Me.btnReportMode.TabIndex = 0
        Me.btnReportMode.Text = "OFF"
        Me.btnReportMode.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.GroupBox26)
        Me.GroupBox22.Controls.Add(Me.GroupBox24)
        Me.GroupBox22.Controls.Add(Me.btnReadDeviceIdentificationData)
        Me.GroupBox22.Controls.Add(Me.btnClearToFactoryDefaultSetting)
        Me.GroupBox22.Controls.Add(Me.btnRelayAndCommunicationTest)
        Me.GroupBox22.Controls.Add(Me.lbTest2WaysCommunication)
        Me.GroupBox22.Controls.Add(Me.Label4)
        Me.GroupBox22.Controls.Add(Me.Label3)
        Me.GroupBox22.Controls.Add(Me.GroupBox28)
        Me.GroupBox22.Controls.Add(Me.GroupBox27)
        Me.GroupBox22.Controls.Add(Me.GroupBox23)
        Me.GroupBox22.Controls.Add(Me.btnTest2WaysCommunication)
        Me.GroupBox22.Controls.Add(Me.btnReverseAllRelays)
        Me.GroupBox22.Controls.Add(Me.btnInvertAllRelays)
        Me.GroupBox22.Controls.Add(Me.btnTurnAllRelaysOn)
        Me.GroupBox22.Controls.Add(Me.btnTurnAllRelaysOff)
        Me.GroupBox22.Location = New System.Drawing.Point(12, 326)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(595, 433)
        Me.GroupBox22.TabIndex = 7
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Extended Relay Control Commands"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.lbPowerUp)
        Me.GroupBox26.Controls.Add(Me.btnStorePowerUpDefault)
        Me.GroupBox26.Controls.Add(Me.btnGetPowerUpDefault)
        Me.GroupBox26.Location = New System.Drawing.Point(228, 268)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(358, 76)
        Me.GroupBox26.TabIndex = 4
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Relay ON/OFF Status on Powerup"
        '
        'lbPowerUp
        '
        Me.lbPowerUp.AutoSize = True
        Me.lbPowerUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPowerUp.Location = New System.Drawing.Point(282, 51)
        Me.lbPowerUp.Name = "lbPowerUp"
        Me.lbPowerUp.Size = New System.Drawing.Size(29, 16)
        Me.lbPowerUp.TabIndex = 1
        Me.lbPowerUp.Text = "???"
        '
        'btnStorePowerUpDefault
        '
        Me.btnStorePowerUpDefault.Location = New System.Drawing.Point(12, 19)
        Me.btnStorePowerUpDefault.Name = "btnStorePowerUpDefault"
        Me.btnStorePowerUpDefault.Size = New System.Drawing.Size(336, 23)
        Me.btnStorePowerUpDefault.TabIndex = 2
        Me.btnStorePowerUpDefault.Text = "Store Current Pattern as Powerup Default"
        Me.btnStorePowerUpDefault.UseVisualStyleBackColor = True
        '
        'btnGetPowerUpDefault
        '
        Me.btnGetPowerUpDefault.Location = New System.Drawing.Point(12, 48)
        Me.btnGetPowerUpDefault.Name = "btnGetPowerUpDefault"
        Me.btnGetPowerUpDefault.Size = New System.Drawing.Size(248, 23)
        Me.btnGetPowerUpDefault.TabIndex = 2
        Me.btnGetPowerUpDefault.Text = "Get Powerup Default Relay Pattern"
        Me.btnGetPowerUpDefault.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.GroupBox25)
        Me.GroupBox24.Controls.Add(Me.btnGetCurrentPattern)
        Me.GroupBox24.Controls.Add(Me.btnStoreCurrentPattern)
        Me.GroupBox24.Location = New System.Drawing.Point(228, 122)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(358, 127)
        Me.GroupBox24.TabIndex = 3
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Store and Recall Relay Pattern in Memory Bank"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.lbMemoryBank)
        Me.GroupBox25.Controls.Add(Me.HScrollBarMemoryBank)
        Me.GroupBox25.Location = New System.Drawing.Point(12, 19)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(336, 47)
        Me.GroupBox25.TabIndex = 1
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Memory Bank"
        '
        'lbMemoryBank
        '
        Me.lbMemoryBank.AutoSize = True
        Me.lbMemoryBank.Location = New System.Drawing.Point(289, 22)
        Me.lbMemoryBank.Name = "lbMemoryBank"
        Me.lbMemoryBank.Size = New System.Drawing.Size(13, 13)
        Me.lbMemoryBank.TabIndex = 1
        Me.lbMemoryBank.Text = "0"
        '
        'HScrollBarMemoryBank
        '
        Me.HScrollBarMemoryBank.LargeChange = 1
        Me.HScrollBarMemoryBank.Location = New System.Drawing.Point(11, 18)
        Me.HScrollBarMemoryBank.Maximum = 15
        Me.HScrollBarMemoryBank.Name = "HScrollBarMemoryBank"
        Me.HScrollBarMemoryBank.Size = New System.Drawing.Size(272, 20)
        Me.HScrollBarMemoryBank.TabIndex = 0
        '
        'btnGetCurrentPattern
        '
        Me.btnGetCurrentPattern.Location = New System.Drawing.Point(12, 98)
        Me.btnGetCurrentPattern.Name = "btnGetCurrentPattern"
        Me.btnGetCurrentPattern.Size = New System.Drawing.Size(336, 23)
        Me.btnGetCurrentPattern.TabIndex = 2
        Me.btnGetCurrentPattern.Text = "Get Current Relay Battern from Above Memory Bank"
        Me.btnGetCurrentPattern.UseVisualStyleBackColor = True
        '
        'btnStoreCurrentPattern
        '
        Me.btnStoreCurrentPattern.Location = New System.Drawing.Point(12, 69)
        Me.btnStoreCurrentPattern.Name = "btnStoreCurrentPattern"
        Me.btnStoreCurrentPattern.Size = New System.Drawing.Size(336, 23)
        Me.btnStoreCurrentPattern.TabIndex = 2
        Me.btnStoreCurrentPattern.Text = "Store Current Relay Battern in Above Memory Bank"
        Me.btnStoreCurrentPattern.UseVisualStyleBackColor = True
        '
        'btnReadDeviceIdentificationData
        '
        Me.btnReadDeviceIdentificationData.Location = New System.Drawing.Point(22, 280)
        Me.btnReadDeviceIdentificationData.Name = "btnReadDeviceIdentificationData"
        Me.btnReadDeviceIdentificationData.Size = New System.Drawing.Size(176, 34)
        Me.btnReadDeviceIdentificationData.TabIndex = 2
        Me.btnReadDeviceIdentificationData.Text = "Read Device Identification Data"
        Me.btnReadDeviceIdentificationData.UseVisualStyleBackColor = True
        '
        'btnClearToFactoryDefaultSetting
        '
        Me.btnClearToFactoryDefaultSetting.Location = New System.Drawing.Point(22, 240)
        Me.btnClearToFactoryDefaultSetting.Name = "btnClearToFactoryDefaultSetting"
        Me.btnClearToFactoryDefaultSetting.Size = New System.Drawing.Size(176, 34)
        Me.btnClearToFactoryDefaultSetting.TabIndex = 2
        Me.btnClearToFactoryDefaultSetting.Text = "Clear to Factory Default Settings"
        Me.btnClearToFactoryDefaultSetting.UseVisualStyleBackColor = True
        '
        'btnRelayAndCommunicationTest
        '
        Me.btnRelayAndCommunicationTest.Location = New System.Drawing.Point(19, 141)
        Me.btnRelayAndCommunicationTest.Name = "btnRelayAndCommunicationTest"
        Me.btnRelayAndCommunicationTest.Size = New System.Drawing.Size(177, 27)
        Me.btnRelayAndCommunicationTest.TabIndex = 2
        Me.btnRelayAndCommunicationTest.Text = "Relay and Communications Test"
        Me.btnRelayAndCommunicationTest.UseVisualStyleBackColor = True
        '
        'lbTest2WaysCommunication
        '
        Me.lbTest2WaysCommunication.AutoSize = True
        Me.lbTest2WaysCommunication.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTest2WaysCommunication.Location = New System.Drawing.Point(505, 60)
        Me.lbTest2WaysCommunication.Name = "lbTest2WaysCommunication"
        Me.lbTest2WaysCommunication.Size = New System.Drawing.Size(29, 16)
        Me.lbTest2WaysCommunication.TabIndex = 1
        Me.lbTest2WaysCommunication.Text = "???"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(355, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 67)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Relay On/Off Pattern is Reversed, Relay 12345678 status is coppied to Relay 87654" & _
            "321"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(232, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 68)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Relays that are on turn off.  Relays that are off turn on."
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.lbE3CDeviceNumber)
        Me.GroupBox28.Controls.Add(Me.HScrollBarE3CDeviceNumber)
        Me.GroupBox28.Controls.Add(Me.btnProgramE3CNumber)
        Me.GroupBox28.Controls.Add(Me.btnReadE3CNumber)
        Me.GroupBox28.Location = New System.Drawing.Point(228, 350)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(358, 70)
        Me.GroupBox28.TabIndex = 1
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Program E3C Device Number"
        '
        'lbE3CDeviceNumber
        '
        Me.lbE3CDeviceNumber.AutoSize = True
        Me.lbE3CDeviceNumber.Location = New System.Drawing.Point(38, 46)
        Me.lbE3CDeviceNumber.Name = "lbE3CDeviceNumber"
        Me.lbE3CDeviceNumber.Size = New System.Drawing.Size(13, 13)
        Me.lbE3CDeviceNumber.TabIndex = 1
        Me.lbE3CDeviceNumber.Text = "0"
        '
        'HScrollBarE3CDeviceNumber
        '
        Me.HScrollBarE3CDeviceNumber.LargeChange = 1
        Me.HScrollBarE3CDeviceNumber.Location = New System.Drawing.Point(10, 17)
        Me.HScrollBarE3CDeviceNumber.Maximum = 255
        Me.HScrollBarE3CDeviceNumber.Name = "HScrollBarE3CDeviceNumber"
        Me.HScrollBarE3CDeviceNumber.Size = New System.Drawing.Size(233, 19)
        Me.HScrollBarE3CDeviceNumber.TabIndex = 0
        '
        'btnProgramE3CNumber
        '
        Me.btnProgramE3CNumber.Location = New System.Drawing.Point(246, 14)
        Me.btnProgramE3CNumber.Name = "btnProgramE3CNumber"
        Me.btnProgramE3CNumber.Size = New System.Drawing.Size(102, 23)
        Me.btnProgramE3CNumber.TabIndex = 2
        Me.btnProgramE3CNumber.Text = "Program E3C #"
        Me.btnProgramE3CNumber.UseVisualStyleBackColor = True
        '
        'btnReadE3CNumber
        '
        Me.btnReadE3CNumber.Location = New System.Drawing.Point(246, 41)
        Me.btnReadE3CNumber.Name = "btnReadE3CNumber"
        Me.btnReadE3CNumber.Size = New System.Drawing.Size(102, 23)
        Me.btnReadE3CNumber.TabIndex = 2
        Me.btnReadE3CNumber.Text = "Read E3C #"
        Me.btnReadE3CNumber.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.lbEmulationDeviceNumber)
        Me.GroupBox27.Controls.Add(Me.HScrollBarEmulationDeviceNumber)
        Me.GroupBox27.Controls.Add(Me.btnProgramEmulationDeviceNumber)
        Me.GroupBox27.Location = New System.Drawing.Point(7, 350)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(211, 70)
        Me.GroupBox27.TabIndex = 1
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Program Emulation Device Number"
        '
        'lbEmulationDeviceNumber
        '
        Me.lbEmulationDeviceNumber.AutoSize = True
        Me.lbEmulationDeviceNumber.Location = New System.Drawing.Point(20, 49)
        Me.lbEmulationDeviceNumber.Name = "lbEmulationDeviceNumber"
        Me.lbEmulationDeviceNumber.Size = New System.Drawing.Size(13, 13)
        Me.lbEmulationDeviceNumber.TabIndex = 1
        Me.lbEmulationDeviceNumber.Text = "0"
        '
        'HScrollBarEmulationDeviceNumber
        '
        Me.HScrollBarEmulationDeviceNumber.LargeChange = 1
        Me.HScrollBarEmulationDeviceNumber.Location = New System.Drawing.Point(10, 20)
        Me.HScrollBarEmulationDeviceNumber.Maximum = 15
        Me.HScrollBarEmulationDeviceNumber.Name = "HScrollBarEmulationDeviceNumber"
        Me.HScrollBarEmulationDeviceNumber.Size = New System.Drawing.Size(176, 17)
        Me.HScrollBarEmulationDeviceNumber.TabIndex = 0
        '
        'btnProgramEmulationDeviceNumber
        '
        Me.btnProgramEmulationDeviceNumber.Location = New System.Drawing.Point(101, 44)
        Me.btnProgramEmulationDeviceNumber.Name = "btnProgramEmulationDeviceNumber"
        Me.btnProgramEmulationDeviceNumber.Size = New System.Drawing.Size(75, 23)
        Me.btnProgramEmulationDeviceNumber.TabIndex = 2
        Me.btnProgramEmulationDeviceNumber.Text = "Program"
        Me.btnProgramEmulationDeviceNumber.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.lbScrollSetStatus)
        Me.GroupBox23.Controls.Add(Me.HScrollBarSetStatus)
        Me.GroupBox23.Location = New System.Drawing.Point(7, 49)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(200, 70)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Set Status of All Relays at Once"
        '
        'lbScrollSetStatus
        '
        Me.lbScrollSetStatus.AutoSize = True
        Me.lbScrollSetStatus.Location = New System.Drawing.Point(94, 50)
        Me.lbScrollSetStatus.Name = "lbScrollSetStatus"
        Me.lbScrollSetStatus.Size = New System.Drawing.Size(13, 13)
        Me.lbScrollSetStatus.TabIndex = 1
        Me.lbScrollSetStatus.Text = "0"
        '
        'HScrollBarSetStatus
        '
        Me.HScrollBarSetStatus.LargeChange = 1
        Me.HScrollBarSetStatus.Location = New System.Drawing.Point(12, 20)
        Me.HScrollBarSetStatus.Maximum = 255
        Me.HScrollBarSetStatus.Name = "HScrollBarSetStatus"
        Me.HScrollBarSetStatus.Size = New System.Drawing.Size(177, 22)
        Me.HScrollBarSetStatus.TabIndex = 0
        '
        'btnTest2WaysCommunication
        '
        Me.btnTest2WaysCommunication.Location = New System.Drawing.Point(474, 14)
        Me.btnTest2WaysCommunication.Name = "btnTest2WaysCommunication"
        Me.btnTest2WaysCommunication.Size = New System.Drawing.Size(112, 35)
        Me.btnTest2WaysCommunication.TabIndex = 0
        Me.btnTest2WaysCommunication.Text = "Test 2-Way Communication"
        Me.btnTest2WaysCommunication.UseVisualStyleBackColor = True
        '
        'btnReverseAllRelays
        '
        Me.btnReverseAllRelays.Location = New System.Drawing.Point(348, 14)
        Me.btnReverseAllRelays.Name = "btnReverseAllRelays"
        Me.btnReverseAllRelays.Size = New System.Drawing.Size(112, 35)
        Me.btnReverseAllRelays.TabIndex = 0
        Me.btnReverseAllRelays.Text = "Reverse On/Off Relay Pattern"
        Me.btnReverseAllRelays.UseVisualStyleBackColor = True
        '
        'btnInvertAllRelays
        '
        Me.btnInvertAllRelays.Location = New System.Drawing.Point(225, 13)
        Me.btnInvertAllRelays.Name = "btnInvertAllRelays"
        Me.btnInvertAllRelays.Size = New System.Drawing.Size(112, 35)
        Me.btnInvertAllRelays.TabIndex = 0
        Me.btnInvertAllRelays.Text = "Invert Status of All Relays"
        Me.btnInvertAllRelays.UseVisualStyleBackColor = True
        '
        'btnTurnAllRelaysOn
        '
        Me.btnTurnAllRelaysOn.Location = New System.Drawing.Point(118, 20)
        Me.btnTurnAllRelaysOn.Name = "btnTurnAllRelaysOn"
        Me.btnTurnAllRelaysOn.Size = New System.Drawing.Size(89, 23)
        Me.btnTurnAllRelaysOn.TabIndex = 0
        Me.btnTurnAllRelaysOn.Text = "All Relays On"
        Me.btnTurnAllRelaysOn.UseVisualStyleBackColor = True
        '
        'btnTurnAllRelaysOff
        '
        Me.btnTurnAllRelaysOff.Location = New System.Drawing.Point(7, 20)
        Me.btnTurnAllRelaysOff.Name = "btnTurnAllRelaysOff"
        Me.btnTurnAllRelaysOff.Size = New System.Drawing.Size(85, 23)
        Me.btnTurnAllRelaysOff.TabIndex = 0
        Me.btnTurnAllRelaysOff.Text = "All Relays Off"
        Me.btnTurnAllRelaysOff.UseVisualStyleBackColor = True
        '
        'lbError
        '
        Me.lbError.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.lbError.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lbError.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbError.ForeColor = System.Drawing.Color.Red
        Me.lbError.Location = New System.Drawing.Point(0, 772)
        Me.lbError.Name = "lbError"
        Me.lbError.Size = New System.Drawing.Size(618, 29)
        Me.lbError.TabIndex = 8
        Me.lbError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmR8X
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 801)
        Me.Controls.Add(Me.lbError)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.btnReadAll)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmR8X"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "R4xPRO / R8xPRO Configuration and Test"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTurnR1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTurnR4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTurnR3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTurnR2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTurnR8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTurnR7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTurnR5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTurnR6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadR4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadR3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadR2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadR8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadR7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadR5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadR6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadR1 As System.Windows.Forms.Button
    Friend WithEvents btnReadAll As System.Windows.Forms.Button
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnReportMode As System.Windows.Forms.Button
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents lbPowerUp As System.Windows.Forms.Label
    Friend WithEvents btnStorePowerUpDefault As System.Windows.Forms.Button
    Friend WithEvents btnGetPowerUpDefault As System.Windows.Forms.Button
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents lbMemoryBank As System.Windows.Forms.Label
    Friend WithEvents HScrollBarMemoryBank As System.Windows.Forms.HScrollBar
    Friend WithEvents btnGetCurrentPattern As System.Windows.Forms.Button
    Friend WithEvents btnStoreCurrentPattern As System.Windows.Forms.Button
    Friend WithEvents btnReadDeviceIdentificationData As System.Windows.Forms.Button
    Friend WithEvents btnClearToFactoryDefaultSetting As System.Windows.Forms.Button
    Friend WithEvents btnRelayAndCommunicationTest As System.Windows.Forms.Button
    Friend WithEvents lbTest2WaysCommunication As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents lbE3CDeviceNumber As System.Windows.Forms.Label
    Friend WithEvents HScrollBarE3CDeviceNumber As System.Windows.Forms.HScrollBar
    Friend WithEvents btnProgramE3CNumber As System.Windows.Forms.Button
    Friend WithEvents btnReadE3CNumber As System.Windows.Forms.Button
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents lbEmulationDeviceNumber As System.Windows.Forms.Label
    Friend WithEvents HScrollBarEmulationDeviceNumber As System.Windows.Forms.HScrollBar
    Friend WithEvents btnProgramEmulationDeviceNumber As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents lbScrollSetStatus As System.Windows.Forms.Label
    Friend WithEvents HScrollBarSetStatus As System.Windows.Forms.HScrollBar
    Friend WithEvents btnTest2WaysCommunication As System.Windows.Forms.Button
    Friend WithEvents btnReverseAllRelays As System.Windows.Forms.Button
    Friend WithEvents btnInvertAllRelays As System.Windows.Forms.Button
    Friend WithEvents btnTurnAllRelaysOn As System.Windows.Forms.Button
    Friend WithEvents btnTurnAllRelaysOff As System.Windows.Forms.Button
    Friend WithEvents lbRelayStatus3 As System.Windows.Forms.Label
    Friend WithEvents lbRelayStatus2 As System.Windows.Forms.Label
    Friend WithEvents lbRelayStatus1 As System.Windows.Forms.Label
    Friend WithEvents lbRelayStatus4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbRelayStatus8 As System.Windows.Forms.Label
    Friend WithEvents lbRelayStatus7 As System.Windows.Forms.Label
    Friend WithEvents lbRelayStatus5 As System.Windows.Forms.Label
    Friend WithEvents lbRelayStatus6 As System.Windows.Forms.Label
    Friend WithEvents lbError As System.Windows.Forms.Label
    Public WithEvents NCDComponent1 As NCD.NCDComponent
End Class
