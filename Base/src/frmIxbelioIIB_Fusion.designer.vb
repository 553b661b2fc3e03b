Partial Class frmIxbelioIIB_Fusion
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents labelEventCount As System.Windows.Forms.Label
    Friend WithEvents DSTClear As System.Windows.Forms.Button
    Friend WithEvents lstTimerEvent As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents AddDST As System.Windows.Forms.Button
    Friend WithEvents btnTimerSave As System.Windows.Forms.Button
    Friend WithEvents btnTimerImport As System.Windows.Forms.Button
    Friend WithEvents btnCopyEvent As System.Windows.Forms.Button
    Friend WithEvents btnClearEvents As System.Windows.Forms.Button
    Friend WithEvents btnDeleteEvent As System.Windows.Forms.Button
    Friend WithEvents btnAddEvent As System.Windows.Forms.Button
    Friend WithEvents btnSortEvent As System.Windows.Forms.Button
    Friend WithEvents lbCurrentTime As System.Windows.Forms.Label
    Friend WithEvents CheckBoxReboot As System.Windows.Forms.CheckBox
    Friend WithEvents MoveToTop As System.Windows.Forms.Button
    Friend WithEvents MoveToBottom As System.Windows.Forms.Button
    Friend WithEvents btnMoveDown As System.Windows.Forms.Button
    Friend WithEvents btnMoveUp As System.Windows.Forms.Button
    Friend WithEvents btnTimeCompensation As System.Windows.Forms.Button
    Friend WithEvents btnMidnightBackupBuffer As System.Windows.Forms.Button
    Friend WithEvents timerUpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnTestEvent As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents RebootNow As System.Windows.Forms.Button
    Friend WithEvents ShowStatus As System.Windows.Forms.Button
    Friend WithEvents EraseEvents As System.Windows.Forms.Button

    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents Warning As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents SetTime As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ClearDaylightSavingsTimeEvents = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortEvents = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopySelectedEvent = New System.Windows.Forms.ToolStripMenuItem()
        Me.UI = New System.Windows.Forms.ComboBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.GiveControl = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Flag3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StoreCal = New System.Windows.Forms.Button()
        Me.ReadCal = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TimeCalSlider = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TestCal3 = New System.Windows.Forms.Button()
        Me.TestCal2 = New System.Windows.Forms.Button()
        Me.TestCal1 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.CancelTest = New System.Windows.Forms.Button()
        Me.labelEventCount = New System.Windows.Forms.Label()
        Me.DSTClear = New System.Windows.Forms.Button()
        Me.lstTimerEvent = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.AddDST = New System.Windows.Forms.Button()
        Me.btnTimerSave = New System.Windows.Forms.Button()
        Me.btnTimerImport = New System.Windows.Forms.Button()
        Me.btnCopyEvent = New System.Windows.Forms.Button()
        Me.btnClearEvents = New System.Windows.Forms.Button()
        Me.btnDeleteEvent = New System.Windows.Forms.Button()
        Me.btnAddEvent = New System.Windows.Forms.Button()
        Me.btnSortEvent = New System.Windows.Forms.Button()
        Me.lbCurrentTime = New System.Windows.Forms.Label()
        Me.CheckBoxReboot = New System.Windows.Forms.CheckBox()
        Me.MoveToTop = New System.Windows.Forms.Button()
        Me.MoveToBottom = New System.Windows.Forms.Button()
        Me.btnMoveDown = New System.Windows.Forms.Button()
        Me.btnMoveUp = New System.Windows.Forms.Button()
        Me.btnTimeCompensation = New System.Windows.Forms.Button()
        Me.btnMidnightBackupBuffer = New System.Windows.Forms.Button()
        Me.timerUpdateTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnTestEvent = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.RebootNow = New System.Windows.Forms.Button()
        Me.ShowStatus = New System.Windows.Forms.Button()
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
        Me.Warning = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MORE = New System.Windows.Forms.Button()
        Me.SetTime = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Relay32 = New System.Windows.Forms.Label()
        Me.Relay16 = New System.Windows.Forms.Label()
        Me.Relay31 = New System.Windows.Forms.Label()
        Me.Relay15 = New System.Windows.Forms.Label()
        Me.Relay30 = New System.Windows.Forms.Label()
        Me.Relay14 = New System.Windows.Forms.Label()
        Me.Relay29 = New System.Windows.Forms.Label()
        Me.Relay13 = New System.Windows.Forms.Label()
        Me.Relay28 = New System.Windows.Forms.Label()
        Me.Relay12 = New System.Windows.Forms.Label()
        Me.Relay27 = New System.Windows.Forms.Label()
        Me.Relay11 = New System.Windows.Forms.Label()
        Me.Relay26 = New System.Windows.Forms.Label()
        Me.Relay10 = New System.Windows.Forms.Label()
        Me.Relay25 = New System.Windows.Forms.Label()
        Me.Relay9 = New System.Windows.Forms.Label()
        Me.Relay24 = New System.Windows.Forms.Label()
        Me.Relay8 = New System.Windows.Forms.Label()
        Me.Relay23 = New System.Windows.Forms.Label()
        Me.Relay7 = New System.Windows.Forms.Label()
        Me.Relay22 = New System.Windows.Forms.Label()
        Me.Relay6 = New System.Windows.Forms.Label()
        Me.Relay21 = New System.Windows.Forms.Label()
        Me.Relay5 = New System.Windows.Forms.Label()
        Me.Relay20 = New System.Windows.Forms.Label()
        Me.Relay4 = New System.Windows.Forms.Label()
        Me.Relay19 = New System.Windows.Forms.Label()
        Me.Relay3 = New System.Windows.Forms.Label()
        Me.Relay18 = New System.Windows.Forms.Label()
        Me.Relay2 = New System.Windows.Forms.Label()
        Me.Relay17 = New System.Windows.Forms.Label()
        Me.Relay1 = New System.Windows.Forms.Label()
        Me.DetailMap = New System.Windows.Forms.Button()
        Me.IxbelioOn = New System.Windows.Forms.Label()
        Me.ReactorOn = New System.Windows.Forms.Label()
        Me.ProXROn = New System.Windows.Forms.Label()
        Me.IxbelioControlled = New System.Windows.Forms.Label()
        Me.ProXRControlled = New System.Windows.Forms.Label()
        Me.ReactorControlled = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ChargeLevel = New System.Windows.Forms.ComboBox()
        Me.BatteryCharger = New System.Windows.Forms.GroupBox()
        Me.SaveBar = New System.Windows.Forms.ProgressBar()
        Me.chkLoadLastSetting = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Year = New System.Windows.Forms.Label()
        Me.btnEditEvent = New System.Windows.Forms.Button()
        Me.Event9 = New System.Windows.Forms.Label()
        Me.Event8 = New System.Windows.Forms.Label()
        Me.Event7 = New System.Windows.Forms.Label()
        Me.Event6 = New System.Windows.Forms.Label()
        Me.Event5 = New System.Windows.Forms.Label()
        Me.Event4 = New System.Windows.Forms.Label()
        Me.Event3 = New System.Windows.Forms.Label()
        Me.Event2 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Event1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Second = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Minute = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Hour = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DayOfWeek = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.DayOfMonth = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Month = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Active = New System.Windows.Forms.Label()
        Me.MaskOR_Off = New System.Windows.Forms.Label()
        Me.MaskAND_On = New System.Windows.Forms.Label()
        Me.MaskOR_On = New System.Windows.Forms.Label()
        Me.MaskAND_Off = New System.Windows.Forms.Label()
        Me.btnMoveDown2 = New System.Windows.Forms.Button()
        Me.btnMoveUp2 = New System.Windows.Forms.Button()
        Me.IxbelioFunction = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddEvent = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteSelectedEvent = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveSelectedEventUp = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveSelectedEventDown = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddDaylightSavingsTimeEvents = New System.Windows.Forms.ToolStripMenuItem()
        Me.UI.Location = New System.Drawing.Point(820, 8)
        Me.UI.Size = New System.Drawing.Size(180, 21)
        Me.GroupBox7.Location = New System.Drawing.Point(350, 314)
        Me.GroupBox7.Size = New System.Drawing.Size(650, 184)
        Me.GroupBox7.Text = "Relay Status"
        Me.LinkLabel2.Location = New System.Drawing.Point(820, 182)
        Me.LinkLabel2.Size = New System.Drawing.Size(180, 16)
        Me.LinkLabel2.Text = "Fusion Quick Start Guide"
        Me.ProgressBar1.Location = New System.Drawing.Point(106, 162)
        Me.ProgressBar1.Size = New System.Drawing.Size(130, 16)
        Me.ProgressBar1.Maximum = 31
        Me.ProgressBar1.Visible = False
        Me.Flag3.Location = New System.Drawing.Point(820, 140)
        Me.Flag3.Size = New System.Drawing.Size(180, 20)
        Me.Flag3.Text = "Holiday Mode OFF"
        Me.labelEventCount.Location = New System.Drawing.Point(8, 412)
        Me.labelEventCount.Size = New System.Drawing.Size(330, 16)
        Me.labelEventCount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.labelEventCount.Text = "0 Events in List."
        Me.DSTClear.Location = New System.Drawing.Point(257, 459)
        Me.DSTClear.Size = New System.Drawing.Size(81, 25)
        Me.DSTClear.Text = "DST Clear"
        Me.lstTimerEvent.Location = New System.Drawing.Point(8, 8)
        Me.lstTimerEvent.Size = New System.Drawing.Size(330, 400)
        Me.lstTimerEvent.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lstTimerEvent.FullRowSelect = True
        Me.lstTimerEvent.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstTimerEvent.HideSelection = False
        Me.lstTimerEvent.MultiSelect = False
        Me.lstTimerEvent.View = System.Windows.Forms.View.Details
        Me.ColumnHeader1.Text = "Event"
        Me.ColumnHeader1.Width = 250
        Me.AddDST.Location = New System.Drawing.Point(174, 459)
        Me.AddDST.Size = New System.Drawing.Size(81, 25)
        Me.AddDST.Text = "DST Events"
        Me.btnTimerSave.Location = New System.Drawing.Point(257, 513)
        Me.btnTimerSave.Size = New System.Drawing.Size(81, 25)
        Me.btnTimerSave.Text = "Save"
        Me.btnTimerImport.Location = New System.Drawing.Point(174, 513)
        Me.btnTimerImport.Size = New System.Drawing.Size(81, 25)
        Me.btnTimerImport.Text = "Load"
        Me.btnCopyEvent.Location = New System.Drawing.Point(174, 432)
        Me.btnCopyEvent.Size = New System.Drawing.Size(81, 25)
        Me.btnCopyEvent.Text = "Copy Event"
        Me.btnClearEvents.Location = New System.Drawing.Point(8, 459)
        Me.btnClearEvents.Size = New System.Drawing.Size(81, 25)
        Me.btnClearEvents.Text = "Clear Events"
        Me.btnDeleteEvent.Location = New System.Drawing.Point(257, 432)
        Me.btnDeleteEvent.Size = New System.Drawing.Size(81, 25)
        Me.btnDeleteEvent.Text = "Delete Event"
        Me.btnAddEvent.Location = New System.Drawing.Point(8, 432)
        Me.btnAddEvent.Size = New System.Drawing.Size(81, 25)
        Me.btnAddEvent.Text = "Add Event"
        Me.btnSortEvent.Location = New System.Drawing.Point(91, 459)
        Me.btnSortEvent.Size = New System.Drawing.Size(81, 25)
        Me.btnSortEvent.Text = "Sort Events"
        Me.lbCurrentTime.Location = New System.Drawing.Point(8, 18)
        Me.lbCurrentTime.Size = New System.Drawing.Size(164, 22)
        Me.lbCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBoxReboot.Location = New System.Drawing.Point(8, 614)
        Me.CheckBoxReboot.Size = New System.Drawing.Size(220, 20)
        Me.CheckBoxReboot.Text = "Reboot Device after Making Changes"
        Me.MoveToTop.Location = New System.Drawing.Point(8, 486)
        Me.MoveToTop.Size = New System.Drawing.Size(81, 25)
        Me.MoveToTop.Text = "Move to Top"
        Me.MoveToTop.Visible = False
        Me.MoveToBottom.Location = New System.Drawing.Point(257, 486)
        Me.MoveToBottom.Size = New System.Drawing.Size(81, 25)
        Me.MoveToBottom.Text = "Move Bottom"
        Me.MoveToBottom.Visible = False
        Me.btnMoveDown.Location = New System.Drawing.Point(174, 486)
        Me.btnMoveDown.Size = New System.Drawing.Size(81, 25)
        Me.btnMoveDown.Text = "Move Down"
        Me.btnMoveDown.Visible = False
        Me.btnMoveUp.Location = New System.Drawing.Point(91, 486)
        Me.btnMoveUp.Size = New System.Drawing.Size(81, 25)
        Me.btnMoveUp.Text = "Move Up"
        Me.btnMoveUp.Visible = False
        Me.btnTimeCompensation.Location = New System.Drawing.Point(174, 540)
        Me.btnTimeCompensation.Size = New System.Drawing.Size(81, 25)
        Me.btnTimeCompensation.Text = "Time Compensation"
        Me.btnMidnightBackupBuffer.Location = New System.Drawing.Point(257, 540)
        Me.btnMidnightBackupBuffer.Size = New System.Drawing.Size(81, 25)
        Me.btnMidnightBackupBuffer.Text = "Midnight Backup Buffer"
        Me.timerUpdateTimer.Interval = 800
        Me.btnChangeMode.Location = New System.Drawing.Point(350, 8)
        Me.btnChangeMode.Size = New System.Drawing.Size(460, 40)
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        Me.btnChangeMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(8, 596)
        Me.Label3.Size = New System.Drawing.Size(330, 16)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Text = "Changes Clock Time to Trigger Event"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTestEvent.Location = New System.Drawing.Point(8, 540)
        Me.btnTestEvent.Size = New System.Drawing.Size(81, 25)
        Me.btnTestEvent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnTestEvent.Text = "Test Selected Event"
        Me.OpenFileDialog1.DefaultExt = "rte"
        Me.OpenFileDialog1.Filter = "Relay Timer Events(*.rte)|*.rte"
        Me.SaveFileDialog1.DefaultExt = "rte"
        Me.SaveFileDialog1.Filter = "Relay Timer Events(*.rte)|*.rte"
        Me.RebootNow.Location = New System.Drawing.Point(8, 567)
        Me.RebootNow.Size = New System.Drawing.Size(81, 25)
        Me.RebootNow.Text = "Reboot Now"
        Me.ShowStatus.Location = New System.Drawing.Point(91, 567)
        Me.ShowStatus.Size = New System.Drawing.Size(81, 25)
        Me.ShowStatus.Text = "Show Status"
        Me.EraseEvents.Location = New System.Drawing.Point(91, 540)
        Me.EraseEvents.Size = New System.Drawing.Size(81, 25)
        Me.EraseEvents.Text = "Erase Controller Events"
        Me.EraseEvents.Visible = False
        Me.GroupBox23.Location = New System.Drawing.Point(8, 664)
        Me.GroupBox23.Size = New System.Drawing.Size(992, 112)
        Me.GroupBox23.Text = "Command Data"
        Me.CMD_Description.Location = New System.Drawing.Point(90, 18)
        Me.CMD_Description.Size = New System.Drawing.Size(890, 20)
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Text = "Command Decription"
        Me.Label7.Location = New System.Drawing.Point(8, 86)
        Me.Label7.Size = New System.Drawing.Size(80, 16)
        Me.Label7.Text = "Method"
        Me.Label4.Location = New System.Drawing.Point(8, 20)
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.Text = "Description"
        Me.Label6.Location = New System.Drawing.Point(8, 64)
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.Text = "Receive"
        Me.Label5.Location = New System.Drawing.Point(8, 42)
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.Text = "Transmit"
        Me.CMD_Method.Location = New System.Drawing.Point(90, 84)
        Me.CMD_Method.Size = New System.Drawing.Size(890, 20)
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        Me.CMD_Transmit.Location = New System.Drawing.Point(90, 40)
        Me.CMD_Transmit.Size = New System.Drawing.Size(890, 20)
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        Me.CMD_Receive.Location = New System.Drawing.Point(90, 62)
        Me.CMD_Receive.Size = New System.Drawing.Size(890, 20)
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        Me.Warning.Location = New System.Drawing.Point(350, 502)
        Me.Warning.Size = New System.Drawing.Size(650, 60)
        Me.Warning.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Warning.ForeColor = System.Drawing.Color.Red
        Me.Warning.Multiline = True
        Me.Warning.Text = "NOTICE:  SAVE Event Schedule to the Ixbelio Controller BEFORE Testing.  Cannot Te" & _
            "st Unsaved Events.  Testing an Event will Change the Time of the Ixbelio contro" & _
            "ller to the Event Time."
        Me.Warning.Visible = False
        Me.LinkLabel1.Location = New System.Drawing.Point(820, 164)
        Me.LinkLabel1.Size = New System.Drawing.Size(180, 16)
        Me.LinkLabel1.Text = "Quick Start Guide"
        Me.MORE.Location = New System.Drawing.Point(257, 567)
        Me.MORE.Size = New System.Drawing.Size(81, 25)
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Text = "MORE"
        Me.SetTime.Location = New System.Drawing.Point(174, 567)
        Me.SetTime.Size = New System.Drawing.Size(81, 25)
        Me.SetTime.Text = "Set Time"
        Me.GroupBox5.Location = New System.Drawing.Point(820, 36)
        Me.GroupBox5.Size = New System.Drawing.Size(180, 48)
        Me.GroupBox5.Text = "Controller Time"
        Me.Relay32.Location = New System.Drawing.Point(206, 122)
        Me.Relay32.Size = New System.Drawing.Size(23, 29)
        Me.Relay32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay32.ContextMenuStrip = Me.GiveControl
        Me.Relay32.Tag = "32"
        Me.Relay32.Text = "0"
        Me.Relay32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay16.Location = New System.Drawing.Point(206, 54)
        Me.Relay16.Size = New System.Drawing.Size(23, 29)
        Me.Relay16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay16.ContextMenuStrip = Me.GiveControl
        Me.Relay16.Tag = "16"
        Me.Relay16.Text = "0"
        Me.Relay16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay31.Location = New System.Drawing.Point(178, 122)
        Me.Relay31.Size = New System.Drawing.Size(23, 29)
        Me.Relay31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay31.ContextMenuStrip = Me.GiveControl
        Me.Relay31.Tag = "31"
        Me.Relay31.Text = "0"
        Me.Relay31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay15.Location = New System.Drawing.Point(178, 54)
        Me.Relay15.Size = New System.Drawing.Size(23, 29)
        Me.Relay15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay15.ContextMenuStrip = Me.GiveControl
        Me.Relay15.Tag = "15"
        Me.Relay15.Text = "0"
        Me.Relay15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay30.Location = New System.Drawing.Point(150, 122)
        Me.Relay30.Size = New System.Drawing.Size(23, 29)
        Me.Relay30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay30.ContextMenuStrip = Me.GiveControl
        Me.Relay30.Tag = "30"
        Me.Relay30.Text = "0"
        Me.Relay30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay14.Location = New System.Drawing.Point(150, 54)
        Me.Relay14.Size = New System.Drawing.Size(23, 29)
        Me.Relay14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay14.ContextMenuStrip = Me.GiveControl
        Me.Relay14.Tag = "14"
        Me.Relay14.Text = "0"
        Me.Relay14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay29.Location = New System.Drawing.Point(122, 122)
        Me.Relay29.Size = New System.Drawing.Size(23, 29)
        Me.Relay29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay29.ContextMenuStrip = Me.GiveControl
        Me.Relay29.Tag = "29"
        Me.Relay29.Text = "0"
        Me.Relay29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay13.Location = New System.Drawing.Point(122, 54)
        Me.Relay13.Size = New System.Drawing.Size(23, 29)
        Me.Relay13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay13.ContextMenuStrip = Me.GiveControl
        Me.Relay13.Tag = "13"
        Me.Relay13.Text = "0"
        Me.Relay13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay28.Location = New System.Drawing.Point(94, 122)
        Me.Relay28.Size = New System.Drawing.Size(23, 29)
        Me.Relay28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay28.ContextMenuStrip = Me.GiveControl
        Me.Relay28.Tag = "28"
        Me.Relay28.Text = "0"
        Me.Relay28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay12.Location = New System.Drawing.Point(94, 54)
        Me.Relay12.Size = New System.Drawing.Size(23, 29)
        Me.Relay12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay12.ContextMenuStrip = Me.GiveControl
        Me.Relay12.Tag = "12"
        Me.Relay12.Text = "0"
        Me.Relay12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay27.Location = New System.Drawing.Point(66, 122)
        Me.Relay27.Size = New System.Drawing.Size(23, 29)
        Me.Relay27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay27.ContextMenuStrip = Me.GiveControl
        Me.Relay27.Tag = "27"
        Me.Relay27.Text = "0"
        Me.Relay27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay11.Location = New System.Drawing.Point(66, 54)
        Me.Relay11.Size = New System.Drawing.Size(23, 29)
        Me.Relay11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay11.ContextMenuStrip = Me.GiveControl
        Me.Relay11.Tag = "11"
        Me.Relay11.Text = "0"
        Me.Relay11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay26.Location = New System.Drawing.Point(38, 122)
        Me.Relay26.Size = New System.Drawing.Size(23, 29)
        Me.Relay26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay26.ContextMenuStrip = Me.GiveControl
        Me.Relay26.Tag = "26"
        Me.Relay26.Text = "0"
        Me.Relay26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay10.Location = New System.Drawing.Point(38, 54)
        Me.Relay10.Size = New System.Drawing.Size(23, 29)
        Me.Relay10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay10.ContextMenuStrip = Me.GiveControl
        Me.Relay10.Tag = "10"
        Me.Relay10.Text = "0"
        Me.Relay10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay25.Location = New System.Drawing.Point(10, 122)
        Me.Relay25.Size = New System.Drawing.Size(23, 29)
        Me.Relay25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay25.ContextMenuStrip = Me.GiveControl
        Me.Relay25.Tag = "25"
        Me.Relay25.Text = "0"
        Me.Relay25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay9.Location = New System.Drawing.Point(10, 54)
        Me.Relay9.Size = New System.Drawing.Size(23, 29)
        Me.Relay9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay9.ContextMenuStrip = Me.GiveControl
        Me.Relay9.Tag = "9"
        Me.Relay9.Text = "0"
        Me.Relay9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay24.Location = New System.Drawing.Point(206, 88)
        Me.Relay24.Size = New System.Drawing.Size(23, 29)
        Me.Relay24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay24.ContextMenuStrip = Me.GiveControl
        Me.Relay24.Tag = "24"
        Me.Relay24.Text = "0"
        Me.Relay24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay8.Location = New System.Drawing.Point(206, 20)
        Me.Relay8.Size = New System.Drawing.Size(23, 29)
        Me.Relay8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay8.ContextMenuStrip = Me.GiveControl
        Me.Relay8.Tag = "8"
        Me.Relay8.Text = "0"
        Me.Relay8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay23.Location = New System.Drawing.Point(178, 88)
        Me.Relay23.Size = New System.Drawing.Size(23, 29)
        Me.Relay23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay23.ContextMenuStrip = Me.GiveControl
        Me.Relay23.Tag = "23"
        Me.Relay23.Text = "0"
        Me.Relay23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay7.Location = New System.Drawing.Point(178, 20)
        Me.Relay7.Size = New System.Drawing.Size(23, 29)
        Me.Relay7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay7.ContextMenuStrip = Me.GiveControl
        Me.Relay7.Tag = "7"
        Me.Relay7.Text = "0"
        Me.Relay7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay22.Location = New System.Drawing.Point(150, 88)
        Me.Relay22.Size = New System.Drawing.Size(23, 29)
        Me.Relay22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay22.ContextMenuStrip = Me.GiveControl
        Me.Relay22.Tag = "22"
        Me.Relay22.Text = "0"
        Me.Relay22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay6.Location = New System.Drawing.Point(150, 20)
        Me.Relay6.Size = New System.Drawing.Size(23, 29)
        Me.Relay6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay6.ContextMenuStrip = Me.GiveControl
        Me.Relay6.Tag = "6"
        Me.Relay6.Text = "0"
        Me.Relay6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay21.Location = New System.Drawing.Point(122, 88)
        Me.Relay21.Size = New System.Drawing.Size(23, 29)
        Me.Relay21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay21.ContextMenuStrip = Me.GiveControl
        Me.Relay21.Tag = "21"
        Me.Relay21.Text = "0"
        Me.Relay21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay5.Location = New System.Drawing.Point(122, 20)
        Me.Relay5.Size = New System.Drawing.Size(23, 29)
        Me.Relay5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay5.ContextMenuStrip = Me.GiveControl
        Me.Relay5.Tag = "5"
        Me.Relay5.Text = "0"
        Me.Relay5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay20.Location = New System.Drawing.Point(94, 88)
        Me.Relay20.Size = New System.Drawing.Size(23, 29)
        Me.Relay20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay20.ContextMenuStrip = Me.GiveControl
        Me.Relay20.Tag = "20"
        Me.Relay20.Text = "0"
        Me.Relay20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay4.Location = New System.Drawing.Point(94, 20)
        Me.Relay4.Size = New System.Drawing.Size(23, 29)
        Me.Relay4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay4.ContextMenuStrip = Me.GiveControl
        Me.Relay4.Tag = "4"
        Me.Relay4.Text = "0"
        Me.Relay4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay19.Location = New System.Drawing.Point(66, 88)
        Me.Relay19.Size = New System.Drawing.Size(23, 29)
        Me.Relay19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay19.ContextMenuStrip = Me.GiveControl
        Me.Relay19.Tag = "19"
        Me.Relay19.Text = "0"
        Me.Relay19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay3.Location = New System.Drawing.Point(66, 20)
        Me.Relay3.Size = New System.Drawing.Size(23, 29)
        Me.Relay3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay3.ContextMenuStrip = Me.GiveControl
        Me.Relay3.Tag = "3"
        Me.Relay3.Text = "0"
        Me.Relay3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay18.Location = New System.Drawing.Point(38, 88)
        Me.Relay18.Size = New System.Drawing.Size(23, 29)
        Me.Relay18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay18.ContextMenuStrip = Me.GiveControl
        Me.Relay18.Tag = "18"
        Me.Relay18.Text = "0"
        Me.Relay18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay2.Location = New System.Drawing.Point(38, 20)
        Me.Relay2.Size = New System.Drawing.Size(23, 29)
        Me.Relay2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay2.ContextMenuStrip = Me.GiveControl
        Me.Relay2.Tag = "2"
        Me.Relay2.Text = "0"
        Me.Relay2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay17.Location = New System.Drawing.Point(10, 88)
        Me.Relay17.Size = New System.Drawing.Size(23, 29)
        Me.Relay17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay17.ContextMenuStrip = Me.GiveControl
        Me.Relay17.Tag = "17"
        Me.Relay17.Text = "0"
        Me.Relay17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Relay1.Location = New System.Drawing.Point(10, 20)
        Me.Relay1.Size = New System.Drawing.Size(23, 29)
        Me.Relay1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay1.ContextMenuStrip = Me.GiveControl
        Me.Relay1.Tag = "1"
        Me.Relay1.Text = "0"
        Me.Relay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DetailMap.Location = New System.Drawing.Point(10, 158)
        Me.DetailMap.Size = New System.Drawing.Size(90, 23)
        Me.DetailMap.Text = "Detail Map"
        Me.IxbelioOn.Location = New System.Drawing.Point(250, 20)
        Me.IxbelioOn.Size = New System.Drawing.Size(196, 20)
        Me.IxbelioOn.BackColor = System.Drawing.Color.Blue
        Me.IxbelioOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioOn.ForeColor = System.Drawing.Color.White
        Me.IxbelioOn.Text = "Ixbelio Relay On"
        Me.IxbelioOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReactorOn.Location = New System.Drawing.Point(250, 44)
        Me.ReactorOn.Size = New System.Drawing.Size(196, 20)
        Me.ReactorOn.BackColor = System.Drawing.Color.Red
        Me.ReactorOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReactorOn.Text = "Reactor Relay On"
        Me.ReactorOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProXROn.Location = New System.Drawing.Point(250, 68)
        Me.ProXROn.Size = New System.Drawing.Size(196, 20)
        Me.ProXROn.BackColor = System.Drawing.Color.Lime
        Me.ProXROn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXROn.Text = "ProXR Relay On"
        Me.ProXROn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IxbelioControlled.Location = New System.Drawing.Point(450, 20)
        Me.IxbelioControlled.Size = New System.Drawing.Size(196, 20)
        Me.IxbelioControlled.BackColor = System.Drawing.Color.Navy
        Me.IxbelioControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioControlled.ForeColor = System.Drawing.Color.White
        Me.IxbelioControlled.Text = "Ixbelio"
        Me.IxbelioControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProXRControlled.Location = New System.Drawing.Point(450, 68)
        Me.ProXRControlled.Size = New System.Drawing.Size(196, 20)
        Me.ProXRControlled.BackColor = System.Drawing.Color.ForestGreen
        Me.ProXRControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXRControlled.ForeColor = System.Drawing.Color.White
        Me.ProXRControlled.Text = "ProXR"
        Me.ProXRControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReactorControlled.Location = New System.Drawing.Point(450, 44)
        Me.ReactorControlled.Size = New System.Drawing.Size(196, 20)
        Me.ReactorControlled.BackColor = System.Drawing.Color.DarkRed
        Me.ReactorControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReactorControlled.ForeColor = System.Drawing.Color.White
        Me.ReactorControlled.Text = "Reactor"
        Me.ReactorControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChargeLevel.Location = New System.Drawing.Point(8, 18)
        Me.ChargeLevel.Size = New System.Drawing.Size(164, 21)
        Me.ChargeLevel.Items.AddRange(New Object() {"0 = Battery Charger OFF", "1 = Lowest Charge Level", "2 = Low Charge Level", "3 = Medium Charge Level", "4 = Medium High Charge Level", "5 = High Charge Level", "6 = Highest Charge Level"})
        Me.BatteryCharger.Location = New System.Drawing.Point(820, 88)
        Me.BatteryCharger.Size = New System.Drawing.Size(180, 48)
        Me.BatteryCharger.Text = "Battery Charger"
        Me.SaveBar.Location = New System.Drawing.Point(8, 638)
        Me.SaveBar.Size = New System.Drawing.Size(330, 16)
        Me.SaveBar.Maximum = 999
        Me.SaveBar.Visible = False
        Me.chkLoadLastSetting.Location = New System.Drawing.Point(230, 614)
        Me.chkLoadLastSetting.Size = New System.Drawing.Size(110, 20)
        Me.chkLoadLastSetting.Text = "Load Last Schedule"
        Me.GroupBox6.Location = New System.Drawing.Point(350, 80)
        Me.GroupBox6.Size = New System.Drawing.Size(460, 230)
        Me.GroupBox6.Text = "Event"
        Me.Year.Location = New System.Drawing.Point(8, 18)
        Me.Year.Size = New System.Drawing.Size(150, 18)
        Me.btnEditEvent.Location = New System.Drawing.Point(91, 432)
        Me.btnEditEvent.Size = New System.Drawing.Size(81, 25)
        Me.btnEditEvent.Text = "Edit"
        Me.Event9.Location = New System.Drawing.Point(304, 212)
        Me.Event9.Size = New System.Drawing.Size(146, 16)
        Me.Event8.Location = New System.Drawing.Point(156, 212)
        Me.Event8.Size = New System.Drawing.Size(146, 16)
        Me.Event7.Location = New System.Drawing.Point(8, 212)
        Me.Event7.Size = New System.Drawing.Size(146, 16)
        Me.Event6.Location = New System.Drawing.Point(304, 196)
        Me.Event6.Size = New System.Drawing.Size(146, 16)
        Me.Event5.Location = New System.Drawing.Point(156, 196)
        Me.Event5.Size = New System.Drawing.Size(146, 16)
        Me.Event4.Location = New System.Drawing.Point(8, 196)
        Me.Event4.Size = New System.Drawing.Size(146, 16)
        Me.Event3.Location = New System.Drawing.Point(304, 180)
        Me.Event3.Size = New System.Drawing.Size(146, 16)
        Me.Event2.Location = New System.Drawing.Point(156, 180)
        Me.Event2.Size = New System.Drawing.Size(146, 16)
        Me.Label23.Location = New System.Drawing.Point(8, 160)
        Me.Label23.Size = New System.Drawing.Size(440, 18)
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Event1.Location = New System.Drawing.Point(8, 180)
        Me.Event1.Size = New System.Drawing.Size(146, 16)
        Me.Label21.Location = New System.Drawing.Point(160, 138)
        Me.Label21.Size = New System.Drawing.Size(290, 18)
        Me.Second.Location = New System.Drawing.Point(8, 138)
        Me.Second.Size = New System.Drawing.Size(150, 18)
        Me.Label19.Location = New System.Drawing.Point(160, 118)
        Me.Label19.Size = New System.Drawing.Size(290, 18)
        Me.Minute.Location = New System.Drawing.Point(8, 118)
        Me.Minute.Size = New System.Drawing.Size(150, 18)
        Me.Label17.Location = New System.Drawing.Point(160, 98)
        Me.Label17.Size = New System.Drawing.Size(290, 18)
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Hour.Location = New System.Drawing.Point(8, 98)
        Me.Hour.Size = New System.Drawing.Size(150, 18)
        Me.Label15.Location = New System.Drawing.Point(160, 78)
        Me.Label15.Size = New System.Drawing.Size(290, 18)
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DayOfWeek.Location = New System.Drawing.Point(8, 78)
        Me.DayOfWeek.Size = New System.Drawing.Size(150, 18)
        Me.Label13.Location = New System.Drawing.Point(160, 58)
        Me.Label13.Size = New System.Drawing.Size(290, 18)
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DayOfMonth.Location = New System.Drawing.Point(8, 58)
        Me.DayOfMonth.Size = New System.Drawing.Size(150, 18)
        Me.Label11.Location = New System.Drawing.Point(160, 38)
        Me.Label11.Size = New System.Drawing.Size(290, 18)
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Month.Location = New System.Drawing.Point(8, 38)
        Me.Month.Size = New System.Drawing.Size(150, 18)
        Me.Label10.Location = New System.Drawing.Point(160, 18)
        Me.Label10.Size = New System.Drawing.Size(290, 18)
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Active.Location = New System.Drawing.Point(350, 52)
        Me.Active.Size = New System.Drawing.Size(463, 24)
        Me.MaskOR_Off.Location = New System.Drawing.Point(450, 116)
        Me.MaskOR_Off.Size = New System.Drawing.Size(196, 20)
        Me.MaskOR_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_Off.Text = "Ixbelio OR Reactor have Control of Relay"
        Me.MaskOR_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskAND_On.Location = New System.Drawing.Point(250, 92)
        Me.MaskAND_On.Size = New System.Drawing.Size(196, 20)
        Me.MaskAND_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_On.ForeColor = System.Drawing.Color.White
        Me.MaskAND_On.Text = "Ixbelio On + Reactor On = Relay On"
        Me.MaskAND_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskOR_On.Location = New System.Drawing.Point(250, 116)
        Me.MaskOR_On.Size = New System.Drawing.Size(196, 20)
        Me.MaskOR_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_On.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_On.Text = "Ixbelio On OR Reactor On = Relay On"
        Me.MaskOR_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaskAND_Off.Location = New System.Drawing.Point(450, 92)
        Me.MaskAND_Off.Size = New System.Drawing.Size(196, 20)
        Me.MaskAND_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskAND_Off.Text = "Ixbelio AND Reactor have Control of Relay"
        Me.MaskAND_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMoveDown2.Location = New System.Drawing.Point(91, 513)
        Me.btnMoveDown2.Size = New System.Drawing.Size(81, 25)
        Me.btnMoveDown2.Text = "Down"
        Me.btnMoveUp2.Location = New System.Drawing.Point(8, 513)
        Me.btnMoveUp2.Size = New System.Drawing.Size(81, 25)
        Me.btnMoveUp2.Text = "Up"
        '
        Me.lstTimerEvent.AllowDrop = True
        Me.lstTimerEvent.ContextMenuStrip = Me.IxbelioFunction
        Me.UI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UI.Items.AddRange(New Object() {"Simple View", "Advanced View"})
        Me.ProgressBar1.Maximum = 31
        Me.Active.ForeColor = System.Drawing.Color.White
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.Text = "Give Control of this Relay to ProXR"
        Me.GiveAllRelaysToProXRToolStripMenuItem.Text = "Give All Relays to ProXR"
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.Text = "Give Control of this Relay to Reactor"
        Me.GiveAllRelaysToReactorToolStripMenuItem.Text = "Give All Relays to Reactor"
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.Text = "Give Control of this Relay to Ixbelio"
        Me.GiveAllRelaysToIxbelioToolStripMenuItem.Text = "Give All Relays to Ixbelio"
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Text = "If Ixbelio AND Reactor Both Request Relay On, Turn On this Relay"
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Text = "Give All Relays to Ixbelio AND Reactor"
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Text = "If Ixbelio OR Reactor Request Relay On, Turn On this Relay"
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Text = "Give All Relays to Ixbelio OR Reactor"
        Me.GiveControl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveControlOfThisRelayToProXRToolStripMenuItem, Me.GiveAllRelaysToProXRToolStripMenuItem, Me.GiveControlOfThisRelayToReactorToolStripMenuItem, Me.GiveAllRelaysToReactorToolStripMenuItem, Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem, Me.GiveAllRelaysToIxbelioToolStripMenuItem, Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem, Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem, Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem, Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem})
        Me.AddEvent.Text = "Add Event"
        Me.DeleteSelectedEvent.Text = "Delete Selected Event"
        Me.MoveSelectedEventUp.Text = "Move Selected Event Up"
        Me.MoveSelectedEventDown.Text = "Move Selected Event Down"
        Me.AddDaylightSavingsTimeEvents.Text = "Add Daylight Savings Time Events"
        Me.ClearDaylightSavingsTimeEvents.Text = "Clear Daylight Savings Time Events"
        Me.SortEvents.Text = "Sort Events"
        Me.CopySelectedEvent.Text = "Copy Selected Event"
        Me.IxbelioFunction.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddEvent, Me.DeleteSelectedEvent, Me.MoveSelectedEventUp, Me.MoveSelectedEventDown, Me.AddDaylightSavingsTimeEvents, Me.ClearDaylightSavingsTimeEvents, Me.SortEvents, Me.CopySelectedEvent})
        Me.Controls.Add(Me.UI)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Flag3)
        Me.Controls.Add(Me.labelEventCount)
        Me.Controls.Add(Me.DSTClear)
        Me.Controls.Add(Me.lstTimerEvent)
        Me.Controls.Add(Me.AddDST)
        Me.Controls.Add(Me.btnTimerSave)
        Me.Controls.Add(Me.btnTimerImport)
        Me.Controls.Add(Me.btnCopyEvent)
        Me.Controls.Add(Me.btnClearEvents)
        Me.Controls.Add(Me.btnDeleteEvent)
        Me.Controls.Add(Me.btnAddEvent)
        Me.Controls.Add(Me.btnSortEvent)
        Me.Controls.Add(Me.CheckBoxReboot)
        Me.Controls.Add(Me.MoveToTop)
        Me.Controls.Add(Me.MoveToBottom)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnMoveUp)
        Me.Controls.Add(Me.btnTimeCompensation)
        Me.Controls.Add(Me.btnMidnightBackupBuffer)
        Me.Controls.Add(Me.btnChangeMode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnTestEvent)
        Me.Controls.Add(Me.RebootNow)
        Me.Controls.Add(Me.ShowStatus)
        Me.Controls.Add(Me.EraseEvents)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Warning)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.SetTime)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.BatteryCharger)
        Me.Controls.Add(Me.SaveBar)
        Me.Controls.Add(Me.chkLoadLastSetting)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.btnEditEvent)
        Me.Controls.Add(Me.Active)
        Me.Controls.Add(Me.btnMoveDown2)
        Me.Controls.Add(Me.btnMoveUp2)
        Me.GroupBox6.Controls.Add(Me.Year)
        Me.GroupBox6.Controls.Add(Me.Event9)
        Me.GroupBox6.Controls.Add(Me.Event8)
        Me.GroupBox6.Controls.Add(Me.Event7)
        Me.GroupBox6.Controls.Add(Me.Event6)
        Me.GroupBox6.Controls.Add(Me.Event5)
        Me.GroupBox6.Controls.Add(Me.Event4)
        Me.GroupBox6.Controls.Add(Me.Event3)
        Me.GroupBox6.Controls.Add(Me.Event2)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Event1)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.Second)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Minute)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Hour)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.DayOfWeek)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.DayOfMonth)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Month)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.lbCurrentTime)
        Me.BatteryCharger.Controls.Add(Me.ChargeLevel)
        Me.GroupBox7.Controls.Add(Me.ProgressBar1)
        Me.GroupBox7.Controls.Add(Me.Relay32)
        Me.GroupBox7.Controls.Add(Me.Relay16)
        Me.GroupBox7.Controls.Add(Me.Relay31)
        Me.GroupBox7.Controls.Add(Me.Relay15)
        Me.GroupBox7.Controls.Add(Me.Relay30)
        Me.GroupBox7.Controls.Add(Me.Relay14)
        Me.GroupBox7.Controls.Add(Me.Relay29)
        Me.GroupBox7.Controls.Add(Me.Relay13)
        Me.GroupBox7.Controls.Add(Me.Relay28)
        Me.GroupBox7.Controls.Add(Me.Relay12)
        Me.GroupBox7.Controls.Add(Me.Relay27)
        Me.GroupBox7.Controls.Add(Me.Relay11)
        Me.GroupBox7.Controls.Add(Me.Relay26)
        Me.GroupBox7.Controls.Add(Me.Relay10)
        Me.GroupBox7.Controls.Add(Me.Relay25)
        Me.GroupBox7.Controls.Add(Me.Relay9)
        Me.GroupBox7.Controls.Add(Me.Relay24)
        Me.GroupBox7.Controls.Add(Me.Relay8)
        Me.GroupBox7.Controls.Add(Me.Relay23)
        Me.GroupBox7.Controls.Add(Me.Relay7)
        Me.GroupBox7.Controls.Add(Me.Relay22)
        Me.GroupBox7.Controls.Add(Me.Relay6)
        Me.GroupBox7.Controls.Add(Me.Relay21)
        Me.GroupBox7.Controls.Add(Me.Relay5)
        Me.GroupBox7.Controls.Add(Me.Relay20)
        Me.GroupBox7.Controls.Add(Me.Relay4)
        Me.GroupBox7.Controls.Add(Me.Relay19)
        Me.GroupBox7.Controls.Add(Me.Relay3)
        Me.GroupBox7.Controls.Add(Me.Relay18)
        Me.GroupBox7.Controls.Add(Me.Relay2)
        Me.GroupBox7.Controls.Add(Me.Relay17)
        Me.GroupBox7.Controls.Add(Me.Relay1)
        Me.GroupBox7.Controls.Add(Me.DetailMap)
        Me.GroupBox7.Controls.Add(Me.IxbelioOn)
        Me.GroupBox7.Controls.Add(Me.ReactorOn)
        Me.GroupBox7.Controls.Add(Me.ProXROn)
        Me.GroupBox7.Controls.Add(Me.IxbelioControlled)
        Me.GroupBox7.Controls.Add(Me.ProXRControlled)
        Me.GroupBox7.Controls.Add(Me.ReactorControlled)
        Me.GroupBox7.Controls.Add(Me.MaskOR_Off)
        Me.GroupBox7.Controls.Add(Me.MaskAND_On)
        Me.GroupBox7.Controls.Add(Me.MaskOR_On)
        Me.GroupBox7.Controls.Add(Me.MaskAND_Off)
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label7)
        Me.GroupBox23.Controls.Add(Me.Label4)
        Me.GroupBox23.Controls.Add(Me.Label6)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.ClientSize = New System.Drawing.Size(1010, 784)
        Me.Text = "Ixbelio Event Scheduler"
    End Sub

End Class
