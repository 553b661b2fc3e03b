Partial Class frmIxbelioIIB
    Inherits System.Windows.Forms.Form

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
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ShowStatus = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnTestEvent = New System.Windows.Forms.Button()
        Me.labelEventCount = New System.Windows.Forms.Label()
        Me.DSTClear = New System.Windows.Forms.Button()
        Me.lstTimerEvent = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AddDST = New System.Windows.Forms.Button()
        Me.btnTimerSave = New System.Windows.Forms.Button()
        Me.btnTimerLoad = New System.Windows.Forms.Button()
        Me.btnCopyEvent = New System.Windows.Forms.Button()
        Me.btnClearEvents = New System.Windows.Forms.Button()
        Me.btnDeleteEvent = New System.Windows.Forms.Button()
        Me.btnAddEvent = New System.Windows.Forms.Button()
        Me.btnSortEvent = New System.Windows.Forms.Button()
        Me.groupCurrentEvent = New System.Windows.Forms.GroupBox()
        Me.txtEventDescription = New System.Windows.Forms.TextBox()
        Me.lbEventNumber = New System.Windows.Forms.Label()
        Me.chkEventActive = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lbSetTimeSecond = New System.Windows.Forms.Label()
        Me.lbSetTimeMinute = New System.Windows.Forms.Label()
        Me.lbSetTimeHour = New System.Windows.Forms.Label()
        Me.cmbSetTimeWeekDay = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cmbSetTimeMonth = New System.Windows.Forms.ComboBox()
        Me.txtSecond = New System.Windows.Forms.TextBox()
        Me.txtMinute = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtHour = New System.Windows.Forms.TextBox()
        Me.lbSetTimeDayOfWeek = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbSetTimeYear = New System.Windows.Forms.Label()
        Me.lbSetTimeDayOfMonth = New System.Windows.Forms.Label()
        Me.lbSetTimeMonth = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.txtDay = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnSyncWithPC = New System.Windows.Forms.Button()
        Me.btnSetTime = New System.Windows.Forms.Button()
        Me.lbCurrentTime = New System.Windows.Forms.Label()
        Me.groupEventToTrigger = New System.Windows.Forms.GroupBox()
        Me.Warning = New System.Windows.Forms.TextBox()
        Me.lbMatching = New System.Windows.Forms.Label()
        Me.cmbMatching = New System.Windows.Forms.ComboBox()
        Me.SaveBar = New System.Windows.Forms.ProgressBar()
        Me.lbSelectRelay = New System.Windows.Forms.Label()
        Me.lbSelectBank = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmbRelay = New System.Windows.Forms.ComboBox()
        Me.cmbBank = New System.Windows.Forms.ComboBox()
        Me.cmbEvent = New System.Windows.Forms.ComboBox()
        Me.groupSelectTimerEvent = New System.Windows.Forms.GroupBox()
        Me.cmbSecond = New System.Windows.Forms.ComboBox()
        Me.cmbMinute = New System.Windows.Forms.ComboBox()
        Me.cmbHour = New System.Windows.Forms.ComboBox()
        Me.cmbWeekday = New System.Windows.Forms.ComboBox()
        Me.cmbDay = New System.Windows.Forms.ComboBox()
        Me.cmbMonth = New System.Windows.Forms.ComboBox()
        Me.cmbYear = New System.Windows.Forms.ComboBox()
        Me.chkYear = New System.Windows.Forms.CheckBox()
        Me.chkWeekday = New System.Windows.Forms.CheckBox()
        Me.chkDay = New System.Windows.Forms.CheckBox()
        Me.chkMonth = New System.Windows.Forms.CheckBox()
        Me.chkSecond = New System.Windows.Forms.CheckBox()
        Me.chkMinute = New System.Windows.Forms.CheckBox()
        Me.chkHour = New System.Windows.Forms.CheckBox()
        Me.CheckBoxReboot = New System.Windows.Forms.CheckBox()
        Me.MoveToTop = New System.Windows.Forms.Button()
        Me.MoveToBottom = New System.Windows.Forms.Button()
        Me.btnMoveDown = New System.Windows.Forms.Button()
        Me.btnMoveUp = New System.Windows.Forms.Button()
        Me.btnTimeCompensation = New System.Windows.Forms.Button()
        Me.btnMidnightBackupBuffer = New System.Windows.Forms.Button()
        Me.timerUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BatteryCharger = New System.Windows.Forms.GroupBox()
        Me.ChargeLevel = New System.Windows.Forms.ComboBox()
        Me.RebootNow = New System.Windows.Forms.Button()
        Me.EraseEvents = New System.Windows.Forms.Button()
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
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox11.SuspendLayout()
        Me.groupCurrentEvent.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.groupEventToTrigger.SuspendLayout()
        Me.groupSelectTimerEvent.SuspendLayout()
        Me.BatteryCharger.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ShowStatus)
        Me.GroupBox11.Controls.Add(Me.Label3)
        Me.GroupBox11.Controls.Add(Me.btnTestEvent)
        Me.GroupBox11.Controls.Add(Me.labelEventCount)
        Me.GroupBox11.Controls.Add(Me.DSTClear)
        Me.GroupBox11.Controls.Add(Me.lstTimerEvent)
        Me.GroupBox11.Controls.Add(Me.AddDST)
        Me.GroupBox11.Controls.Add(Me.btnTimerSave)
        Me.GroupBox11.Controls.Add(Me.btnTimerLoad)
        Me.GroupBox11.Controls.Add(Me.btnCopyEvent)
        Me.GroupBox11.Controls.Add(Me.btnClearEvents)
        Me.GroupBox11.Controls.Add(Me.btnDeleteEvent)
        Me.GroupBox11.Controls.Add(Me.btnAddEvent)
        Me.GroupBox11.Controls.Add(Me.btnSortEvent)
        Me.GroupBox11.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(264, 551)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Time Event Builder"
        '
        'ShowStatus
        '
        Me.ShowStatus.Location = New System.Drawing.Point(144, 404)
        Me.ShowStatus.Name = "ShowStatus"
        Me.ShowStatus.Size = New System.Drawing.Size(114, 27)
        Me.ShowStatus.TabIndex = 77
        Me.ShowStatus.Text = "Show Status"
        Me.ShowStatus.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(10, 434)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Changes Clock Time to Trigger Event"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTestEvent
        '
        Me.btnTestEvent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestEvent.Location = New System.Drawing.Point(3, 404)
        Me.btnTestEvent.Name = "btnTestEvent"
        Me.btnTestEvent.Size = New System.Drawing.Size(135, 27)
        Me.btnTestEvent.TabIndex = 12
        Me.btnTestEvent.Text = "Test Selected Event"
        Me.btnTestEvent.UseVisualStyleBackColor = False
        '
        'labelEventCount
        '
        Me.labelEventCount.AutoSize = True
        Me.labelEventCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.labelEventCount.Location = New System.Drawing.Point(126, 0)
        Me.labelEventCount.Name = "labelEventCount"
        Me.labelEventCount.Size = New System.Drawing.Size(82, 13)
        Me.labelEventCount.TabIndex = 11
        Me.labelEventCount.Text = "0 Events in List."
        '
        'DSTClear
        '
        Me.DSTClear.Location = New System.Drawing.Point(92, 515)
        Me.DSTClear.Name = "DSTClear"
        Me.DSTClear.Size = New System.Drawing.Size(81, 25)
        Me.DSTClear.TabIndex = 10
        Me.DSTClear.Text = "DST Clear"
        Me.DSTClear.UseVisualStyleBackColor = True
        '
        'lstTimerEvent
        '
        Me.lstTimerEvent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstTimerEvent.FullRowSelect = True
        Me.lstTimerEvent.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstTimerEvent.HideSelection = False
        Me.lstTimerEvent.Location = New System.Drawing.Point(5, 19)
        Me.lstTimerEvent.MultiSelect = False
        Me.lstTimerEvent.Name = "lstTimerEvent"
        Me.lstTimerEvent.Size = New System.Drawing.Size(254, 379)
        Me.lstTimerEvent.TabIndex = 9
        Me.lstTimerEvent.UseCompatibleStateImageBehavior = False
        Me.lstTimerEvent.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Event"
        Me.ColumnHeader1.Width = 250
        '
        'AddDST
        '
        Me.AddDST.Location = New System.Drawing.Point(92, 487)
        Me.AddDST.Name = "AddDST"
        Me.AddDST.Size = New System.Drawing.Size(81, 25)
        Me.AddDST.TabIndex = 6
        Me.AddDST.Text = "DST Events"
        Me.AddDST.UseVisualStyleBackColor = True
        '
        'btnTimerSave
        '
        Me.btnTimerSave.Location = New System.Drawing.Point(177, 515)
        Me.btnTimerSave.Name = "btnTimerSave"
        Me.btnTimerSave.Size = New System.Drawing.Size(78, 25)
        Me.btnTimerSave.TabIndex = 3
        Me.btnTimerSave.Text = "Save"
        Me.btnTimerSave.UseVisualStyleBackColor = True
        '
        'btnTimerLoad
        '
        Me.btnTimerLoad.Location = New System.Drawing.Point(177, 487)
        Me.btnTimerLoad.Name = "btnTimerLoad"
        Me.btnTimerLoad.Size = New System.Drawing.Size(79, 25)
        Me.btnTimerLoad.TabIndex = 3
        Me.btnTimerLoad.Text = "Load"
        Me.btnTimerLoad.UseVisualStyleBackColor = True
        '
        'btnCopyEvent
        '
        Me.btnCopyEvent.Location = New System.Drawing.Point(92, 458)
        Me.btnCopyEvent.Name = "btnCopyEvent"
        Me.btnCopyEvent.Size = New System.Drawing.Size(81, 25)
        Me.btnCopyEvent.TabIndex = 3
        Me.btnCopyEvent.Text = "Copy Event"
        Me.btnCopyEvent.UseVisualStyleBackColor = True
        '
        'btnClearEvents
        '
        Me.btnClearEvents.Location = New System.Drawing.Point(8, 515)
        Me.btnClearEvents.Name = "btnClearEvents"
        Me.btnClearEvents.Size = New System.Drawing.Size(79, 25)
        Me.btnClearEvents.TabIndex = 2
        Me.btnClearEvents.Text = "Clear Events"
        Me.btnClearEvents.UseVisualStyleBackColor = True
        '
        'btnDeleteEvent
        '
        Me.btnDeleteEvent.Location = New System.Drawing.Point(8, 487)
        Me.btnDeleteEvent.Name = "btnDeleteEvent"
        Me.btnDeleteEvent.Size = New System.Drawing.Size(79, 25)
        Me.btnDeleteEvent.TabIndex = 2
        Me.btnDeleteEvent.Text = "Delete Event"
        Me.btnDeleteEvent.UseVisualStyleBackColor = True
        '
        'btnAddEvent
        '
        Me.btnAddEvent.Location = New System.Drawing.Point(7, 458)
        Me.btnAddEvent.Name = "btnAddEvent"
        Me.btnAddEvent.Size = New System.Drawing.Size(79, 25)
        Me.btnAddEvent.TabIndex = 1
        Me.btnAddEvent.Text = "Add Event"
        Me.btnAddEvent.UseVisualStyleBackColor = True
        '
        'btnSortEvent
        '
        Me.btnSortEvent.Location = New System.Drawing.Point(178, 458)
        Me.btnSortEvent.Name = "btnSortEvent"
        Me.btnSortEvent.Size = New System.Drawing.Size(80, 25)
        Me.btnSortEvent.TabIndex = 1
        Me.btnSortEvent.Text = "Sort Events"
        Me.btnSortEvent.UseVisualStyleBackColor = True
        '
        'groupCurrentEvent
        '
        Me.groupCurrentEvent.Controls.Add(Me.txtEventDescription)
        Me.groupCurrentEvent.Controls.Add(Me.lbEventNumber)
        Me.groupCurrentEvent.Controls.Add(Me.chkEventActive)
        Me.groupCurrentEvent.Location = New System.Drawing.Point(282, 12)
        Me.groupCurrentEvent.Name = "groupCurrentEvent"
        Me.groupCurrentEvent.Size = New System.Drawing.Size(788, 41)
        Me.groupCurrentEvent.TabIndex = 2
        Me.groupCurrentEvent.TabStop = False
        Me.groupCurrentEvent.Text = "You are Currently Editing Event:"
        '
        'txtEventDescription
        '
        Me.txtEventDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEventDescription.Location = New System.Drawing.Point(243, 14)
        Me.txtEventDescription.Name = "txtEventDescription"
        Me.txtEventDescription.Size = New System.Drawing.Size(539, 19)
        Me.txtEventDescription.TabIndex = 2
        Me.txtEventDescription.Text = "Activate Relay at 9:00AM"
        '
        'lbEventNumber
        '
        Me.lbEventNumber.AutoSize = True
        Me.lbEventNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEventNumber.Location = New System.Drawing.Point(6, 16)
        Me.lbEventNumber.Name = "lbEventNumber"
        Me.lbEventNumber.Size = New System.Drawing.Size(40, 16)
        Me.lbEventNumber.TabIndex = 4
        Me.lbEventNumber.Text = "0001"
        '
        'chkEventActive
        '
        Me.chkEventActive.AutoSize = True
        Me.chkEventActive.Checked = True
        Me.chkEventActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEventActive.Location = New System.Drawing.Point(64, 16)
        Me.chkEventActive.Name = "chkEventActive"
        Me.chkEventActive.Size = New System.Drawing.Size(97, 17)
        Me.chkEventActive.TabIndex = 0
        Me.chkEventActive.Text = "Event is Active"
        Me.chkEventActive.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.lbSetTimeSecond)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeMinute)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeHour)
        Me.GroupBox15.Controls.Add(Me.cmbSetTimeWeekDay)
        Me.GroupBox15.Controls.Add(Me.Label30)
        Me.GroupBox15.Controls.Add(Me.cmbSetTimeMonth)
        Me.GroupBox15.Controls.Add(Me.txtSecond)
        Me.GroupBox15.Controls.Add(Me.txtMinute)
        Me.GroupBox15.Controls.Add(Me.Label31)
        Me.GroupBox15.Controls.Add(Me.Label32)
        Me.GroupBox15.Controls.Add(Me.txtHour)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeDayOfWeek)
        Me.GroupBox15.Controls.Add(Me.Label25)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeYear)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeDayOfMonth)
        Me.GroupBox15.Controls.Add(Me.lbSetTimeMonth)
        Me.GroupBox15.Controls.Add(Me.Label21)
        Me.GroupBox15.Controls.Add(Me.txtYear)
        Me.GroupBox15.Controls.Add(Me.txtDay)
        Me.GroupBox15.Controls.Add(Me.Label20)
        Me.GroupBox15.Controls.Add(Me.Label19)
        Me.GroupBox15.Controls.Add(Me.btnSyncWithPC)
        Me.GroupBox15.Controls.Add(Me.btnSetTime)
        Me.GroupBox15.Location = New System.Drawing.Point(805, 56)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(265, 204)
        Me.GroupBox15.TabIndex = 7
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Current Time:                               New Time:"
        '
        'lbSetTimeSecond
        '
        Me.lbSetTimeSecond.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeSecond.Location = New System.Drawing.Point(136, 155)
        Me.lbSetTimeSecond.Name = "lbSetTimeSecond"
        Me.lbSetTimeSecond.Size = New System.Drawing.Size(24, 16)
        Me.lbSetTimeSecond.TabIndex = 25
        Me.lbSetTimeSecond.Text = "00"
        Me.lbSetTimeSecond.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbSetTimeMinute
        '
        Me.lbSetTimeMinute.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeMinute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeMinute.Location = New System.Drawing.Point(136, 132)
        Me.lbSetTimeMinute.Name = "lbSetTimeMinute"
        Me.lbSetTimeMinute.Size = New System.Drawing.Size(24, 16)
        Me.lbSetTimeMinute.TabIndex = 24
        Me.lbSetTimeMinute.Text = "00"
        Me.lbSetTimeMinute.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbSetTimeHour
        '
        Me.lbSetTimeHour.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeHour.Location = New System.Drawing.Point(136, 109)
        Me.lbSetTimeHour.Name = "lbSetTimeHour"
        Me.lbSetTimeHour.Size = New System.Drawing.Size(24, 16)
        Me.lbSetTimeHour.TabIndex = 23
        Me.lbSetTimeHour.Text = "01"
        Me.lbSetTimeHour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbSetTimeWeekDay
        '
        Me.cmbSetTimeWeekDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSetTimeWeekDay.FormattingEnabled = True
        Me.cmbSetTimeWeekDay.Items.AddRange(New Object() {"SUN", "MON", "TUE", "WED", "THU", "FRI", "SAT"})
        Me.cmbSetTimeWeekDay.Location = New System.Drawing.Point(166, 84)
        Me.cmbSetTimeWeekDay.Name = "cmbSetTimeWeekDay"
        Me.cmbSetTimeWeekDay.Size = New System.Drawing.Size(93, 21)
        Me.cmbSetTimeWeekDay.TabIndex = 10
        Me.cmbSetTimeWeekDay.Text = "SUN"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 155)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 16)
        Me.Label30.TabIndex = 22
        Me.Label30.Text = "Second"
        '
        'cmbSetTimeMonth
        '
        Me.cmbSetTimeMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSetTimeMonth.FormattingEnabled = True
        Me.cmbSetTimeMonth.Items.AddRange(New Object() {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"})
        Me.cmbSetTimeMonth.Location = New System.Drawing.Point(166, 36)
        Me.cmbSetTimeMonth.Name = "cmbSetTimeMonth"
        Me.cmbSetTimeMonth.Size = New System.Drawing.Size(93, 21)
        Me.cmbSetTimeMonth.TabIndex = 8
        Me.cmbSetTimeMonth.Text = "JAN"
        '
        'txtSecond
        '
        Me.txtSecond.Location = New System.Drawing.Point(166, 154)
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(93, 20)
        Me.txtSecond.TabIndex = 21
        '
        'txtMinute
        '
        Me.txtMinute.Location = New System.Drawing.Point(166, 131)
        Me.txtMinute.Name = "txtMinute"
        Me.txtMinute.Size = New System.Drawing.Size(93, 20)
        Me.txtMinute.TabIndex = 20
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 132)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 16)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "Minute"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 109)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 16)
        Me.Label32.TabIndex = 18
        Me.Label32.Text = "Hour"
        '
        'txtHour
        '
        Me.txtHour.Location = New System.Drawing.Point(166, 108)
        Me.txtHour.Name = "txtHour"
        Me.txtHour.Size = New System.Drawing.Size(93, 20)
        Me.txtHour.TabIndex = 17
        '
        'lbSetTimeDayOfWeek
        '
        Me.lbSetTimeDayOfWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeDayOfWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeDayOfWeek.Location = New System.Drawing.Point(103, 85)
        Me.lbSetTimeDayOfWeek.Name = "lbSetTimeDayOfWeek"
        Me.lbSetTimeDayOfWeek.Size = New System.Drawing.Size(57, 16)
        Me.lbSetTimeDayOfWeek.TabIndex = 16
        Me.lbSetTimeDayOfWeek.Text = "Sun"
        Me.lbSetTimeDayOfWeek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 16)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Week Day"
        '
        'lbSetTimeYear
        '
        Me.lbSetTimeYear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeYear.Location = New System.Drawing.Point(120, 15)
        Me.lbSetTimeYear.Name = "lbSetTimeYear"
        Me.lbSetTimeYear.Size = New System.Drawing.Size(40, 16)
        Me.lbSetTimeYear.TabIndex = 13
        Me.lbSetTimeYear.Text = "2009"
        Me.lbSetTimeYear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbSetTimeDayOfMonth
        '
        Me.lbSetTimeDayOfMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeDayOfMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeDayOfMonth.Location = New System.Drawing.Point(136, 62)
        Me.lbSetTimeDayOfMonth.Name = "lbSetTimeDayOfMonth"
        Me.lbSetTimeDayOfMonth.Size = New System.Drawing.Size(24, 16)
        Me.lbSetTimeDayOfMonth.TabIndex = 12
        Me.lbSetTimeDayOfMonth.Text = "01"
        Me.lbSetTimeDayOfMonth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbSetTimeMonth
        '
        Me.lbSetTimeMonth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbSetTimeMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSetTimeMonth.Location = New System.Drawing.Point(107, 37)
        Me.lbSetTimeMonth.Name = "lbSetTimeMonth"
        Me.lbSetTimeMonth.Size = New System.Drawing.Size(53, 16)
        Me.lbSetTimeMonth.TabIndex = 11
        Me.lbSetTimeMonth.Text = "12"
        Me.lbSetTimeMonth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 16)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Year"
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(166, 13)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(93, 20)
        Me.txtYear.TabIndex = 9
        '
        'txtDay
        '
        Me.txtDay.Location = New System.Drawing.Point(166, 61)
        Me.txtDay.Name = "txtDay"
        Me.txtDay.Size = New System.Drawing.Size(93, 20)
        Me.txtDay.TabIndex = 8
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 62)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(36, 16)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Day"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 37)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 16)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "Month"
        '
        'btnSyncWithPC
        '
        Me.btnSyncWithPC.Location = New System.Drawing.Point(6, 176)
        Me.btnSyncWithPC.Name = "btnSyncWithPC"
        Me.btnSyncWithPC.Size = New System.Drawing.Size(141, 25)
        Me.btnSyncWithPC.TabIndex = 5
        Me.btnSyncWithPC.Text = "Sync Time with PC Time"
        Me.btnSyncWithPC.UseVisualStyleBackColor = True
        '
        'btnSetTime
        '
        Me.btnSetTime.Location = New System.Drawing.Point(153, 176)
        Me.btnSetTime.Name = "btnSetTime"
        Me.btnSetTime.Size = New System.Drawing.Size(106, 25)
        Me.btnSetTime.TabIndex = 5
        Me.btnSetTime.Text = "Set Time Manually"
        Me.btnSetTime.UseVisualStyleBackColor = True
        '
        'lbCurrentTime
        '
        Me.lbCurrentTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCurrentTime.Location = New System.Drawing.Point(598, 499)
        Me.lbCurrentTime.Name = "lbCurrentTime"
        Me.lbCurrentTime.Size = New System.Drawing.Size(230, 52)
        Me.lbCurrentTime.TabIndex = 26
        Me.lbCurrentTime.Text = "00:00:00"
        Me.lbCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groupEventToTrigger
        '
        Me.groupEventToTrigger.Controls.Add(Me.Warning)
        Me.groupEventToTrigger.Controls.Add(Me.lbMatching)
        Me.groupEventToTrigger.Controls.Add(Me.cmbMatching)
        Me.groupEventToTrigger.Controls.Add(Me.SaveBar)
        Me.groupEventToTrigger.Controls.Add(Me.lbSelectRelay)
        Me.groupEventToTrigger.Controls.Add(Me.lbSelectBank)
        Me.groupEventToTrigger.Controls.Add(Me.Label22)
        Me.groupEventToTrigger.Controls.Add(Me.cmbRelay)
        Me.groupEventToTrigger.Controls.Add(Me.cmbBank)
        Me.groupEventToTrigger.Controls.Add(Me.cmbEvent)
        Me.groupEventToTrigger.Location = New System.Drawing.Point(282, 264)
        Me.groupEventToTrigger.Name = "groupEventToTrigger"
        Me.groupEventToTrigger.Size = New System.Drawing.Size(788, 169)
        Me.groupEventToTrigger.TabIndex = 6
        Me.groupEventToTrigger.TabStop = False
        Me.groupEventToTrigger.Text = "Select Event to Trigger"
        '
        'Warning
        '
        Me.Warning.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Warning.ForeColor = System.Drawing.Color.Red
        Me.Warning.Location = New System.Drawing.Point(458, 48)
        Me.Warning.Multiline = True
        Me.Warning.Name = "Warning"
        Me.Warning.Size = New System.Drawing.Size(324, 88)
        Me.Warning.TabIndex = 95
        Me.Warning.Text = "NOTICE:  SAVE Event Schedule to the Ixbelio Controller BEFORE Testing.  Cannot Te" & _
            "st Unsaved Events.  Testing an Event will Change the Time of the Ixbelio contro" & _
            "ller to the Event Time."
        Me.Warning.Visible = False
        '
        'lbMatching
        '
        Me.lbMatching.AutoSize = True
        Me.lbMatching.Location = New System.Drawing.Point(200, 114)
        Me.lbMatching.Name = "lbMatching"
        Me.lbMatching.Size = New System.Drawing.Size(170, 13)
        Me.lbMatching.TabIndex = 12
        Me.lbMatching.Text = "HELP FOR OPTION GOES HERE"
        Me.lbMatching.Visible = False
        '
        'cmbMatching
        '
        Me.cmbMatching.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMatching.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMatching.FormattingEnabled = True
        Me.cmbMatching.Items.AddRange(New Object() {"Exact Matching", "Linear Matching"})
        Me.cmbMatching.Location = New System.Drawing.Point(9, 109)
        Me.cmbMatching.Name = "cmbMatching"
        Me.cmbMatching.Size = New System.Drawing.Size(185, 24)
        Me.cmbMatching.TabIndex = 11
        Me.cmbMatching.Visible = False
        '
        'SaveBar
        '
        Me.SaveBar.Location = New System.Drawing.Point(9, 144)
        Me.SaveBar.Maximum = 999
        Me.SaveBar.Minimum = 1
        Me.SaveBar.Name = "SaveBar"
        Me.SaveBar.Size = New System.Drawing.Size(773, 19)
        Me.SaveBar.TabIndex = 11
        Me.SaveBar.Value = 1
        Me.SaveBar.Visible = False
        '
        'lbSelectRelay
        '
        Me.lbSelectRelay.AutoSize = True
        Me.lbSelectRelay.Location = New System.Drawing.Point(200, 84)
        Me.lbSelectRelay.Name = "lbSelectRelay"
        Me.lbSelectRelay.Size = New System.Drawing.Size(124, 13)
        Me.lbSelectRelay.TabIndex = 10
        Me.lbSelectRelay.Text = "Select a Relay to Control"
        '
        'lbSelectBank
        '
        Me.lbSelectBank.AutoSize = True
        Me.lbSelectBank.Location = New System.Drawing.Point(200, 54)
        Me.lbSelectBank.Name = "lbSelectBank"
        Me.lbSelectBank.Size = New System.Drawing.Size(152, 13)
        Me.lbSelectBank.TabIndex = 9
        Me.lbSelectBank.Text = "Select a Relay Bank to Control"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(200, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(264, 13)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Select an Event to Trigger when Time Matches Above"
        '
        'cmbRelay
        '
        Me.cmbRelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRelay.FormattingEnabled = True
        Me.cmbRelay.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cmbRelay.Location = New System.Drawing.Point(9, 79)
        Me.cmbRelay.Name = "cmbRelay"
        Me.cmbRelay.Size = New System.Drawing.Size(185, 24)
        Me.cmbRelay.TabIndex = 7
        '
        'cmbBank
        '
        Me.cmbBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBank.FormattingEnabled = True
        Me.cmbBank.Items.AddRange(New Object() {"0 (All Banks)", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.cmbBank.Location = New System.Drawing.Point(9, 49)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Size = New System.Drawing.Size(185, 24)
        Me.cmbBank.TabIndex = 6
        '
        'cmbEvent
        '
        Me.cmbEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEvent.DropDownWidth = 500
        Me.cmbEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEvent.FormattingEnabled = True
        Me.cmbEvent.Items.AddRange(New Object() {"Turn Off a Relay", "Turn On a Relay", "Turn Off All Relays", "Turn On All Relays", "Set Relay Under Control of Computer", "Set All Relays Under Control of Computer", "Set Relay Under Control of Timer", "Set All Relays Under Control of Timer", "DST Hour Forward", "DST Hour Backward", "Holiday Mode On  (Do Not Process Ixbelio Relay Status Changes)", "Holiday Mode Off (Process Ixbelio Relay Status Changes)"})
        Me.cmbEvent.Location = New System.Drawing.Point(9, 19)
        Me.cmbEvent.Name = "cmbEvent"
        Me.cmbEvent.Size = New System.Drawing.Size(185, 24)
        Me.cmbEvent.TabIndex = 5
        '
        'groupSelectTimerEvent
        '
        Me.groupSelectTimerEvent.Controls.Add(Me.cmbSecond)
        Me.groupSelectTimerEvent.Controls.Add(Me.cmbMinute)
        Me.groupSelectTimerEvent.Controls.Add(Me.cmbHour)
        Me.groupSelectTimerEvent.Controls.Add(Me.cmbWeekday)
        Me.groupSelectTimerEvent.Controls.Add(Me.cmbDay)
        Me.groupSelectTimerEvent.Controls.Add(Me.cmbMonth)
        Me.groupSelectTimerEvent.Controls.Add(Me.cmbYear)
        Me.groupSelectTimerEvent.Controls.Add(Me.chkYear)
        Me.groupSelectTimerEvent.Controls.Add(Me.chkWeekday)
        Me.groupSelectTimerEvent.Controls.Add(Me.chkDay)
        Me.groupSelectTimerEvent.Controls.Add(Me.chkMonth)
        Me.groupSelectTimerEvent.Controls.Add(Me.chkSecond)
        Me.groupSelectTimerEvent.Controls.Add(Me.chkMinute)
        Me.groupSelectTimerEvent.Controls.Add(Me.chkHour)
        Me.groupSelectTimerEvent.Location = New System.Drawing.Point(282, 56)
        Me.groupSelectTimerEvent.Name = "groupSelectTimerEvent"
        Me.groupSelectTimerEvent.Size = New System.Drawing.Size(523, 204)
        Me.groupSelectTimerEvent.TabIndex = 5
        Me.groupSelectTimerEvent.TabStop = False
        Me.groupSelectTimerEvent.Text = "Select a Time to Trigger an Event"
        '
        'cmbSecond
        '
        Me.cmbSecond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSecond.FormattingEnabled = True
        Me.cmbSecond.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmbSecond.Location = New System.Drawing.Point(9, 172)
        Me.cmbSecond.Name = "cmbSecond"
        Me.cmbSecond.Size = New System.Drawing.Size(185, 24)
        Me.cmbSecond.TabIndex = 13
        '
        'cmbMinute
        '
        Me.cmbMinute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMinute.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMinute.FormattingEnabled = True
        Me.cmbMinute.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmbMinute.Location = New System.Drawing.Point(9, 146)
        Me.cmbMinute.Name = "cmbMinute"
        Me.cmbMinute.Size = New System.Drawing.Size(185, 24)
        Me.cmbMinute.TabIndex = 12
        '
        'cmbHour
        '
        Me.cmbHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHour.FormattingEnabled = True
        Me.cmbHour.Items.AddRange(New Object() {"00   12:00 AM", "01   1:00 AM", "02   2:00 AM", "03   3:00 AM", "04   4:00 AM", "05   5:00 AM", "06   6:00 AM", "07   7:00 AM", "08   8:00 AM", "09   9:00 AM", "10   10:00 AM", "11   11:00 AM", "12   12:00 PM", "13   1:00 PM", "14   2:00 PM", "15   3:00 PM", "16   4:00 PM", "17   5:00 PM", "18   6:00 PM", "19   7:00 PM", "20   8:00 PM", "21   9:00 PM", "22   10:00 PM", "23   11:00 PM"})
        Me.cmbHour.Location = New System.Drawing.Point(9, 120)
        Me.cmbHour.Name = "cmbHour"
        Me.cmbHour.Size = New System.Drawing.Size(185, 24)
        Me.cmbHour.TabIndex = 11
        '
        'cmbWeekday
        '
        Me.cmbWeekday.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeekday.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWeekday.FormattingEnabled = True
        Me.cmbWeekday.Items.AddRange(New Object() {"SUNDAY", "MONDAY", "TUESDAY", "WEDNESDAY", "THURSDAY", "FRIDAY", "SATURDAY"})
        Me.cmbWeekday.Location = New System.Drawing.Point(9, 94)
        Me.cmbWeekday.Name = "cmbWeekday"
        Me.cmbWeekday.Size = New System.Drawing.Size(185, 24)
        Me.cmbWeekday.TabIndex = 10
        '
        'cmbDay
        '
        Me.cmbDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDay.FormattingEnabled = True
        Me.cmbDay.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cmbDay.Location = New System.Drawing.Point(9, 68)
        Me.cmbDay.Name = "cmbDay"
        Me.cmbDay.Size = New System.Drawing.Size(185, 24)
        Me.cmbDay.TabIndex = 9
        '
        'cmbMonth
        '
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"JANUARY", "FEBRUARY", "MARCH", "APRIL", "MAY", "JUNE", "JULY", "AUGUST", "SEPTEMBER", "OCTOBER", "NOVEMBER", "DECEMBER"})
        Me.cmbMonth.Location = New System.Drawing.Point(9, 42)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(185, 24)
        Me.cmbMonth.TabIndex = 8
        '
        'cmbYear
        '
        Me.cmbYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbYear.FormattingEnabled = True
        Me.cmbYear.Items.AddRange(New Object() {"2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050", "2051", "2052", "2053", "2054", "2055", "2056", "2057", "2058", "2059", "2060", "2061", "2062", "2063", "2064", "2065", "2066", "2067", "2068", "2069", "2070", "2071", "2072", "2073", "2074", "2075", "2076", "2077", "2078", "2079", "2080", "2081", "2082", "2083", "2084", "2085", "2086", "2087", "2088", "2089", "2090", "2091", "2092", "2093", "2094", "2095", "2096", "2097", "2098", "2099"})
        Me.cmbYear.Location = New System.Drawing.Point(9, 16)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(185, 24)
        Me.cmbYear.TabIndex = 4
        '
        'chkYear
        '
        Me.chkYear.AutoSize = True
        Me.chkYear.Checked = True
        Me.chkYear.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkYear.Location = New System.Drawing.Point(200, 20)
        Me.chkYear.Name = "chkYear"
        Me.chkYear.Size = New System.Drawing.Size(205, 17)
        Me.chkYear.TabIndex = 7
        Me.chkYear.Text = "Year Must Match to Trigger this Event"
        Me.chkYear.UseVisualStyleBackColor = True
        '
        'chkWeekday
        '
        Me.chkWeekday.AutoSize = True
        Me.chkWeekday.Checked = True
        Me.chkWeekday.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWeekday.Location = New System.Drawing.Point(201, 98)
        Me.chkWeekday.Name = "chkWeekday"
        Me.chkWeekday.Size = New System.Drawing.Size(246, 17)
        Me.chkWeekday.TabIndex = 6
        Me.chkWeekday.Text = "Day of Week Must Match to Trigger this Event"
        Me.chkWeekday.UseVisualStyleBackColor = True
        '
        'chkDay
        '
        Me.chkDay.AutoSize = True
        Me.chkDay.Checked = True
        Me.chkDay.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDay.Location = New System.Drawing.Point(200, 72)
        Me.chkDay.Name = "chkDay"
        Me.chkDay.Size = New System.Drawing.Size(247, 17)
        Me.chkDay.TabIndex = 5
        Me.chkDay.Text = "Day of Month Must Match to Trigger this Event"
        Me.chkDay.UseVisualStyleBackColor = True
        '
        'chkMonth
        '
        Me.chkMonth.AutoSize = True
        Me.chkMonth.Checked = True
        Me.chkMonth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMonth.Location = New System.Drawing.Point(200, 46)
        Me.chkMonth.Name = "chkMonth"
        Me.chkMonth.Size = New System.Drawing.Size(213, 17)
        Me.chkMonth.TabIndex = 4
        Me.chkMonth.Text = "Month Must Match to Trigger this Event"
        Me.chkMonth.UseVisualStyleBackColor = True
        '
        'chkSecond
        '
        Me.chkSecond.AutoSize = True
        Me.chkSecond.Checked = True
        Me.chkSecond.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSecond.Location = New System.Drawing.Point(201, 176)
        Me.chkSecond.Name = "chkSecond"
        Me.chkSecond.Size = New System.Drawing.Size(220, 17)
        Me.chkSecond.TabIndex = 3
        Me.chkSecond.Text = "Second Must Match to Trigger this Event"
        Me.chkSecond.UseVisualStyleBackColor = True
        '
        'chkMinute
        '
        Me.chkMinute.AutoSize = True
        Me.chkMinute.Checked = True
        Me.chkMinute.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMinute.Location = New System.Drawing.Point(201, 150)
        Me.chkMinute.Name = "chkMinute"
        Me.chkMinute.Size = New System.Drawing.Size(215, 17)
        Me.chkMinute.TabIndex = 2
        Me.chkMinute.Text = "Minute Must Match to Trigger this Event"
        Me.chkMinute.UseVisualStyleBackColor = True
        '
        'chkHour
        '
        Me.chkHour.AutoSize = True
        Me.chkHour.Checked = True
        Me.chkHour.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHour.Location = New System.Drawing.Point(201, 124)
        Me.chkHour.Name = "chkHour"
        Me.chkHour.Size = New System.Drawing.Size(206, 17)
        Me.chkHour.TabIndex = 1
        Me.chkHour.Text = "Hour Must Match to Trigger this Event"
        Me.chkHour.UseVisualStyleBackColor = True
        '
        'CheckBoxReboot
        '
        Me.CheckBoxReboot.AutoSize = True
        Me.CheckBoxReboot.Checked = True
        Me.CheckBoxReboot.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxReboot.Location = New System.Drawing.Point(291, 439)
        Me.CheckBoxReboot.Name = "CheckBoxReboot"
        Me.CheckBoxReboot.Size = New System.Drawing.Size(205, 17)
        Me.CheckBoxReboot.TabIndex = 14
        Me.CheckBoxReboot.Text = "Reboot Device after Making Changes"
        Me.CheckBoxReboot.UseVisualStyleBackColor = True
        '
        'MoveToTop
        '
        Me.MoveToTop.Location = New System.Drawing.Point(512, 527)
        Me.MoveToTop.Name = "MoveToTop"
        Me.MoveToTop.Size = New System.Drawing.Size(80, 25)
        Me.MoveToTop.TabIndex = 16
        Me.MoveToTop.Text = "Move to Top"
        Me.MoveToTop.UseVisualStyleBackColor = True
        Me.MoveToTop.Visible = False
        '
        'MoveToBottom
        '
        Me.MoveToBottom.Location = New System.Drawing.Point(426, 527)
        Me.MoveToBottom.Name = "MoveToBottom"
        Me.MoveToBottom.Size = New System.Drawing.Size(80, 25)
        Me.MoveToBottom.TabIndex = 15
        Me.MoveToBottom.Text = "Move Bottom"
        Me.MoveToBottom.UseVisualStyleBackColor = True
        Me.MoveToBottom.Visible = False
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Location = New System.Drawing.Point(426, 499)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Size = New System.Drawing.Size(80, 25)
        Me.btnMoveDown.TabIndex = 13
        Me.btnMoveDown.Text = "Move Down"
        Me.btnMoveDown.UseVisualStyleBackColor = True
        Me.btnMoveDown.Visible = False
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Location = New System.Drawing.Point(512, 499)
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.Size = New System.Drawing.Size(80, 25)
        Me.btnMoveUp.TabIndex = 12
        Me.btnMoveUp.Text = "Move Up"
        Me.btnMoveUp.UseVisualStyleBackColor = True
        Me.btnMoveUp.Visible = False
        '
        'btnTimeCompensation
        '
        Me.btnTimeCompensation.Location = New System.Drawing.Point(291, 527)
        Me.btnTimeCompensation.Name = "btnTimeCompensation"
        Me.btnTimeCompensation.Size = New System.Drawing.Size(129, 25)
        Me.btnTimeCompensation.TabIndex = 9
        Me.btnTimeCompensation.Text = "Time Compensation"
        Me.btnTimeCompensation.UseVisualStyleBackColor = True
        '
        'btnMidnightBackupBuffer
        '
        Me.btnMidnightBackupBuffer.Location = New System.Drawing.Point(291, 499)
        Me.btnMidnightBackupBuffer.Name = "btnMidnightBackupBuffer"
        Me.btnMidnightBackupBuffer.Size = New System.Drawing.Size(129, 25)
        Me.btnMidnightBackupBuffer.TabIndex = 10
        Me.btnMidnightBackupBuffer.Text = "Midnight Backup Buffer"
        Me.btnMidnightBackupBuffer.UseVisualStyleBackColor = True
        '
        'timerUpdateTimer
        '
        Me.timerUpdateTimer.Interval = 800
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(856, 509)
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
        Me.BatteryCharger.Location = New System.Drawing.Point(856, 446)
        Me.BatteryCharger.Name = "BatteryCharger"
        Me.BatteryCharger.Size = New System.Drawing.Size(214, 57)
        Me.BatteryCharger.TabIndex = 14
        Me.BatteryCharger.TabStop = False
        Me.BatteryCharger.Text = "Battery Charge Level"
        '
        'ChargeLevel
        '
        Me.ChargeLevel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChargeLevel.FormattingEnabled = True
        Me.ChargeLevel.Items.AddRange(New Object() {"0 = Battery Charger OFF", "1 = Lowest Charge Level", "2 = Low Charge Level", "3 = Medium Charge Level", "4 = Medium High Charge Level", "5 = High Charge Level", "6 = Highest Charge Level"})
        Me.ChargeLevel.Location = New System.Drawing.Point(28, 22)
        Me.ChargeLevel.Name = "ChargeLevel"
        Me.ChargeLevel.Size = New System.Drawing.Size(159, 21)
        Me.ChargeLevel.TabIndex = 14
        '
        'RebootNow
        '
        Me.RebootNow.Location = New System.Drawing.Point(291, 470)
        Me.RebootNow.Name = "RebootNow"
        Me.RebootNow.Size = New System.Drawing.Size(129, 25)
        Me.RebootNow.TabIndex = 76
        Me.RebootNow.Text = "Reboot Now"
        Me.RebootNow.UseVisualStyleBackColor = True
        '
        'EraseEvents
        '
        Me.EraseEvents.Location = New System.Drawing.Point(426, 470)
        Me.EraseEvents.Name = "EraseEvents"
        Me.EraseEvents.Size = New System.Drawing.Size(166, 25)
        Me.EraseEvents.TabIndex = 78
        Me.EraseEvents.Text = "Erase Controller Events"
        Me.EraseEvents.UseVisualStyleBackColor = True
        Me.EraseEvents.Visible = False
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
        Me.GroupBox23.Location = New System.Drawing.Point(12, 569)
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
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 682)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(160, 13)
        Me.LinkLabel1.TabIndex = 457
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Ixbelio Series Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(999, -1)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 25)
        Me.MORE.TabIndex = 480
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmIxbelioIIB
        '
        Me.ClientSize = New System.Drawing.Size(1076, 570)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.EraseEvents)
        Me.Controls.Add(Me.RebootNow)
        Me.Controls.Add(Me.BatteryCharger)
        Me.Controls.Add(Me.lbCurrentTime)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.CheckBoxReboot)
        Me.Controls.Add(Me.MoveToTop)
        Me.Controls.Add(Me.MoveToBottom)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnMoveUp)
        Me.Controls.Add(Me.btnTimeCompensation)
        Me.Controls.Add(Me.btnMidnightBackupBuffer)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.groupEventToTrigger)
        Me.Controls.Add(Me.groupSelectTimerEvent)
        Me.Controls.Add(Me.groupCurrentEvent)
        Me.Controls.Add(Me.GroupBox11)
        Me.Name = "frmIxbelioIIB"
        Me.Text = "Ixbelio Enhanced Event Controller (B)"
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.groupCurrentEvent.ResumeLayout(False)
        Me.groupCurrentEvent.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.groupEventToTrigger.ResumeLayout(False)
        Me.groupEventToTrigger.PerformLayout()
        Me.groupSelectTimerEvent.ResumeLayout(False)
        Me.groupSelectTimerEvent.PerformLayout()
        Me.BatteryCharger.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
