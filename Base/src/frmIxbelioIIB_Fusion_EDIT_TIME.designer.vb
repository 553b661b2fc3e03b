<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIxbelioIIB_Fusion_EDIT_TIME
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
        Me.CancelTest = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.ReadCal = New System.Windows.Forms.Button()
        Me.StoreCal = New System.Windows.Forms.Button()
        Me.TestCal1 = New System.Windows.Forms.Button()
        Me.TestCal2 = New System.Windows.Forms.Button()
        Me.TestCal3 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TimeCalSlider = New System.Windows.Forms.HScrollBar()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lbSetTimeSecond = New System.Windows.Forms.Label()
        Me.cmbSetTimeWeekDay = New System.Windows.Forms.ComboBox()
        Me.cmbSetTimeMonth = New System.Windows.Forms.ComboBox()
        Me.lbSetTimeMinute = New System.Windows.Forms.Label()
        Me.txtSecond = New System.Windows.Forms.TextBox()
        Me.txtMinute = New System.Windows.Forms.TextBox()
        Me.lbSetTimeHour = New System.Windows.Forms.Label()
        Me.txtHour = New System.Windows.Forms.TextBox()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.txtDay = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btnSyncWithPC = New System.Windows.Forms.Button()
        Me.btnSetTime = New System.Windows.Forms.Button()
        Me.lbSetTimeDayOfWeek = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbSetTimeYear = New System.Windows.Forms.Label()
        Me.lbSetTimeDayOfMonth = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbSetTimeMonth = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lbCurrentTime = New System.Windows.Forms.Label()
        Me.timerUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BatteryCharger = New System.Windows.Forms.GroupBox()
        Me.ChargeLevel = New System.Windows.Forms.ComboBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox15.SuspendLayout()
        Me.BatteryCharger.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.lbSetTimeSecond)
        Me.GroupBox15.Controls.Add(Me.cmbSetTimeWeekDay)
        Me.GroupBox15.Controls.Add(Me.cmbSetTimeMonth)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeMinute)
        Me.GroupBox15.Controls.Add(Me.txtSecond)
        Me.GroupBox15.Controls.Add(Me.txtMinute)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeHour)
        Me.GroupBox15.Controls.Add(Me.txtHour)
        Me.GroupBox15.Controls.Add(Me.txtYear)
        Me.GroupBox15.Controls.Add(Me.txtDay)
        Me.GroupBox15.Controls.Add(Me.Label30)
        Me.GroupBox15.Controls.Add(Me.btnSyncWithPC)
        Me.GroupBox15.Controls.Add(Me.btnSetTime)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeDayOfWeek)
        Me.GroupBox15.Controls.Add(Me.Label21)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeYear)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeDayOfMonth)
        Me.GroupBox15.Controls.Add(Me.Label25)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeMonth)
        Me.GroupBox15.Controls.Add(Me.Label20)
        Me.GroupBox15.Controls.Add(Me.Label32)
        Me.GroupBox15.Controls.Add(Me.Label19)
        Me.GroupBox15.Controls.Add(Me.Label31)
        Me.GroupBox15.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(389, 244)
        Me.GroupBox15.TabIndex = 7
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Current Time:                      New Time:"
        '
        'lbSetTimeSecond
        '
        Me.lbSetTimeSecond.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeSecond.Location = New System.Drawing.Point(107, 179)
        Me.lbSetTimeSecond.Name = "lbSetTimeSecond"
        Me.lbSetTimeSecond.Size = New System.Drawing.Size(40, 22)
        Me.lbSetTimeSecond.TabIndex = 25
        Me.lbSetTimeSecond.Text = "00"
        Me.lbSetTimeSecond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbSetTimeWeekDay
        '
        Me.cmbSetTimeWeekDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSetTimeWeekDay.FormattingEnabled = True
        Me.cmbSetTimeWeekDay.Items.AddRange(New Object() {"SUN", "MON", "TUE", "WED", "THU", "FRI", "SAT"})
        Me.cmbSetTimeWeekDay.Location = New System.Drawing.Point(155, 106)
        Me.cmbSetTimeWeekDay.Name = "cmbSetTimeWeekDay"
        Me.cmbSetTimeWeekDay.Size = New System.Drawing.Size(93, 21)
        Me.cmbSetTimeWeekDay.TabIndex = 10
        Me.cmbSetTimeWeekDay.Text = "SUN"
        '
        'cmbSetTimeMonth
        '
        Me.cmbSetTimeMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSetTimeMonth.FormattingEnabled = True
        Me.cmbSetTimeMonth.Items.AddRange(New Object() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"})
        Me.cmbSetTimeMonth.Location = New System.Drawing.Point(155, 57)
        Me.cmbSetTimeMonth.Name = "cmbSetTimeMonth"
        Me.cmbSetTimeMonth.Size = New System.Drawing.Size(93, 21)
        Me.cmbSetTimeMonth.TabIndex = 8
        Me.cmbSetTimeMonth.Text = "JAN"
        '
        'lbSetTimeMinute
        '
        Me.lbSetTimeMinute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeMinute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeMinute.Location = New System.Drawing.Point(107, 156)
        Me.lbSetTimeMinute.Name = "lbSetTimeMinute"
        Me.lbSetTimeMinute.Size = New System.Drawing.Size(40, 22)
        Me.lbSetTimeMinute.TabIndex = 24
        Me.lbSetTimeMinute.Text = "00"
        Me.lbSetTimeMinute.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSecond
        '
        Me.txtSecond.Location = New System.Drawing.Point(155, 178)
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(93, 20)
        Me.txtSecond.TabIndex = 21
        '
        'txtMinute
        '
        Me.txtMinute.Location = New System.Drawing.Point(155, 155)
        Me.txtMinute.Name = "txtMinute"
        Me.txtMinute.Size = New System.Drawing.Size(93, 20)
        Me.txtMinute.TabIndex = 20
        '
        'lbSetTimeHour
        '
        Me.lbSetTimeHour.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeHour.Location = New System.Drawing.Point(107, 134)
        Me.lbSetTimeHour.Name = "lbSetTimeHour"
        Me.lbSetTimeHour.Size = New System.Drawing.Size(40, 22)
        Me.lbSetTimeHour.TabIndex = 23
        Me.lbSetTimeHour.Text = "01"
        Me.lbSetTimeHour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtHour
        '
        Me.txtHour.Location = New System.Drawing.Point(155, 132)
        Me.txtHour.Name = "txtHour"
        Me.txtHour.Size = New System.Drawing.Size(93, 20)
        Me.txtHour.TabIndex = 17
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(155, 34)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(93, 20)
        Me.txtYear.TabIndex = 9
        '
        'txtDay
        '
        Me.txtDay.Location = New System.Drawing.Point(155, 83)
        Me.txtDay.Name = "txtDay"
        Me.txtDay.Size = New System.Drawing.Size(93, 20)
        Me.txtDay.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(254, 177)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 16)
        Me.Label30.TabIndex = 22
        Me.Label30.Text = "Second"
        '
        'btnSyncWithPC
        '
        Me.btnSyncWithPC.Location = New System.Drawing.Point(8, 205)
        Me.btnSyncWithPC.Name = "btnSyncWithPC"
        Me.btnSyncWithPC.Size = New System.Drawing.Size(141, 27)
        Me.btnSyncWithPC.TabIndex = 5
        Me.btnSyncWithPC.Text = "Sync Time with PC Time"
        Me.btnSyncWithPC.UseVisualStyleBackColor = True
        '
        'btnSetTime
        '
        Me.btnSetTime.Location = New System.Drawing.Point(155, 205)
        Me.btnSetTime.Name = "btnSetTime"
        Me.btnSetTime.Size = New System.Drawing.Size(140, 27)
        Me.btnSetTime.TabIndex = 5
        Me.btnSetTime.Text = "Set Time Manually"
        Me.btnSetTime.UseVisualStyleBackColor = True
        '
        'lbSetTimeDayOfWeek
        '
        Me.lbSetTimeDayOfWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeDayOfWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeDayOfWeek.Location = New System.Drawing.Point(90, 109)
        Me.lbSetTimeDayOfWeek.Name = "lbSetTimeDayOfWeek"
        Me.lbSetTimeDayOfWeek.Size = New System.Drawing.Size(57, 22)
        Me.lbSetTimeDayOfWeek.TabIndex = 16
        Me.lbSetTimeDayOfWeek.Text = "Sun"
        Me.lbSetTimeDayOfWeek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(254, 36)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 16)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Year"
        '
        'lbSetTimeYear
        '
        Me.lbSetTimeYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeYear.Location = New System.Drawing.Point(94, 36)
        Me.lbSetTimeYear.Name = "lbSetTimeYear"
        Me.lbSetTimeYear.Size = New System.Drawing.Size(53, 22)
        Me.lbSetTimeYear.TabIndex = 13
        Me.lbSetTimeYear.Text = "2009"
        Me.lbSetTimeYear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbSetTimeDayOfMonth
        '
        Me.lbSetTimeDayOfMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeDayOfMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeDayOfMonth.Location = New System.Drawing.Point(107, 86)
        Me.lbSetTimeDayOfMonth.Name = "lbSetTimeDayOfMonth"
        Me.lbSetTimeDayOfMonth.Size = New System.Drawing.Size(40, 22)
        Me.lbSetTimeDayOfMonth.TabIndex = 12
        Me.lbSetTimeDayOfMonth.Text = "01"
        Me.lbSetTimeDayOfMonth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(254, 107)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 16)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Week Day"
        '
        'lbSetTimeMonth
        '
        Me.lbSetTimeMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeMonth.Location = New System.Drawing.Point(94, 61)
        Me.lbSetTimeMonth.Name = "lbSetTimeMonth"
        Me.lbSetTimeMonth.Size = New System.Drawing.Size(53, 22)
        Me.lbSetTimeMonth.TabIndex = 11
        Me.lbSetTimeMonth.Text = "12"
        Me.lbSetTimeMonth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(254, 84)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 16)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Day"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(254, 131)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 16)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "Hour"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(254, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 16)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Month"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(254, 154)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 16)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "Minute"
        '
        'lbCurrentTime
        '
        Me.lbCurrentTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbCurrentTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCurrentTime.Location = New System.Drawing.Point(6, 22)
        Me.lbCurrentTime.Name = "lbCurrentTime"
        Me.lbCurrentTime.Size = New System.Drawing.Size(139, 29)
        Me.lbCurrentTime.TabIndex = 26
        Me.lbCurrentTime.Text = "00:00:00 PM"
        Me.lbCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'timerUpdateTimer
        '
        Me.timerUpdateTimer.Interval = 800
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(63, 406)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(214, 52)
        Me.btnChangeMode.TabIndex = 75
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "rte"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Relay Timer Events(*.rte)|*.rte"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "rte"
        Me.SaveFileDialog1.FileName = "event"
        Me.SaveFileDialog1.Filter = "Relay Timer Events(*.rte)|*.rte"
        '
        'BatteryCharger
        '
        Me.BatteryCharger.Controls.Add(Me.ChargeLevel)
        Me.BatteryCharger.Location = New System.Drawing.Point(12, 262)
        Me.BatteryCharger.Name = "BatteryCharger"
        Me.BatteryCharger.Size = New System.Drawing.Size(232, 57)
        Me.BatteryCharger.TabIndex = 14
        Me.BatteryCharger.TabStop = False
        Me.BatteryCharger.Text = "Battery Charge Level:"
        '
        'ChargeLevel
        '
        Me.ChargeLevel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChargeLevel.FormattingEnabled = True
        Me.ChargeLevel.Items.AddRange(New Object() {"0 = Battery Charger OFF", "1 = Lowest Charge Level", "2 = Low Charge Level", "3 = Medium Charge Level", "4 = Medium High Charge Level", "5 = High Charge Level", "6 = Highest Charge Level"})
        Me.ChargeLevel.Location = New System.Drawing.Point(6, 22)
        Me.ChargeLevel.Name = "ChargeLevel"
        Me.ChargeLevel.Size = New System.Drawing.Size(219, 21)
        Me.ChargeLevel.TabIndex = 14
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label7)
        Me.GroupBox23.Controls.Add(Me.Label4)
        Me.GroupBox23.Controls.Add(Me.Label6)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(12, 610)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(995, 106)
        Me.GroupBox23.TabIndex = 103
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
        Me.CMD_Description.Size = New System.Drawing.Size(908, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(26, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 15)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Method"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 15)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Receive"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(908, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(908, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(908, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 723)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(160, 13)
        Me.LinkLabel1.TabIndex = 457
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Ixbelio Series Quick Start Guide"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 322)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(162, 13)
        Me.LinkLabel2.TabIndex = 458
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Fusion Ixbelio Quick Start Guide"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lbCurrentTime)
        Me.GroupBox5.Location = New System.Drawing.Point(250, 262)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(151, 57)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ixbelio Clock Time:"
        '
        'frmIxbelioIIB_Fusion_EDIT_TIME
        '
        Me.ClientSize = New System.Drawing.Size(410, 346)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.BatteryCharger)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.GroupBox15)
        Me.Name = "frmIxbelioIIB_Fusion_EDIT_TIME"
        Me.Text = "Fusion Ixbelio TLEE Clock"
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.BatteryCharger.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents StoreCal As System.Windows.Forms.Button
    Friend WithEvents ReadCal As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TimeCalSlider As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TestCal3 As System.Windows.Forms.Button
    Friend WithEvents TestCal2 As System.Windows.Forms.Button
    Friend WithEvents TestCal1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CancelTest As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents lbCurrentTime As System.Windows.Forms.Label
    Friend WithEvents lbSetTimeSecond As System.Windows.Forms.Label
    Friend WithEvents lbSetTimeMinute As System.Windows.Forms.Label
    Friend WithEvents lbSetTimeHour As System.Windows.Forms.Label
    Friend WithEvents cmbSetTimeWeekDay As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cmbSetTimeMonth As System.Windows.Forms.ComboBox
    Friend WithEvents txtSecond As System.Windows.Forms.TextBox
    Friend WithEvents txtMinute As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtHour As System.Windows.Forms.TextBox
    Friend WithEvents lbSetTimeDayOfWeek As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lbSetTimeYear As System.Windows.Forms.Label
    Friend WithEvents lbSetTimeDayOfMonth As System.Windows.Forms.Label
    Friend WithEvents lbSetTimeMonth As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtYear As System.Windows.Forms.TextBox
    Friend WithEvents txtDay As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnSyncWithPC As System.Windows.Forms.Button
    Friend WithEvents btnSetTime As System.Windows.Forms.Button
    Friend WithEvents timerUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    Friend WithEvents BatteryCharger As System.Windows.Forms.GroupBox
    Friend WithEvents ChargeLevel As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox

End Class
