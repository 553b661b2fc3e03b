<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeviceIdentification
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Invoice = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ActivationDate = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ActivationTime = New System.Windows.Forms.TextBox
        Me.SerialNumber = New System.Windows.Forms.TextBox
        Me.SecurityStatus = New System.Windows.Forms.TextBox
        Me.FirmwareVersion = New System.Windows.Forms.TextBox
        Me.MaxBanks = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SonarSensors = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Dat23 = New System.Windows.Forms.TextBox
        Me.I2CPorts = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Electrical = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Dat22 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Dat21 = New System.Windows.Forms.TextBox
        Me.Dat20 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.FirmwareYear = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Dat19 = New System.Windows.Forms.TextBox
        Me.Dat18 = New System.Windows.Forms.TextBox
        Me.Dat17 = New System.Windows.Forms.TextBox
        Me.Dat16 = New System.Windows.Forms.TextBox
        Me.Dat15 = New System.Windows.Forms.TextBox
        Me.Dat14 = New System.Windows.Forms.TextBox
        Me.Dat13 = New System.Windows.Forms.TextBox
        Me.Dat12 = New System.Windows.Forms.TextBox
        Me.Dat11 = New System.Windows.Forms.TextBox
        Me.Dat10 = New System.Windows.Forms.TextBox
        Me.Dat9 = New System.Windows.Forms.TextBox
        Me.Dat8 = New System.Windows.Forms.TextBox
        Me.Dat7 = New System.Windows.Forms.TextBox
        Me.Dat6 = New System.Windows.Forms.TextBox
        Me.Dat5 = New System.Windows.Forms.TextBox
        Me.Dat4 = New System.Windows.Forms.TextBox
        Me.Dat3 = New System.Windows.Forms.TextBox
        Me.Dat2 = New System.Windows.Forms.TextBox
        Me.Dat1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Commands = New System.Windows.Forms.ListBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LC1 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(41, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Invoice Number:"
        '
        'Invoice
        '
        Me.Invoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoice.Location = New System.Drawing.Point(163, 22)
        Me.Invoice.Name = "Invoice"
        Me.Invoice.Size = New System.Drawing.Size(280, 22)
        Me.Invoice.TabIndex = 2
        Me.Invoice.Text = "----"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Activation Date:"
        '
        'ActivationDate
        '
        Me.ActivationDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivationDate.Location = New System.Drawing.Point(163, 50)
        Me.ActivationDate.Name = "ActivationDate"
        Me.ActivationDate.Size = New System.Drawing.Size(280, 22)
        Me.ActivationDate.TabIndex = 4
        Me.ActivationDate.Text = "----"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Activation Time:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(50, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Serial Number:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(46, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(115, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Security Status:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(29, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(132, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Firmware Version:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 221)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(132, 16)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Max Relay Banks:"
        '
        'ActivationTime
        '
        Me.ActivationTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivationTime.Location = New System.Drawing.Point(163, 78)
        Me.ActivationTime.Name = "ActivationTime"
        Me.ActivationTime.Size = New System.Drawing.Size(280, 22)
        Me.ActivationTime.TabIndex = 10
        Me.ActivationTime.Text = "----"
        '
        'SerialNumber
        '
        Me.SerialNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNumber.Location = New System.Drawing.Point(163, 106)
        Me.SerialNumber.Name = "SerialNumber"
        Me.SerialNumber.Size = New System.Drawing.Size(280, 22)
        Me.SerialNumber.TabIndex = 11
        Me.SerialNumber.Text = "----"
        '
        'SecurityStatus
        '
        Me.SecurityStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityStatus.Location = New System.Drawing.Point(163, 134)
        Me.SecurityStatus.Name = "SecurityStatus"
        Me.SecurityStatus.Size = New System.Drawing.Size(280, 22)
        Me.SecurityStatus.TabIndex = 12
        Me.SecurityStatus.Text = "----"
        '
        'FirmwareVersion
        '
        Me.FirmwareVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmwareVersion.Location = New System.Drawing.Point(163, 162)
        Me.FirmwareVersion.Name = "FirmwareVersion"
        Me.FirmwareVersion.Size = New System.Drawing.Size(280, 22)
        Me.FirmwareVersion.TabIndex = 13
        Me.FirmwareVersion.Text = "----"
        '
        'MaxBanks
        '
        Me.MaxBanks.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxBanks.Location = New System.Drawing.Point(163, 218)
        Me.MaxBanks.Name = "MaxBanks"
        Me.MaxBanks.Size = New System.Drawing.Size(280, 22)
        Me.MaxBanks.TabIndex = 14
        Me.MaxBanks.Text = "----"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LC1)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.SonarSensors)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Dat23)
        Me.GroupBox1.Controls.Add(Me.I2CPorts)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.TextBox11)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Electrical)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Dat22)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Dat21)
        Me.GroupBox1.Controls.Add(Me.Dat20)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.FirmwareYear)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Dat19)
        Me.GroupBox1.Controls.Add(Me.Invoice)
        Me.GroupBox1.Controls.Add(Me.ActivationTime)
        Me.GroupBox1.Controls.Add(Me.Dat18)
        Me.GroupBox1.Controls.Add(Me.SerialNumber)
        Me.GroupBox1.Controls.Add(Me.Dat17)
        Me.GroupBox1.Controls.Add(Me.SecurityStatus)
        Me.GroupBox1.Controls.Add(Me.Dat16)
        Me.GroupBox1.Controls.Add(Me.ActivationDate)
        Me.GroupBox1.Controls.Add(Me.Dat15)
        Me.GroupBox1.Controls.Add(Me.MaxBanks)
        Me.GroupBox1.Controls.Add(Me.Dat14)
        Me.GroupBox1.Controls.Add(Me.FirmwareVersion)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Dat13)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Dat12)
        Me.GroupBox1.Controls.Add(Me.Dat11)
        Me.GroupBox1.Controls.Add(Me.Dat10)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Dat9)
        Me.GroupBox1.Controls.Add(Me.Dat8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Dat7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Dat6)
        Me.GroupBox1.Controls.Add(Me.Dat5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Dat4)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Dat3)
        Me.GroupBox1.Controls.Add(Me.Dat2)
        Me.GroupBox1.Controls.Add(Me.Dat1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(456, 672)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Device Identification Information"
        '
        'SonarSensors
        '
        Me.SonarSensors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SonarSensors.Location = New System.Drawing.Point(163, 608)
        Me.SonarSensors.Name = "SonarSensors"
        Me.SonarSensors.Size = New System.Drawing.Size(280, 22)
        Me.SonarSensors.TabIndex = 104
        Me.SonarSensors.Text = "----"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(15, 611)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(146, 16)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "Sonar Sensor Ports:"
        '
        'Dat23
        '
        Me.Dat23.Enabled = False
        Me.Dat23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat23.Location = New System.Drawing.Point(461, 580)
        Me.Dat23.MaxLength = 3
        Me.Dat23.Name = "Dat23"
        Me.Dat23.Size = New System.Drawing.Size(42, 22)
        Me.Dat23.TabIndex = 102
        Me.Dat23.Text = "255"
        Me.Dat23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'I2CPorts
        '
        Me.I2CPorts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.I2CPorts.Location = New System.Drawing.Point(163, 580)
        Me.I2CPorts.Name = "I2CPorts"
        Me.I2CPorts.Size = New System.Drawing.Size(280, 22)
        Me.I2CPorts.TabIndex = 101
        Me.I2CPorts.Text = "----"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(15, 583)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(144, 16)
        Me.Label24.TabIndex = 100
        Me.Label24.Text = "I2C Ports Available:"
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(163, 554)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(280, 22)
        Me.TextBox11.TabIndex = 99
        Me.TextBox11.Text = "Not Applicable to this Controller"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(36, 557)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(123, 16)
        Me.Label23.TabIndex = 98
        Me.Label23.Text = "Ixbelio Support:"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(163, 526)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(280, 22)
        Me.TextBox9.TabIndex = 97
        Me.TextBox9.Text = "Not Applicable to this Controller"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(74, 529)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(86, 16)
        Me.Label21.TabIndex = 96
        Me.Label21.Text = "UXP Port 2:"
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(163, 498)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(280, 22)
        Me.TextBox10.TabIndex = 95
        Me.TextBox10.Text = "Not Applicable to this Controller"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(74, 501)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 16)
        Me.Label22.TabIndex = 94
        Me.Label22.Text = "UXP Port 1:"
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(163, 470)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(280, 22)
        Me.TextBox8.TabIndex = 93
        Me.TextBox8.Text = "Not Applicable to this Controller"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(74, 473)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 16)
        Me.Label20.TabIndex = 92
        Me.Label20.Text = "AD8 Port 2:"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(163, 442)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(280, 22)
        Me.TextBox7.TabIndex = 91
        Me.TextBox7.Text = "Not Applicable to this Controller"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(74, 445)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 16)
        Me.Label19.TabIndex = 90
        Me.Label19.Text = "AD8 Port 1:"
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(163, 414)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(280, 22)
        Me.TextBox6.TabIndex = 89
        Me.TextBox6.Text = "Not Applicable to this Controller"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(52, 417)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(109, 16)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "TLEE Insalled:"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(163, 386)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(280, 22)
        Me.TextBox5.TabIndex = 87
        Me.TextBox5.Text = "No"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(60, 389)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 16)
        Me.Label17.TabIndex = 86
        Me.Label17.Text = "Fusion Class:"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(163, 358)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(280, 22)
        Me.TextBox4.TabIndex = 85
        Me.TextBox4.Text = "Not Supported"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(67, 361)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 16)
        Me.Label16.TabIndex = 84
        Me.Label16.Text = "API Support:"
        '
        'Electrical
        '
        Me.Electrical.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Electrical.Location = New System.Drawing.Point(163, 330)
        Me.Electrical.Name = "Electrical"
        Me.Electrical.Size = New System.Drawing.Size(280, 22)
        Me.Electrical.TabIndex = 83
        Me.Electrical.Text = "----"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(82, 333)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 16)
        Me.Label15.TabIndex = 82
        Me.Label15.Text = "Electrical:"
        '
        'Dat22
        '
        Me.Dat22.Enabled = False
        Me.Dat22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat22.Location = New System.Drawing.Point(474, 271)
        Me.Dat22.MaxLength = 3
        Me.Dat22.Name = "Dat22"
        Me.Dat22.Size = New System.Drawing.Size(42, 22)
        Me.Dat22.TabIndex = 81
        Me.Dat22.Text = "255"
        Me.Dat22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(47, 277)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(114, 16)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Current Sensor:"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(163, 274)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(280, 22)
        Me.TextBox3.TabIndex = 79
        Me.TextBox3.Text = "----"
        '
        'Dat21
        '
        Me.Dat21.Enabled = False
        Me.Dat21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat21.Location = New System.Drawing.Point(474, 301)
        Me.Dat21.MaxLength = 3
        Me.Dat21.Name = "Dat21"
        Me.Dat21.Size = New System.Drawing.Size(42, 22)
        Me.Dat21.TabIndex = 78
        Me.Dat21.Text = "255"
        Me.Dat21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat20
        '
        Me.Dat20.Enabled = False
        Me.Dat20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat20.Location = New System.Drawing.Point(474, 246)
        Me.Dat20.MaxLength = 3
        Me.Dat20.Name = "Dat20"
        Me.Dat20.Size = New System.Drawing.Size(42, 22)
        Me.Dat20.TabIndex = 77
        Me.Dat20.Text = "255"
        Me.Dat20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 305)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 16)
        Me.Label13.TabIndex = 76
        Me.Label13.Text = "Max PWM Channels:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 249)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(154, 16)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Max Current Sensors:"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(163, 302)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(280, 22)
        Me.TextBox2.TabIndex = 74
        Me.TextBox2.Text = "----"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(163, 246)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(280, 22)
        Me.TextBox1.TabIndex = 73
        Me.TextBox1.Text = "----"
        '
        'FirmwareYear
        '
        Me.FirmwareYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmwareYear.Location = New System.Drawing.Point(163, 190)
        Me.FirmwareYear.Name = "FirmwareYear"
        Me.FirmwareYear.Size = New System.Drawing.Size(280, 22)
        Me.FirmwareYear.TabIndex = 65
        Me.FirmwareYear.Text = "----"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(49, 193)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 16)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "Firmware Year:"
        '
        'Dat19
        '
        Me.Dat19.Enabled = False
        Me.Dat19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat19.Location = New System.Drawing.Point(588, 218)
        Me.Dat19.MaxLength = 3
        Me.Dat19.Name = "Dat19"
        Me.Dat19.Size = New System.Drawing.Size(42, 22)
        Me.Dat19.TabIndex = 61
        Me.Dat19.Text = "255"
        Me.Dat19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat18
        '
        Me.Dat18.Enabled = False
        Me.Dat18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat18.Location = New System.Drawing.Point(474, 327)
        Me.Dat18.MaxLength = 3
        Me.Dat18.Name = "Dat18"
        Me.Dat18.Size = New System.Drawing.Size(42, 22)
        Me.Dat18.TabIndex = 60
        Me.Dat18.Text = "255"
        Me.Dat18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat17
        '
        Me.Dat17.Enabled = False
        Me.Dat17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat17.Location = New System.Drawing.Point(588, 302)
        Me.Dat17.MaxLength = 3
        Me.Dat17.Name = "Dat17"
        Me.Dat17.Size = New System.Drawing.Size(42, 22)
        Me.Dat17.TabIndex = 59
        Me.Dat17.Text = "255"
        Me.Dat17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat16
        '
        Me.Dat16.Enabled = False
        Me.Dat16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat16.Location = New System.Drawing.Point(588, 274)
        Me.Dat16.MaxLength = 3
        Me.Dat16.Name = "Dat16"
        Me.Dat16.Size = New System.Drawing.Size(42, 22)
        Me.Dat16.TabIndex = 58
        Me.Dat16.Text = "255"
        Me.Dat16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat15
        '
        Me.Dat15.Enabled = False
        Me.Dat15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat15.Location = New System.Drawing.Point(588, 246)
        Me.Dat15.MaxLength = 3
        Me.Dat15.Name = "Dat15"
        Me.Dat15.Size = New System.Drawing.Size(42, 22)
        Me.Dat15.TabIndex = 57
        Me.Dat15.Text = "255"
        Me.Dat15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat14
        '
        Me.Dat14.Enabled = False
        Me.Dat14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat14.Location = New System.Drawing.Point(588, 190)
        Me.Dat14.MaxLength = 3
        Me.Dat14.Name = "Dat14"
        Me.Dat14.Size = New System.Drawing.Size(42, 22)
        Me.Dat14.TabIndex = 56
        Me.Dat14.Text = "255"
        Me.Dat14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat13
        '
        Me.Dat13.Enabled = False
        Me.Dat13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat13.Location = New System.Drawing.Point(636, 162)
        Me.Dat13.MaxLength = 3
        Me.Dat13.Name = "Dat13"
        Me.Dat13.Size = New System.Drawing.Size(42, 22)
        Me.Dat13.TabIndex = 55
        Me.Dat13.Text = "255"
        Me.Dat13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat12
        '
        Me.Dat12.Enabled = False
        Me.Dat12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat12.Location = New System.Drawing.Point(588, 162)
        Me.Dat12.MaxLength = 3
        Me.Dat12.Name = "Dat12"
        Me.Dat12.Size = New System.Drawing.Size(42, 22)
        Me.Dat12.TabIndex = 54
        Me.Dat12.Text = "255"
        Me.Dat12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat11
        '
        Me.Dat11.Enabled = False
        Me.Dat11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat11.Location = New System.Drawing.Point(588, 134)
        Me.Dat11.MaxLength = 3
        Me.Dat11.Name = "Dat11"
        Me.Dat11.Size = New System.Drawing.Size(42, 22)
        Me.Dat11.TabIndex = 53
        Me.Dat11.Text = "255"
        Me.Dat11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat10
        '
        Me.Dat10.Enabled = False
        Me.Dat10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat10.Location = New System.Drawing.Point(636, 106)
        Me.Dat10.MaxLength = 3
        Me.Dat10.Name = "Dat10"
        Me.Dat10.Size = New System.Drawing.Size(42, 22)
        Me.Dat10.TabIndex = 52
        Me.Dat10.Text = "255"
        Me.Dat10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat9
        '
        Me.Dat9.Enabled = False
        Me.Dat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat9.Location = New System.Drawing.Point(588, 106)
        Me.Dat9.MaxLength = 3
        Me.Dat9.Name = "Dat9"
        Me.Dat9.Size = New System.Drawing.Size(42, 22)
        Me.Dat9.TabIndex = 51
        Me.Dat9.Text = "255"
        Me.Dat9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat8
        '
        Me.Dat8.Enabled = False
        Me.Dat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat8.Location = New System.Drawing.Point(684, 78)
        Me.Dat8.MaxLength = 3
        Me.Dat8.Name = "Dat8"
        Me.Dat8.Size = New System.Drawing.Size(42, 22)
        Me.Dat8.TabIndex = 50
        Me.Dat8.Text = "255"
        Me.Dat8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat7
        '
        Me.Dat7.Enabled = False
        Me.Dat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat7.Location = New System.Drawing.Point(636, 78)
        Me.Dat7.MaxLength = 3
        Me.Dat7.Name = "Dat7"
        Me.Dat7.Size = New System.Drawing.Size(42, 22)
        Me.Dat7.TabIndex = 49
        Me.Dat7.Text = "255"
        Me.Dat7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat6
        '
        Me.Dat6.Enabled = False
        Me.Dat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat6.Location = New System.Drawing.Point(588, 78)
        Me.Dat6.MaxLength = 3
        Me.Dat6.Name = "Dat6"
        Me.Dat6.Size = New System.Drawing.Size(42, 22)
        Me.Dat6.TabIndex = 48
        Me.Dat6.Text = "255"
        Me.Dat6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat5
        '
        Me.Dat5.Enabled = False
        Me.Dat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat5.Location = New System.Drawing.Point(684, 50)
        Me.Dat5.MaxLength = 3
        Me.Dat5.Name = "Dat5"
        Me.Dat5.Size = New System.Drawing.Size(42, 22)
        Me.Dat5.TabIndex = 47
        Me.Dat5.Text = "255"
        Me.Dat5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat4
        '
        Me.Dat4.Enabled = False
        Me.Dat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat4.Location = New System.Drawing.Point(636, 50)
        Me.Dat4.MaxLength = 3
        Me.Dat4.Name = "Dat4"
        Me.Dat4.Size = New System.Drawing.Size(42, 22)
        Me.Dat4.TabIndex = 46
        Me.Dat4.Text = "255"
        Me.Dat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat3
        '
        Me.Dat3.Enabled = False
        Me.Dat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat3.Location = New System.Drawing.Point(588, 50)
        Me.Dat3.MaxLength = 3
        Me.Dat3.Name = "Dat3"
        Me.Dat3.Size = New System.Drawing.Size(42, 22)
        Me.Dat3.TabIndex = 45
        Me.Dat3.Text = "255"
        Me.Dat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat2
        '
        Me.Dat2.Enabled = False
        Me.Dat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat2.Location = New System.Drawing.Point(636, 22)
        Me.Dat2.MaxLength = 3
        Me.Dat2.Name = "Dat2"
        Me.Dat2.Size = New System.Drawing.Size(42, 22)
        Me.Dat2.TabIndex = 44
        Me.Dat2.Text = "255"
        Me.Dat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat1
        '
        Me.Dat1.Enabled = False
        Me.Dat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat1.Location = New System.Drawing.Point(588, 22)
        Me.Dat1.MaxLength = 3
        Me.Dat1.Name = "Dat1"
        Me.Dat1.Size = New System.Drawing.Size(42, 22)
        Me.Dat1.TabIndex = 43
        Me.Dat1.Text = "255"
        Me.Dat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(533, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(297, 15)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "Open Quick Start Quide (Internet Connection Required)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(533, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(294, 16)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "Documentation Related to this Controller: "
        '
        'Commands
        '
        Me.Commands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commands.FormattingEnabled = True
        Me.Commands.ItemHeight = 15
        Me.Commands.Location = New System.Drawing.Point(536, 161)
        Me.Commands.Name = "Commands"
        Me.Commands.Size = New System.Drawing.Size(126, 34)
        Me.Commands.TabIndex = 62
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(180, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(260, 17)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "Read-Only Information About your Controller"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 687)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(140, 13)
        Me.LinkLabel2.TabIndex = 75
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "EEPROM Quick Start Guide"
        '
        'LC1
        '
        Me.LC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LC1.Location = New System.Drawing.Point(163, 636)
        Me.LC1.Name = "LC1"
        Me.LC1.Size = New System.Drawing.Size(280, 22)
        Me.LC1.TabIndex = 106
        Me.LC1.Text = "Not Applicable to this Controller"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(68, 639)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(93, 16)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "Total Hours:"
        '
        'frmDeviceIdentification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 709)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Commands)
        Me.Controls.Add(Me.Label10)
        Me.MaximizeBox = False
        Me.Name = "frmDeviceIdentification"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Device Identification Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Invoice As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ActivationDate As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ActivationTime As System.Windows.Forms.TextBox
    Friend WithEvents SerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents SecurityStatus As System.Windows.Forms.TextBox
    Friend WithEvents FirmwareVersion As System.Windows.Forms.TextBox
    Friend WithEvents MaxBanks As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Dat16 As System.Windows.Forms.TextBox
    Friend WithEvents Dat15 As System.Windows.Forms.TextBox
    Friend WithEvents Dat14 As System.Windows.Forms.TextBox
    Friend WithEvents Dat13 As System.Windows.Forms.TextBox
    Friend WithEvents Dat12 As System.Windows.Forms.TextBox
    Friend WithEvents Dat11 As System.Windows.Forms.TextBox
    Friend WithEvents Dat10 As System.Windows.Forms.TextBox
    Friend WithEvents Dat9 As System.Windows.Forms.TextBox
    Friend WithEvents Dat8 As System.Windows.Forms.TextBox
    Friend WithEvents Dat7 As System.Windows.Forms.TextBox
    Friend WithEvents Dat6 As System.Windows.Forms.TextBox
    Friend WithEvents Dat5 As System.Windows.Forms.TextBox
    Friend WithEvents Dat4 As System.Windows.Forms.TextBox
    Friend WithEvents Dat3 As System.Windows.Forms.TextBox
    Friend WithEvents Dat2 As System.Windows.Forms.TextBox
    Friend WithEvents Dat1 As System.Windows.Forms.TextBox
    Friend WithEvents Dat19 As System.Windows.Forms.TextBox
    Friend WithEvents Dat18 As System.Windows.Forms.TextBox
    Friend WithEvents Dat17 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Commands As System.Windows.Forms.ListBox
    Friend WithEvents FirmwareYear As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Dat21 As System.Windows.Forms.TextBox
    Friend WithEvents Dat20 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Dat22 As System.Windows.Forms.TextBox
    Friend WithEvents Electrical As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents I2CPorts As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Dat23 As System.Windows.Forms.TextBox
    Friend WithEvents SonarSensors As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LC1 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label

End Class
