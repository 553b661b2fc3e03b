<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIxbelioIIB_fusion_EDIT_EVENT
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
        Me.groupCurrentEvent = New System.Windows.Forms.GroupBox
        Me.txtEventDescription = New System.Windows.Forms.TextBox
        Me.lbEventNumber = New System.Windows.Forms.Label
        Me.chkEventActive = New System.Windows.Forms.CheckBox
        Me.groupSelectTimerEvent = New System.Windows.Forms.GroupBox
        Me.cmbSecond = New System.Windows.Forms.ComboBox
        Me.cmbMinute = New System.Windows.Forms.ComboBox
        Me.cmbHour = New System.Windows.Forms.ComboBox
        Me.cmbWeekday = New System.Windows.Forms.ComboBox
        Me.cmbDay = New System.Windows.Forms.ComboBox
        Me.cmbMonth = New System.Windows.Forms.ComboBox
        Me.cmbYear = New System.Windows.Forms.ComboBox
        Me.chkYear = New System.Windows.Forms.CheckBox
        Me.chkWeekday = New System.Windows.Forms.CheckBox
        Me.chkDay = New System.Windows.Forms.CheckBox
        Me.chkMonth = New System.Windows.Forms.CheckBox
        Me.chkSecond = New System.Windows.Forms.CheckBox
        Me.chkMinute = New System.Windows.Forms.CheckBox
        Me.chkHour = New System.Windows.Forms.CheckBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.CMD_Description = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CMD_Method = New System.Windows.Forms.TextBox
        Me.CMD_Transmit = New System.Windows.Forms.TextBox
        Me.CMD_Receive = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.OK = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label22 = New System.Windows.Forms.Label
        Me.lbSelectBank = New System.Windows.Forms.Label
        Me.lbSelectRelay = New System.Windows.Forms.Label
        Me.lbMatching = New System.Windows.Forms.Label
        Me.ReactorEvents = New System.Windows.Forms.GroupBox
        Me.EventA1 = New System.Windows.Forms.ComboBox
        Me.EventA2 = New System.Windows.Forms.ComboBox
        Me.EventA3 = New System.Windows.Forms.ComboBox
        Me.EventB2 = New System.Windows.Forms.ComboBox
        Me.EventA4 = New System.Windows.Forms.ComboBox
        Me.EventB1 = New System.Windows.Forms.ComboBox
        Me.cmbEvent = New System.Windows.Forms.ComboBox
        Me.cmbBank = New System.Windows.Forms.ComboBox
        Me.cmbRelay = New System.Windows.Forms.ComboBox
        Me.cmbMatching = New System.Windows.Forms.ComboBox
        Me.groupEventToTrigger = New System.Windows.Forms.GroupBox
        Me.groupCurrentEvent.SuspendLayout()
        Me.groupSelectTimerEvent.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.ReactorEvents.SuspendLayout()
        Me.groupEventToTrigger.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupCurrentEvent
        '
        Me.groupCurrentEvent.Controls.Add(Me.txtEventDescription)
        Me.groupCurrentEvent.Controls.Add(Me.lbEventNumber)
        Me.groupCurrentEvent.Controls.Add(Me.chkEventActive)
        Me.groupCurrentEvent.Location = New System.Drawing.Point(12, 7)
        Me.groupCurrentEvent.Name = "groupCurrentEvent"
        Me.groupCurrentEvent.Size = New System.Drawing.Size(982, 50)
        Me.groupCurrentEvent.TabIndex = 2
        Me.groupCurrentEvent.TabStop = False
        Me.groupCurrentEvent.Text = "You are Currently Editing Event:"
        '
        'txtEventDescription
        '
        Me.txtEventDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEventDescription.Location = New System.Drawing.Point(183, 18)
        Me.txtEventDescription.Name = "txtEventDescription"
        Me.txtEventDescription.Size = New System.Drawing.Size(793, 26)
        Me.txtEventDescription.TabIndex = 2
        Me.txtEventDescription.Text = "Activate Relay at 9:00AM"
        '
        'lbEventNumber
        '
        Me.lbEventNumber.AutoSize = True
        Me.lbEventNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEventNumber.Location = New System.Drawing.Point(6, 21)
        Me.lbEventNumber.Name = "lbEventNumber"
        Me.lbEventNumber.Size = New System.Drawing.Size(49, 20)
        Me.lbEventNumber.TabIndex = 4
        Me.lbEventNumber.Text = "0001"
        '
        'chkEventActive
        '
        Me.chkEventActive.AutoSize = True
        Me.chkEventActive.Checked = True
        Me.chkEventActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEventActive.Location = New System.Drawing.Point(55, 21)
        Me.chkEventActive.Name = "chkEventActive"
        Me.chkEventActive.Size = New System.Drawing.Size(122, 21)
        Me.chkEventActive.TabIndex = 0
        Me.chkEventActive.Text = "Event is Active"
        Me.chkEventActive.UseVisualStyleBackColor = True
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
        Me.groupSelectTimerEvent.Location = New System.Drawing.Point(12, 59)
        Me.groupSelectTimerEvent.Name = "groupSelectTimerEvent"
        Me.groupSelectTimerEvent.Size = New System.Drawing.Size(555, 215)
        Me.groupSelectTimerEvent.TabIndex = 5
        Me.groupSelectTimerEvent.TabStop = False
        Me.groupSelectTimerEvent.Text = "Select a Time to Trigger an Event"
        '
        'cmbSecond
        '
        Me.cmbSecond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSecond.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbSecond.FormattingEnabled = True
        Me.cmbSecond.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmbSecond.Location = New System.Drawing.Point(9, 176)
        Me.cmbSecond.Name = "cmbSecond"
        Me.cmbSecond.Size = New System.Drawing.Size(185, 24)
        Me.cmbSecond.TabIndex = 13
        '
        'cmbMinute
        '
        Me.cmbMinute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMinute.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMinute.FormattingEnabled = True
        Me.cmbMinute.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59"})
        Me.cmbMinute.Location = New System.Drawing.Point(9, 149)
        Me.cmbMinute.Name = "cmbMinute"
        Me.cmbMinute.Size = New System.Drawing.Size(185, 24)
        Me.cmbMinute.TabIndex = 12
        '
        'cmbHour
        '
        Me.cmbHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHour.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHour.FormattingEnabled = True
        Me.cmbHour.Items.AddRange(New Object() {"00   12:00 AM", "01   1:00 AM", "02   2:00 AM", "03   3:00 AM", "04   4:00 AM", "05   5:00 AM", "06   6:00 AM", "07   7:00 AM", "08   8:00 AM", "09   9:00 AM", "10   10:00 AM", "11   11:00 AM", "12   12:00 PM", "13   1:00 PM", "14   2:00 PM", "15   3:00 PM", "16   4:00 PM", "17   5:00 PM", "18   6:00 PM", "19   7:00 PM", "20   8:00 PM", "21   9:00 PM", "22   10:00 PM", "23   11:00 PM"})
        Me.cmbHour.Location = New System.Drawing.Point(9, 123)
        Me.cmbHour.Name = "cmbHour"
        Me.cmbHour.Size = New System.Drawing.Size(185, 24)
        Me.cmbHour.TabIndex = 11
        '
        'cmbWeekday
        '
        Me.cmbWeekday.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbWeekday.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbWeekday.FormattingEnabled = True
        Me.cmbWeekday.Items.AddRange(New Object() {"SUNDAY", "MONDAY", "TUESDAY", "WEDNESDAY", "THURSDAY", "FRIDAY", "SATURDAY"})
        Me.cmbWeekday.Location = New System.Drawing.Point(9, 97)
        Me.cmbWeekday.Name = "cmbWeekday"
        Me.cmbWeekday.Size = New System.Drawing.Size(185, 24)
        Me.cmbWeekday.TabIndex = 10
        '
        'cmbDay
        '
        Me.cmbDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDay.FormattingEnabled = True
        Me.cmbDay.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31"})
        Me.cmbDay.Location = New System.Drawing.Point(9, 71)
        Me.cmbDay.Name = "cmbDay"
        Me.cmbDay.Size = New System.Drawing.Size(185, 24)
        Me.cmbDay.TabIndex = 9
        '
        'cmbMonth
        '
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"JANUARY", "FEBRUARY", "MARCH", "APRIL", "MAY", "JUNE", "JULY", "AUGUST", "SEPTEMBER", "OCTOBER", "NOVEMBER", "DECEMBER"})
        Me.cmbMonth.Location = New System.Drawing.Point(9, 45)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(185, 24)
        Me.cmbMonth.TabIndex = 8
        '
        'cmbYear
        '
        Me.cmbYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbYear.FormattingEnabled = True
        Me.cmbYear.Items.AddRange(New Object() {"2009", "2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050", "2051", "2052", "2053", "2054", "2055", "2056", "2057", "2058", "2059", "2060", "2061", "2062", "2063", "2064", "2065", "2066", "2067", "2068", "2069", "2070", "2071", "2072", "2073", "2074", "2075", "2076", "2077", "2078", "2079", "2080", "2081", "2082", "2083", "2084", "2085", "2086", "2087", "2088", "2089", "2090", "2091", "2092", "2093", "2094", "2095", "2096", "2097", "2098", "2099"})
        Me.cmbYear.Location = New System.Drawing.Point(9, 19)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(185, 24)
        Me.cmbYear.TabIndex = 4
        '
        'chkYear
        '
        Me.chkYear.AutoSize = True
        Me.chkYear.Checked = True
        Me.chkYear.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkYear.Location = New System.Drawing.Point(200, 23)
        Me.chkYear.Name = "chkYear"
        Me.chkYear.Size = New System.Drawing.Size(268, 21)
        Me.chkYear.TabIndex = 7
        Me.chkYear.Text = "Year Must Match to Trigger this Event"
        Me.chkYear.UseVisualStyleBackColor = True
        '
        'chkWeekday
        '
        Me.chkWeekday.AutoSize = True
        Me.chkWeekday.Checked = True
        Me.chkWeekday.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWeekday.Location = New System.Drawing.Point(201, 101)
        Me.chkWeekday.Name = "chkWeekday"
        Me.chkWeekday.Size = New System.Drawing.Size(319, 21)
        Me.chkWeekday.TabIndex = 6
        Me.chkWeekday.Text = "Day of Week Must Match to Trigger this Event"
        Me.chkWeekday.UseVisualStyleBackColor = True
        '
        'chkDay
        '
        Me.chkDay.AutoSize = True
        Me.chkDay.Checked = True
        Me.chkDay.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDay.Location = New System.Drawing.Point(200, 75)
        Me.chkDay.Name = "chkDay"
        Me.chkDay.Size = New System.Drawing.Size(322, 21)
        Me.chkDay.TabIndex = 5
        Me.chkDay.Text = "Day of Month Must Match to Trigger this Event"
        Me.chkDay.UseVisualStyleBackColor = True
        '
        'chkMonth
        '
        Me.chkMonth.AutoSize = True
        Me.chkMonth.Checked = True
        Me.chkMonth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMonth.Location = New System.Drawing.Point(200, 49)
        Me.chkMonth.Name = "chkMonth"
        Me.chkMonth.Size = New System.Drawing.Size(277, 21)
        Me.chkMonth.TabIndex = 4
        Me.chkMonth.Text = "Month Must Match to Trigger this Event"
        Me.chkMonth.UseVisualStyleBackColor = True
        '
        'chkSecond
        '
        Me.chkSecond.AutoSize = True
        Me.chkSecond.Checked = True
        Me.chkSecond.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSecond.Location = New System.Drawing.Point(201, 179)
        Me.chkSecond.Name = "chkSecond"
        Me.chkSecond.Size = New System.Drawing.Size(286, 21)
        Me.chkSecond.TabIndex = 3
        Me.chkSecond.Text = "Second Must Match to Trigger this Event"
        Me.chkSecond.UseVisualStyleBackColor = True
        '
        'chkMinute
        '
        Me.chkMinute.AutoSize = True
        Me.chkMinute.Checked = True
        Me.chkMinute.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMinute.Location = New System.Drawing.Point(201, 153)
        Me.chkMinute.Name = "chkMinute"
        Me.chkMinute.Size = New System.Drawing.Size(280, 21)
        Me.chkMinute.TabIndex = 2
        Me.chkMinute.Text = "Minute Must Match to Trigger this Event"
        Me.chkMinute.UseVisualStyleBackColor = True
        '
        'chkHour
        '
        Me.chkHour.AutoSize = True
        Me.chkHour.Checked = True
        Me.chkHour.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHour.Location = New System.Drawing.Point(201, 127)
        Me.chkHour.Name = "chkHour"
        Me.chkHour.Size = New System.Drawing.Size(269, 21)
        Me.chkHour.TabIndex = 1
        Me.chkHour.Text = "Hour Must Match to Trigger this Event"
        Me.chkHour.UseVisualStyleBackColor = True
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
        Me.Label7.Size = New System.Drawing.Size(58, 18)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Method"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 18)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Description"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(24, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 18)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Receive"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(20, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 18)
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
        Me.LinkLabel1.Size = New System.Drawing.Size(215, 17)
        Me.LinkLabel1.TabIndex = 457
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Ixbelio Series Quick Start Guide"
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OK.Location = New System.Drawing.Point(696, 430)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(147, 38)
        Me.OK.TabIndex = 458
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(847, 430)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(147, 38)
        Me.Cancel.TabIndex = 459
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(9, 454)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(217, 17)
        Me.LinkLabel2.TabIndex = 460
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Fusion Ixbelio Quick Start Guide"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(15, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(232, 21)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Select an Event to Trigger when Time Matches Above"
        Me.Label22.Visible = False
        '
        'lbSelectBank
        '
        Me.lbSelectBank.AutoSize = True
        Me.lbSelectBank.Location = New System.Drawing.Point(15, 54)
        Me.lbSelectBank.Name = "lbSelectBank"
        Me.lbSelectBank.Size = New System.Drawing.Size(200, 17)
        Me.lbSelectBank.TabIndex = 9
        Me.lbSelectBank.Text = "Select a Relay Bank to Control"
        Me.lbSelectBank.Visible = False
        '
        'lbSelectRelay
        '
        Me.lbSelectRelay.AutoSize = True
        Me.lbSelectRelay.Location = New System.Drawing.Point(15, 84)
        Me.lbSelectRelay.Name = "lbSelectRelay"
        Me.lbSelectRelay.Size = New System.Drawing.Size(164, 17)
        Me.lbSelectRelay.TabIndex = 10
        Me.lbSelectRelay.Text = "Select a Relay to Control"
        Me.lbSelectRelay.Visible = False
        '
        'lbMatching
        '
        Me.lbMatching.AutoSize = True
        Me.lbMatching.Location = New System.Drawing.Point(15, 114)
        Me.lbMatching.Name = "lbMatching"
        Me.lbMatching.Size = New System.Drawing.Size(220, 17)
        Me.lbMatching.TabIndex = 12
        Me.lbMatching.Text = "HELP FOR OPTION GOES HERE"
        Me.lbMatching.Visible = False
        '
        'ReactorEvents
        '
        Me.ReactorEvents.Controls.Add(Me.EventA1)
        Me.ReactorEvents.Controls.Add(Me.EventA2)
        Me.ReactorEvents.Controls.Add(Me.EventA3)
        Me.ReactorEvents.Controls.Add(Me.EventB2)
        Me.ReactorEvents.Controls.Add(Me.EventA4)
        Me.ReactorEvents.Controls.Add(Me.EventB1)
        Me.ReactorEvents.Location = New System.Drawing.Point(457, 15)
        Me.ReactorEvents.Name = "ReactorEvents"
        Me.ReactorEvents.Size = New System.Drawing.Size(519, 116)
        Me.ReactorEvents.TabIndex = 13
        Me.ReactorEvents.TabStop = False
        Me.ReactorEvents.Text = "Reactor Events"
        Me.ReactorEvents.Visible = False
        '
        'EventA1
        '
        Me.EventA1.DropDownWidth = 200
        Me.EventA1.FormattingEnabled = True
        Me.EventA1.Location = New System.Drawing.Point(10, 23)
        Me.EventA1.Name = "EventA1"
        Me.EventA1.Size = New System.Drawing.Size(240, 24)
        Me.EventA1.TabIndex = 504
        Me.EventA1.Text = "Do Nothing"
        '
        'EventA2
        '
        Me.EventA2.DropDownWidth = 200
        Me.EventA2.FormattingEnabled = True
        Me.EventA2.Location = New System.Drawing.Point(10, 50)
        Me.EventA2.Name = "EventA2"
        Me.EventA2.Size = New System.Drawing.Size(240, 24)
        Me.EventA2.TabIndex = 505
        Me.EventA2.Text = "Do Nothing"
        '
        'EventA3
        '
        Me.EventA3.DropDownWidth = 200
        Me.EventA3.FormattingEnabled = True
        Me.EventA3.Location = New System.Drawing.Point(10, 77)
        Me.EventA3.Name = "EventA3"
        Me.EventA3.Size = New System.Drawing.Size(240, 24)
        Me.EventA3.TabIndex = 506
        Me.EventA3.Text = "Do Nothing"
        '
        'EventB2
        '
        Me.EventB2.DropDownWidth = 200
        Me.EventB2.FormattingEnabled = True
        Me.EventB2.Location = New System.Drawing.Point(269, 77)
        Me.EventB2.Name = "EventB2"
        Me.EventB2.Size = New System.Drawing.Size(240, 24)
        Me.EventB2.TabIndex = 509
        Me.EventB2.Text = "Do Nothing"
        '
        'EventA4
        '
        Me.EventA4.DropDownWidth = 200
        Me.EventA4.FormattingEnabled = True
        Me.EventA4.Location = New System.Drawing.Point(269, 23)
        Me.EventA4.Name = "EventA4"
        Me.EventA4.Size = New System.Drawing.Size(240, 24)
        Me.EventA4.TabIndex = 507
        Me.EventA4.Text = "Do Nothing"
        '
        'EventB1
        '
        Me.EventB1.DropDownWidth = 200
        Me.EventB1.FormattingEnabled = True
        Me.EventB1.Location = New System.Drawing.Point(269, 50)
        Me.EventB1.Name = "EventB1"
        Me.EventB1.Size = New System.Drawing.Size(240, 24)
        Me.EventB1.TabIndex = 508
        Me.EventB1.Text = "Do Nothing"
        '
        'cmbEvent
        '
        Me.cmbEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEvent.DropDownWidth = 500
        Me.cmbEvent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbEvent.FormattingEnabled = True
        Me.cmbEvent.Items.AddRange(New Object() {"Turn Off a Relay", "Turn On a Relay", "Turn Off All Relays", "Turn On All Relays", "Set Relay Under Control of Computer (ProXR)", "Set All Relays Under Control of Computer (ProXR)", "Set Relay Under Control of Ixbelio", "Set All Relays Under Control of Ixbelio", "DST Hour Forward", "DST Hour Backward", "Holiday Mode On  (Do Not Process Ixbelio Relay Status Changes)", "Holiday Mode Off (Process Ixbelio Relay Status Changes)", "Trigger Reactor Event (Exact Time Match ONLY - ETMO)", "Disable Reactor Processing (Exact Time Match ONLY - ETMO)", "Resume Reactor Processing (Exact Time Match ONLY - ETMO)", "Clear Reactor Relays and Priorities (ETMO)", "Clear ProXR Relays and Priorities (ETMO)", "Clear Reactor and ProXR Relays and Priorities (ETMO)", "Reload Ixbelio Event List (ETMO)", "Reboot Controller (ETMO)"})
        Me.cmbEvent.Location = New System.Drawing.Point(9, 19)
        Me.cmbEvent.Name = "cmbEvent"
        Me.cmbEvent.Size = New System.Drawing.Size(442, 24)
        Me.cmbEvent.TabIndex = 5
        '
        'cmbBank
        '
        Me.cmbBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBank.FormattingEnabled = True
        Me.cmbBank.Items.AddRange(New Object() {"0 (All Banks)", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32"})
        Me.cmbBank.Location = New System.Drawing.Point(9, 49)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Size = New System.Drawing.Size(442, 24)
        Me.cmbBank.TabIndex = 6
        '
        'cmbRelay
        '
        Me.cmbRelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRelay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRelay.FormattingEnabled = True
        Me.cmbRelay.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.cmbRelay.Location = New System.Drawing.Point(9, 79)
        Me.cmbRelay.Name = "cmbRelay"
        Me.cmbRelay.Size = New System.Drawing.Size(442, 24)
        Me.cmbRelay.TabIndex = 7
        '
        'cmbMatching
        '
        Me.cmbMatching.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMatching.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMatching.FormattingEnabled = True
        Me.cmbMatching.Items.AddRange(New Object() {"Exact Matching", "Linear Matching"})
        Me.cmbMatching.Location = New System.Drawing.Point(9, 109)
        Me.cmbMatching.Name = "cmbMatching"
        Me.cmbMatching.Size = New System.Drawing.Size(442, 24)
        Me.cmbMatching.TabIndex = 11
        Me.cmbMatching.Visible = False
        '
        'groupEventToTrigger
        '
        Me.groupEventToTrigger.Controls.Add(Me.cmbMatching)
        Me.groupEventToTrigger.Controls.Add(Me.cmbRelay)
        Me.groupEventToTrigger.Controls.Add(Me.cmbBank)
        Me.groupEventToTrigger.Controls.Add(Me.cmbEvent)
        Me.groupEventToTrigger.Controls.Add(Me.ReactorEvents)
        Me.groupEventToTrigger.Controls.Add(Me.lbMatching)
        Me.groupEventToTrigger.Controls.Add(Me.lbSelectRelay)
        Me.groupEventToTrigger.Controls.Add(Me.lbSelectBank)
        Me.groupEventToTrigger.Controls.Add(Me.Label22)
        Me.groupEventToTrigger.Location = New System.Drawing.Point(12, 280)
        Me.groupEventToTrigger.Name = "groupEventToTrigger"
        Me.groupEventToTrigger.Size = New System.Drawing.Size(982, 144)
        Me.groupEventToTrigger.TabIndex = 6
        Me.groupEventToTrigger.TabStop = False
        Me.groupEventToTrigger.Text = "Select Event to Trigger"
        '
        'frmIxbelioIIB_fusion_EDIT_EVENT
        '
        Me.ClientSize = New System.Drawing.Size(1006, 480)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.groupEventToTrigger)
        Me.Controls.Add(Me.groupSelectTimerEvent)
        Me.Controls.Add(Me.groupCurrentEvent)
        Me.Name = "frmIxbelioIIB_fusion_EDIT_EVENT"
        Me.Text = "Fusion Ixbelio Event Editor"
        Me.groupCurrentEvent.ResumeLayout(False)
        Me.groupCurrentEvent.PerformLayout()
        Me.groupSelectTimerEvent.ResumeLayout(False)
        Me.groupSelectTimerEvent.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ReactorEvents.ResumeLayout(False)
        Me.groupEventToTrigger.ResumeLayout(False)
        Me.groupEventToTrigger.PerformLayout()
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
    Friend WithEvents groupCurrentEvent As System.Windows.Forms.GroupBox
    Friend WithEvents txtEventDescription As System.Windows.Forms.TextBox
    Friend WithEvents lbEventNumber As System.Windows.Forms.Label
    Friend WithEvents chkEventActive As System.Windows.Forms.CheckBox
    Friend WithEvents groupSelectTimerEvent As System.Windows.Forms.GroupBox
    Friend WithEvents cmbSecond As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMinute As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHour As System.Windows.Forms.ComboBox
    Friend WithEvents cmbWeekday As System.Windows.Forms.ComboBox
    Friend WithEvents cmbDay As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cmbYear As System.Windows.Forms.ComboBox
    Friend WithEvents chkYear As System.Windows.Forms.CheckBox
    Friend WithEvents chkWeekday As System.Windows.Forms.CheckBox
    Friend WithEvents chkDay As System.Windows.Forms.CheckBox
    Friend WithEvents chkMonth As System.Windows.Forms.CheckBox
    Friend WithEvents chkSecond As System.Windows.Forms.CheckBox
    Friend WithEvents chkMinute As System.Windows.Forms.CheckBox
    Friend WithEvents chkHour As System.Windows.Forms.CheckBox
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
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lbSelectBank As System.Windows.Forms.Label
    Friend WithEvents lbSelectRelay As System.Windows.Forms.Label
    Friend WithEvents lbMatching As System.Windows.Forms.Label
    Friend WithEvents ReactorEvents As System.Windows.Forms.GroupBox
    Friend WithEvents EventA1 As System.Windows.Forms.ComboBox
    Friend WithEvents EventA2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventA3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventB2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventA4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventB1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEvent As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBank As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRelay As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMatching As System.Windows.Forms.ComboBox
    Friend WithEvents groupEventToTrigger As System.Windows.Forms.GroupBox
End Class
