<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupEvaluationParametersAnalogTLEE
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
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RawSensorValue = New System.Windows.Forms.TextBox()
        Me.Events = New System.Windows.Forms.CheckedListBox()
        Me.Limits = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Des1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Translator = New System.Windows.Forms.ComboBox()
        Me.Des8 = New System.Windows.Forms.Label()
        Me.Des7 = New System.Windows.Forms.Label()
        Me.Des6 = New System.Windows.Forms.Label()
        Me.Des5 = New System.Windows.Forms.Label()
        Me.Des4 = New System.Windows.Forms.Label()
        Me.Des3 = New System.Windows.Forms.Label()
        Me.Des2 = New System.Windows.Forms.Label()
        Me.TranslatorLimit7 = New System.Windows.Forms.TextBox()
        Me.LimitLabel7 = New System.Windows.Forms.Label()
        Me.Limit7 = New System.Windows.Forms.NumericUpDown()
        Me.TranslatorLimit6 = New System.Windows.Forms.TextBox()
        Me.LimitLabel6 = New System.Windows.Forms.Label()
        Me.Limit6 = New System.Windows.Forms.NumericUpDown()
        Me.EventH4 = New System.Windows.Forms.ComboBox()
        Me.EventH3 = New System.Windows.Forms.ComboBox()
        Me.EventH2 = New System.Windows.Forms.ComboBox()
        Me.EventH1 = New System.Windows.Forms.ComboBox()
        Me.EventG4 = New System.Windows.Forms.ComboBox()
        Me.EventG3 = New System.Windows.Forms.ComboBox()
        Me.EventG2 = New System.Windows.Forms.ComboBox()
        Me.EventG1 = New System.Windows.Forms.ComboBox()
        Me.TranslatorLimit5 = New System.Windows.Forms.TextBox()
        Me.LimitLabel5 = New System.Windows.Forms.Label()
        Me.Limit5 = New System.Windows.Forms.NumericUpDown()
        Me.TranslatorLimit4 = New System.Windows.Forms.TextBox()
        Me.LimitLabel4 = New System.Windows.Forms.Label()
        Me.Limit4 = New System.Windows.Forms.NumericUpDown()
        Me.TranslatorLimit3 = New System.Windows.Forms.TextBox()
        Me.LimitLabel3 = New System.Windows.Forms.Label()
        Me.Limit3 = New System.Windows.Forms.NumericUpDown()
        Me.EventF4 = New System.Windows.Forms.ComboBox()
        Me.EventF3 = New System.Windows.Forms.ComboBox()
        Me.EventF2 = New System.Windows.Forms.ComboBox()
        Me.EventF1 = New System.Windows.Forms.ComboBox()
        Me.EventE4 = New System.Windows.Forms.ComboBox()
        Me.EventE3 = New System.Windows.Forms.ComboBox()
        Me.EventE2 = New System.Windows.Forms.ComboBox()
        Me.EventE1 = New System.Windows.Forms.ComboBox()
        Me.EventD4 = New System.Windows.Forms.ComboBox()
        Me.EventD3 = New System.Windows.Forms.ComboBox()
        Me.EventD2 = New System.Windows.Forms.ComboBox()
        Me.EventD1 = New System.Windows.Forms.ComboBox()
        Me.TranslatorLimit2 = New System.Windows.Forms.TextBox()
        Me.TranslatorLimit1 = New System.Windows.Forms.TextBox()
        Me.TranslatorSensorValue = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.InterpretationMethod = New System.Windows.Forms.ComboBox()
        Me.LimitLabel2 = New System.Windows.Forms.Label()
        Me.LimitLabel1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.EventC4 = New System.Windows.Forms.ComboBox()
        Me.EventC3 = New System.Windows.Forms.ComboBox()
        Me.EventC2 = New System.Windows.Forms.ComboBox()
        Me.EventC1 = New System.Windows.Forms.ComboBox()
        Me.Limit2 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Limit1 = New System.Windows.Forms.NumericUpDown()
        Me.EventA1 = New System.Windows.Forms.ComboBox()
        Me.EventB4 = New System.Windows.Forms.ComboBox()
        Me.EventA2 = New System.Windows.Forms.ComboBox()
        Me.EventB3 = New System.Windows.Forms.ComboBox()
        Me.EventA3 = New System.Windows.Forms.ComboBox()
        Me.EventB2 = New System.Windows.Forms.ComboBox()
        Me.EventA4 = New System.Windows.Forms.ComboBox()
        Me.EventB1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Source = New System.Windows.Forms.TextBox()
        Me.Message = New System.Windows.Forms.Label()
        CType(Me.Limits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Limit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Limit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Limit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Limit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Limit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Limit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Limit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 474)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(15, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(189, 19)
        Me.Label12.TabIndex = 493
        Me.Label12.Text = "Real-Time Sensor Value:"
        Me.Label12.Visible = False
        '
        'RawSensorValue
        '
        Me.RawSensorValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RawSensorValue.Location = New System.Drawing.Point(11, 93)
        Me.RawSensorValue.Name = "RawSensorValue"
        Me.RawSensorValue.Size = New System.Drawing.Size(117, 29)
        Me.RawSensorValue.TabIndex = 487
        Me.RawSensorValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RawSensorValue.Visible = False
        '
        'Events
        '
        Me.Events.FormattingEnabled = True
        Me.Events.Items.AddRange(New Object() {"Increase Counter 1", "Increase Counter 2", "Increase Counter 3", "Increase Counter 4", "Increase Counter 5", "Increase Counter 6", "Increase Counter 7", "Increase Counter 8", "Increase Counter 9", "Increase Counter 10", "Increase Counter 11", "Increase Counter 12", "Increase Counter 13", "Increase Counter 14", "Increase Counter 15", "Increase Counter 16", "Decrease Counter 1", "Decrease Counter 2", "Decrease Counter 3", "Decrease Counter 4", "Decrease Counter 5", "Decrease Counter 6", "Decrease Counter 7", "Decrease Counter 8", "Decrease Counter 9", "Decrease Counter 10", "Decrease Counter 11", "Decrease Counter 12", "Decrease Counter 13", "Decrease Counter 14", "Decrease Counter 15", "Decrease Counter 16", "Reset Counter 1", "Reset Counter 2", "Reset Counter 3", "Reset Counter 4", "Reset Counter 5", "Reset Counter 6", "Reset Counter 7", "Reset Counter 8", "Reset Counter 9", "Reset Counter 10", "Reset Counter 11", "Reset Counter 12", "Reset Counter 13", "Reset Counter 14", "Reset Counter 15", "Reset Counter 16", "Trigger Timer 1", "Trigger Timer 2", "Trigger Timer 3", "Trigger Timer 4", "Trigger Timer 5", "Trigger Timer 6", "Trigger Timer 7", "Trigger Timer 8", "Trigger Timer 9", "Trigger Timer 10", "Trigger Timer 11", "Trigger Timer 12", "Trigger Timer 13", "Trigger Timer 14", "Trigger Timer 15", "Trigger Timer 16", "Cancel Timer 1", "Cancel Timer 2", "Cancel Timer 3", "Cancel Timer 4", "Cancel Timer 5", "Cancel Timer 6", "Cancel Timer 7", "Cancel Timer 8", "Cancel Timer 9", "Cancel Timer 10", "Cancel Timer 11", "Cancel Timer 12", "Cancel Timer 13", "Cancel Timer 14", "Cancel Timer 15", "Cancel Timer 16", "Turn On a Relay 1", "Turn On a Relay 2", "Turn On a Relay 3", "Turn On a Relay 4", "Turn On a Relay 5", "Turn On a Relay 6", "Turn On a Relay 7", "Turn On a Relay 8", "Turn On a Relay 9", "Turn On a Relay 10", "Turn On a Relay 11", "Turn On a Relay 12", "Turn On a Relay 13", "Turn On a Relay 14", "Turn On a Relay 15", "Turn On a Relay 16", "Turn On a Relay 17", "Turn On a Relay 18", "Turn On a Relay 19", "Turn On a Relay 20", "Turn On a Relay 21", "Turn On a Relay 22", "Turn On a Relay 23", "Turn On a Relay 24", "Turn On a Relay 25", "Turn On a Relay 26", "Turn On a Relay 27", "Turn On a Relay 28", "Turn On a Relay 29", "Turn On a Relay 30", "Turn On a Relay 31", "Turn On a Relay 32", "Turn Off a Relay 1", "Turn Off a Relay 2", "Turn Off a Relay 3", "Turn Off a Relay 4", "Turn Off a Relay 5", "Turn Off a Relay 6", "Turn Off a Relay 7", "Turn Off a Relay 8", "Turn Off a Relay 9", "Turn Off a Relay 10", "Turn Off a Relay 11", "Turn Off a Relay 12", "Turn Off a Relay 13", "Turn Off a Relay 14", "Turn Off a Relay 15", "Turn Off a Relay 16", "Turn Off a Relay 17", "Turn Off a Relay 18", "Turn Off a Relay 19", "Turn Off a Relay 20", "Turn Off a Relay 21", "Turn Off a Relay 22", "Turn Off a Relay 23", "Turn Off a Relay 24", "Turn Off a Relay 25", "Turn Off a Relay 26", "Turn Off a Relay 27", "Turn Off a Relay 28", "Turn Off a Relay 29", "Turn Off a Relay 30", "Turn Off a Relay 31", "Turn Off a Relay 32"})
        Me.Events.Location = New System.Drawing.Point(295, 821)
        Me.Events.Name = "Events"
        Me.Events.Size = New System.Drawing.Size(669, 79)
        Me.Events.TabIndex = 488
        '
        'Limits
        '
        Me.Limits.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limits.Location = New System.Drawing.Point(192, 16)
        Me.Limits.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.Limits.Name = "Limits"
        Me.Limits.Size = New System.Drawing.Size(81, 35)
        Me.Limits.TabIndex = 492
        Me.Limits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Des1)
        Me.GroupBox6.Controls.Add(Me.GroupBox2)
        Me.GroupBox6.Controls.Add(Me.Des8)
        Me.GroupBox6.Controls.Add(Me.Des7)
        Me.GroupBox6.Controls.Add(Me.Des6)
        Me.GroupBox6.Controls.Add(Me.Des5)
        Me.GroupBox6.Controls.Add(Me.Des4)
        Me.GroupBox6.Controls.Add(Me.Des3)
        Me.GroupBox6.Controls.Add(Me.Des2)
        Me.GroupBox6.Controls.Add(Me.TranslatorLimit7)
        Me.GroupBox6.Controls.Add(Me.LimitLabel7)
        Me.GroupBox6.Controls.Add(Me.Limit7)
        Me.GroupBox6.Controls.Add(Me.TranslatorLimit6)
        Me.GroupBox6.Controls.Add(Me.LimitLabel6)
        Me.GroupBox6.Controls.Add(Me.Limit6)
        Me.GroupBox6.Controls.Add(Me.EventH4)
        Me.GroupBox6.Controls.Add(Me.EventH3)
        Me.GroupBox6.Controls.Add(Me.EventH2)
        Me.GroupBox6.Controls.Add(Me.EventH1)
        Me.GroupBox6.Controls.Add(Me.EventG4)
        Me.GroupBox6.Controls.Add(Me.EventG3)
        Me.GroupBox6.Controls.Add(Me.EventG2)
        Me.GroupBox6.Controls.Add(Me.EventG1)
        Me.GroupBox6.Controls.Add(Me.TranslatorLimit5)
        Me.GroupBox6.Controls.Add(Me.LimitLabel5)
        Me.GroupBox6.Controls.Add(Me.Limit5)
        Me.GroupBox6.Controls.Add(Me.TranslatorLimit4)
        Me.GroupBox6.Controls.Add(Me.LimitLabel4)
        Me.GroupBox6.Controls.Add(Me.Limit4)
        Me.GroupBox6.Controls.Add(Me.TranslatorLimit3)
        Me.GroupBox6.Controls.Add(Me.LimitLabel3)
        Me.GroupBox6.Controls.Add(Me.Limit3)
        Me.GroupBox6.Controls.Add(Me.EventF4)
        Me.GroupBox6.Controls.Add(Me.EventF3)
        Me.GroupBox6.Controls.Add(Me.EventF2)
        Me.GroupBox6.Controls.Add(Me.EventF1)
        Me.GroupBox6.Controls.Add(Me.EventE4)
        Me.GroupBox6.Controls.Add(Me.EventE3)
        Me.GroupBox6.Controls.Add(Me.EventE2)
        Me.GroupBox6.Controls.Add(Me.EventE1)
        Me.GroupBox6.Controls.Add(Me.EventD4)
        Me.GroupBox6.Controls.Add(Me.EventD3)
        Me.GroupBox6.Controls.Add(Me.EventD2)
        Me.GroupBox6.Controls.Add(Me.EventD1)
        Me.GroupBox6.Controls.Add(Me.TranslatorLimit2)
        Me.GroupBox6.Controls.Add(Me.TranslatorLimit1)
        Me.GroupBox6.Controls.Add(Me.TranslatorSensorValue)
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Controls.Add(Me.LimitLabel2)
        Me.GroupBox6.Controls.Add(Me.LimitLabel1)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.ProgressBar2)
        Me.GroupBox6.Controls.Add(Me.EventC4)
        Me.GroupBox6.Controls.Add(Me.EventC3)
        Me.GroupBox6.Controls.Add(Me.EventC2)
        Me.GroupBox6.Controls.Add(Me.EventC1)
        Me.GroupBox6.Controls.Add(Me.Limit2)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Limits)
        Me.GroupBox6.Controls.Add(Me.RawSensorValue)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Limit1)
        Me.GroupBox6.Controls.Add(Me.EventA1)
        Me.GroupBox6.Controls.Add(Me.EventB4)
        Me.GroupBox6.Controls.Add(Me.EventA2)
        Me.GroupBox6.Controls.Add(Me.EventB3)
        Me.GroupBox6.Controls.Add(Me.EventA3)
        Me.GroupBox6.Controls.Add(Me.EventB2)
        Me.GroupBox6.Controls.Add(Me.EventA4)
        Me.GroupBox6.Controls.Add(Me.EventB1)
        Me.GroupBox6.Location = New System.Drawing.Point(5, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1184, 429)
        Me.GroupBox6.TabIndex = 493
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Define Input Limits"
        '
        'Des1
        '
        Me.Des1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Des1.Location = New System.Drawing.Point(9, 388)
        Me.Des1.Name = "Des1"
        Me.Des1.Size = New System.Drawing.Size(143, 33)
        Me.Des1.TabIndex = 562
        Me.Des1.Text = "Events Triggered Below Limit 1"
        Me.Des1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Des1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Translator)
        Me.GroupBox2.Location = New System.Drawing.Point(981, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(192, 49)
        Me.GroupBox2.TabIndex = 514
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Software Translator:"
        '
        'Translator
        '
        Me.Translator.BackColor = System.Drawing.Color.LightGray
        Me.Translator.DropDownWidth = 450
        Me.Translator.FormattingEnabled = True
        Me.Translator.Items.AddRange(New Object() {"8-Bit Analog Voltage", "10-Bit Analog Voltage", "12-Bit Analog Voltage", "16-Bit Analog Voltage", "Distance in Inches", "Distance in Feet", "Distance in Centimeters", "Distance in Meters", "Temperature in Celsius", "Temperature in Fahrenheit", "Current in Amps/ma ACS712ELCTR-05B 185mv per Amp"})
        Me.Translator.Location = New System.Drawing.Point(6, 19)
        Me.Translator.Name = "Translator"
        Me.Translator.Size = New System.Drawing.Size(180, 21)
        Me.Translator.TabIndex = 512
        Me.Translator.Text = "8-Bit Analog Voltage"
        '
        'Des8
        '
        Me.Des8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Des8.Location = New System.Drawing.Point(1029, 386)
        Me.Des8.Name = "Des8"
        Me.Des8.Size = New System.Drawing.Size(144, 33)
        Me.Des8.TabIndex = 561
        Me.Des8.Text = "Events Triggered Above Limit 7"
        Me.Des8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Des8.Visible = False
        '
        'Des7
        '
        Me.Des7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Des7.Location = New System.Drawing.Point(886, 388)
        Me.Des7.Name = "Des7"
        Me.Des7.Size = New System.Drawing.Size(142, 33)
        Me.Des7.TabIndex = 560
        Me.Des7.Text = "Events Triggered Between Limit 6 and Limit 7"
        Me.Des7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Des7.Visible = False
        '
        'Des6
        '
        Me.Des6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Des6.Location = New System.Drawing.Point(742, 386)
        Me.Des6.Name = "Des6"
        Me.Des6.Size = New System.Drawing.Size(140, 33)
        Me.Des6.TabIndex = 559
        Me.Des6.Text = "Events Triggered Between Limit 5 and Limit 6"
        Me.Des6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Des6.Visible = False
        '
        'Des5
        '
        Me.Des5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Des5.Location = New System.Drawing.Point(594, 388)
        Me.Des5.Name = "Des5"
        Me.Des5.Size = New System.Drawing.Size(142, 33)
        Me.Des5.TabIndex = 558
        Me.Des5.Text = "Events Triggered Between Limit 4 and Limit 5"
        Me.Des5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Des5.Visible = False
        '
        'Des4
        '
        Me.Des4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Des4.Location = New System.Drawing.Point(448, 388)
        Me.Des4.Name = "Des4"
        Me.Des4.Size = New System.Drawing.Size(142, 33)
        Me.Des4.TabIndex = 557
        Me.Des4.Text = "Events Triggered Between Limit 3 and Limit 4"
        Me.Des4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Des4.Visible = False
        '
        'Des3
        '
        Me.Des3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Des3.Location = New System.Drawing.Point(302, 388)
        Me.Des3.Name = "Des3"
        Me.Des3.Size = New System.Drawing.Size(142, 33)
        Me.Des3.TabIndex = 556
        Me.Des3.Text = "Events Triggered Between Limit 2 and Limit 3"
        Me.Des3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Des3.Visible = False
        '
        'Des2
        '
        Me.Des2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Des2.Location = New System.Drawing.Point(156, 388)
        Me.Des2.Name = "Des2"
        Me.Des2.Size = New System.Drawing.Size(142, 33)
        Me.Des2.TabIndex = 555
        Me.Des2.Text = "Events Triggered Between Limit 1 and Limit 2"
        Me.Des2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Des2.Visible = False
        '
        'TranslatorLimit7
        '
        Me.TranslatorLimit7.AcceptsReturn = True
        Me.TranslatorLimit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorLimit7.Location = New System.Drawing.Point(965, 241)
        Me.TranslatorLimit7.Name = "TranslatorLimit7"
        Me.TranslatorLimit7.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorLimit7.TabIndex = 554
        Me.TranslatorLimit7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorLimit7.Visible = False
        '
        'LimitLabel7
        '
        Me.LimitLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel7.Location = New System.Drawing.Point(965, 173)
        Me.LimitLabel7.Name = "LimitLabel7"
        Me.LimitLabel7.Size = New System.Drawing.Size(116, 24)
        Me.LimitLabel7.TabIndex = 553
        Me.LimitLabel7.Text = "Limit 7"
        Me.LimitLabel7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LimitLabel7.Visible = False
        '
        'Limit7
        '
        Me.Limit7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limit7.Location = New System.Drawing.Point(965, 202)
        Me.Limit7.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Limit7.Name = "Limit7"
        Me.Limit7.Size = New System.Drawing.Size(117, 35)
        Me.Limit7.TabIndex = 552
        Me.Limit7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Limit7.Value = New Decimal(New Integer() {230, 0, 0, 0})
        Me.Limit7.Visible = False
        '
        'TranslatorLimit6
        '
        Me.TranslatorLimit6.AcceptsReturn = True
        Me.TranslatorLimit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorLimit6.Location = New System.Drawing.Point(820, 241)
        Me.TranslatorLimit6.Name = "TranslatorLimit6"
        Me.TranslatorLimit6.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorLimit6.TabIndex = 551
        Me.TranslatorLimit6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorLimit6.Visible = False
        '
        'LimitLabel6
        '
        Me.LimitLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel6.Location = New System.Drawing.Point(820, 175)
        Me.LimitLabel6.Name = "LimitLabel6"
        Me.LimitLabel6.Size = New System.Drawing.Size(113, 24)
        Me.LimitLabel6.TabIndex = 550
        Me.LimitLabel6.Text = "Limit 6"
        Me.LimitLabel6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LimitLabel6.Visible = False
        '
        'Limit6
        '
        Me.Limit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limit6.Location = New System.Drawing.Point(820, 202)
        Me.Limit6.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Limit6.Name = "Limit6"
        Me.Limit6.Size = New System.Drawing.Size(117, 35)
        Me.Limit6.TabIndex = 549
        Me.Limit6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Limit6.Value = New Decimal(New Integer() {205, 0, 0, 0})
        Me.Limit6.Visible = False
        '
        'EventH4
        '
        Me.EventH4.DropDownWidth = 300
        Me.EventH4.FormattingEnabled = True
        Me.EventH4.Location = New System.Drawing.Point(1032, 362)
        Me.EventH4.Name = "EventH4"
        Me.EventH4.Size = New System.Drawing.Size(142, 21)
        Me.EventH4.TabIndex = 548
        Me.EventH4.Text = "Do Nothing"
        Me.EventH4.Visible = False
        '
        'EventH3
        '
        Me.EventH3.DropDownWidth = 300
        Me.EventH3.FormattingEnabled = True
        Me.EventH3.Location = New System.Drawing.Point(1032, 335)
        Me.EventH3.Name = "EventH3"
        Me.EventH3.Size = New System.Drawing.Size(142, 21)
        Me.EventH3.TabIndex = 547
        Me.EventH3.Text = "Do Nothing"
        Me.EventH3.Visible = False
        '
        'EventH2
        '
        Me.EventH2.DropDownWidth = 300
        Me.EventH2.FormattingEnabled = True
        Me.EventH2.Location = New System.Drawing.Point(1032, 308)
        Me.EventH2.Name = "EventH2"
        Me.EventH2.Size = New System.Drawing.Size(142, 21)
        Me.EventH2.TabIndex = 546
        Me.EventH2.Text = "Do Nothing"
        Me.EventH2.Visible = False
        '
        'EventH1
        '
        Me.EventH1.DropDownWidth = 300
        Me.EventH1.FormattingEnabled = True
        Me.EventH1.Location = New System.Drawing.Point(1032, 281)
        Me.EventH1.Name = "EventH1"
        Me.EventH1.Size = New System.Drawing.Size(142, 21)
        Me.EventH1.TabIndex = 545
        Me.EventH1.Text = "Do Nothing"
        Me.EventH1.Visible = False
        '
        'EventG4
        '
        Me.EventG4.DropDownWidth = 300
        Me.EventG4.FormattingEnabled = True
        Me.EventG4.Location = New System.Drawing.Point(886, 362)
        Me.EventG4.Name = "EventG4"
        Me.EventG4.Size = New System.Drawing.Size(142, 21)
        Me.EventG4.TabIndex = 544
        Me.EventG4.Text = "Do Nothing"
        Me.EventG4.Visible = False
        '
        'EventG3
        '
        Me.EventG3.DropDownWidth = 300
        Me.EventG3.FormattingEnabled = True
        Me.EventG3.Location = New System.Drawing.Point(886, 335)
        Me.EventG3.Name = "EventG3"
        Me.EventG3.Size = New System.Drawing.Size(142, 21)
        Me.EventG3.TabIndex = 543
        Me.EventG3.Text = "Do Nothing"
        Me.EventG3.Visible = False
        '
        'EventG2
        '
        Me.EventG2.DropDownWidth = 300
        Me.EventG2.FormattingEnabled = True
        Me.EventG2.Location = New System.Drawing.Point(886, 308)
        Me.EventG2.Name = "EventG2"
        Me.EventG2.Size = New System.Drawing.Size(142, 21)
        Me.EventG2.TabIndex = 542
        Me.EventG2.Text = "Do Nothing"
        Me.EventG2.Visible = False
        '
        'EventG1
        '
        Me.EventG1.DropDownWidth = 300
        Me.EventG1.FormattingEnabled = True
        Me.EventG1.Location = New System.Drawing.Point(886, 281)
        Me.EventG1.Name = "EventG1"
        Me.EventG1.Size = New System.Drawing.Size(142, 21)
        Me.EventG1.TabIndex = 541
        Me.EventG1.Text = "Do Nothing"
        Me.EventG1.Visible = False
        '
        'TranslatorLimit5
        '
        Me.TranslatorLimit5.AcceptsReturn = True
        Me.TranslatorLimit5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorLimit5.Location = New System.Drawing.Point(674, 241)
        Me.TranslatorLimit5.Name = "TranslatorLimit5"
        Me.TranslatorLimit5.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorLimit5.TabIndex = 540
        Me.TranslatorLimit5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorLimit5.Visible = False
        '
        'LimitLabel5
        '
        Me.LimitLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel5.Location = New System.Drawing.Point(674, 175)
        Me.LimitLabel5.Name = "LimitLabel5"
        Me.LimitLabel5.Size = New System.Drawing.Size(113, 24)
        Me.LimitLabel5.TabIndex = 539
        Me.LimitLabel5.Text = "Limit 5"
        Me.LimitLabel5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LimitLabel5.Visible = False
        '
        'Limit5
        '
        Me.Limit5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limit5.Location = New System.Drawing.Point(674, 202)
        Me.Limit5.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Limit5.Name = "Limit5"
        Me.Limit5.Size = New System.Drawing.Size(117, 35)
        Me.Limit5.TabIndex = 538
        Me.Limit5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Limit5.Value = New Decimal(New Integer() {185, 0, 0, 0})
        Me.Limit5.Visible = False
        '
        'TranslatorLimit4
        '
        Me.TranslatorLimit4.AcceptsReturn = True
        Me.TranslatorLimit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorLimit4.Location = New System.Drawing.Point(529, 241)
        Me.TranslatorLimit4.Name = "TranslatorLimit4"
        Me.TranslatorLimit4.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorLimit4.TabIndex = 537
        Me.TranslatorLimit4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorLimit4.Visible = False
        '
        'LimitLabel4
        '
        Me.LimitLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel4.Location = New System.Drawing.Point(529, 175)
        Me.LimitLabel4.Name = "LimitLabel4"
        Me.LimitLabel4.Size = New System.Drawing.Size(113, 24)
        Me.LimitLabel4.TabIndex = 536
        Me.LimitLabel4.Text = "Limit 4"
        Me.LimitLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LimitLabel4.Visible = False
        '
        'Limit4
        '
        Me.Limit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limit4.Location = New System.Drawing.Point(529, 202)
        Me.Limit4.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Limit4.Name = "Limit4"
        Me.Limit4.Size = New System.Drawing.Size(117, 35)
        Me.Limit4.TabIndex = 535
        Me.Limit4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Limit4.Value = New Decimal(New Integer() {155, 0, 0, 0})
        Me.Limit4.Visible = False
        '
        'TranslatorLimit3
        '
        Me.TranslatorLimit3.AcceptsReturn = True
        Me.TranslatorLimit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorLimit3.Location = New System.Drawing.Point(383, 241)
        Me.TranslatorLimit3.Name = "TranslatorLimit3"
        Me.TranslatorLimit3.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorLimit3.TabIndex = 534
        Me.TranslatorLimit3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorLimit3.Visible = False
        '
        'LimitLabel3
        '
        Me.LimitLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel3.Location = New System.Drawing.Point(383, 173)
        Me.LimitLabel3.Name = "LimitLabel3"
        Me.LimitLabel3.Size = New System.Drawing.Size(117, 24)
        Me.LimitLabel3.TabIndex = 533
        Me.LimitLabel3.Text = "Limit 3"
        Me.LimitLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LimitLabel3.Visible = False
        '
        'Limit3
        '
        Me.Limit3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limit3.Location = New System.Drawing.Point(383, 202)
        Me.Limit3.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Limit3.Name = "Limit3"
        Me.Limit3.Size = New System.Drawing.Size(117, 35)
        Me.Limit3.TabIndex = 532
        Me.Limit3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Limit3.Value = New Decimal(New Integer() {125, 0, 0, 0})
        Me.Limit3.Visible = False
        '
        'EventF4
        '
        Me.EventF4.DropDownWidth = 300
        Me.EventF4.FormattingEnabled = True
        Me.EventF4.Location = New System.Drawing.Point(740, 362)
        Me.EventF4.Name = "EventF4"
        Me.EventF4.Size = New System.Drawing.Size(142, 21)
        Me.EventF4.TabIndex = 530
        Me.EventF4.Text = "Do Nothing"
        Me.EventF4.Visible = False
        '
        'EventF3
        '
        Me.EventF3.DropDownWidth = 300
        Me.EventF3.FormattingEnabled = True
        Me.EventF3.Location = New System.Drawing.Point(740, 335)
        Me.EventF3.Name = "EventF3"
        Me.EventF3.Size = New System.Drawing.Size(142, 21)
        Me.EventF3.TabIndex = 529
        Me.EventF3.Text = "Do Nothing"
        Me.EventF3.Visible = False
        '
        'EventF2
        '
        Me.EventF2.DropDownWidth = 300
        Me.EventF2.FormattingEnabled = True
        Me.EventF2.Location = New System.Drawing.Point(740, 308)
        Me.EventF2.Name = "EventF2"
        Me.EventF2.Size = New System.Drawing.Size(142, 21)
        Me.EventF2.TabIndex = 528
        Me.EventF2.Text = "Do Nothing"
        Me.EventF2.Visible = False
        '
        'EventF1
        '
        Me.EventF1.DropDownWidth = 300
        Me.EventF1.FormattingEnabled = True
        Me.EventF1.Location = New System.Drawing.Point(740, 281)
        Me.EventF1.Name = "EventF1"
        Me.EventF1.Size = New System.Drawing.Size(142, 21)
        Me.EventF1.TabIndex = 527
        Me.EventF1.Text = "Do Nothing"
        Me.EventF1.Visible = False
        '
        'EventE4
        '
        Me.EventE4.DropDownWidth = 300
        Me.EventE4.FormattingEnabled = True
        Me.EventE4.Location = New System.Drawing.Point(594, 362)
        Me.EventE4.Name = "EventE4"
        Me.EventE4.Size = New System.Drawing.Size(142, 21)
        Me.EventE4.TabIndex = 525
        Me.EventE4.Text = "Do Nothing"
        Me.EventE4.Visible = False
        '
        'EventE3
        '
        Me.EventE3.DropDownWidth = 300
        Me.EventE3.FormattingEnabled = True
        Me.EventE3.Location = New System.Drawing.Point(594, 335)
        Me.EventE3.Name = "EventE3"
        Me.EventE3.Size = New System.Drawing.Size(142, 21)
        Me.EventE3.TabIndex = 524
        Me.EventE3.Text = "Do Nothing"
        Me.EventE3.Visible = False
        '
        'EventE2
        '
        Me.EventE2.DropDownWidth = 300
        Me.EventE2.FormattingEnabled = True
        Me.EventE2.Location = New System.Drawing.Point(594, 308)
        Me.EventE2.Name = "EventE2"
        Me.EventE2.Size = New System.Drawing.Size(142, 21)
        Me.EventE2.TabIndex = 523
        Me.EventE2.Text = "Do Nothing"
        Me.EventE2.Visible = False
        '
        'EventE1
        '
        Me.EventE1.DropDownWidth = 300
        Me.EventE1.FormattingEnabled = True
        Me.EventE1.Location = New System.Drawing.Point(594, 281)
        Me.EventE1.Name = "EventE1"
        Me.EventE1.Size = New System.Drawing.Size(142, 21)
        Me.EventE1.TabIndex = 522
        Me.EventE1.Text = "Do Nothing"
        Me.EventE1.Visible = False
        '
        'EventD4
        '
        Me.EventD4.DropDownWidth = 300
        Me.EventD4.FormattingEnabled = True
        Me.EventD4.Location = New System.Drawing.Point(448, 362)
        Me.EventD4.Name = "EventD4"
        Me.EventD4.Size = New System.Drawing.Size(142, 21)
        Me.EventD4.TabIndex = 520
        Me.EventD4.Text = "Do Nothing"
        Me.EventD4.Visible = False
        '
        'EventD3
        '
        Me.EventD3.DropDownWidth = 300
        Me.EventD3.FormattingEnabled = True
        Me.EventD3.Location = New System.Drawing.Point(448, 335)
        Me.EventD3.Name = "EventD3"
        Me.EventD3.Size = New System.Drawing.Size(142, 21)
        Me.EventD3.TabIndex = 519
        Me.EventD3.Text = "Do Nothing"
        Me.EventD3.Visible = False
        '
        'EventD2
        '
        Me.EventD2.DropDownWidth = 300
        Me.EventD2.FormattingEnabled = True
        Me.EventD2.Location = New System.Drawing.Point(448, 308)
        Me.EventD2.Name = "EventD2"
        Me.EventD2.Size = New System.Drawing.Size(142, 21)
        Me.EventD2.TabIndex = 518
        Me.EventD2.Text = "Do Nothing"
        Me.EventD2.Visible = False
        '
        'EventD1
        '
        Me.EventD1.DropDownWidth = 300
        Me.EventD1.FormattingEnabled = True
        Me.EventD1.Location = New System.Drawing.Point(448, 281)
        Me.EventD1.Name = "EventD1"
        Me.EventD1.Size = New System.Drawing.Size(142, 21)
        Me.EventD1.TabIndex = 517
        Me.EventD1.Text = "Do Nothing"
        Me.EventD1.Visible = False
        '
        'TranslatorLimit2
        '
        Me.TranslatorLimit2.AcceptsReturn = True
        Me.TranslatorLimit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorLimit2.Location = New System.Drawing.Point(236, 241)
        Me.TranslatorLimit2.Name = "TranslatorLimit2"
        Me.TranslatorLimit2.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorLimit2.TabIndex = 516
        Me.TranslatorLimit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorLimit2.Visible = False
        '
        'TranslatorLimit1
        '
        Me.TranslatorLimit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorLimit1.Location = New System.Drawing.Point(91, 243)
        Me.TranslatorLimit1.Name = "TranslatorLimit1"
        Me.TranslatorLimit1.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorLimit1.TabIndex = 515
        Me.TranslatorLimit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorLimit1.Visible = False
        '
        'TranslatorSensorValue
        '
        Me.TranslatorSensorValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorSensorValue.Location = New System.Drawing.Point(12, 128)
        Me.TranslatorSensorValue.Name = "TranslatorSensorValue"
        Me.TranslatorSensorValue.Size = New System.Drawing.Size(1161, 24)
        Me.TranslatorSensorValue.TabIndex = 514
        Me.TranslatorSensorValue.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.InterpretationMethod)
        Me.GroupBox1.Location = New System.Drawing.Point(615, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 49)
        Me.GroupBox1.TabIndex = 513
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hardware Interpretation Method:"
        Me.GroupBox1.Visible = False
        '
        'InterpretationMethod
        '
        Me.InterpretationMethod.DropDownWidth = 200
        Me.InterpretationMethod.FormattingEnabled = True
        Me.InterpretationMethod.Items.AddRange(New Object() {"8-Bit Analog with Data Smoothing", "16-Bit Analog MSB/LSB with Data Smoothing", "16-Bit Analog LSB/MSB with Data Smoothing", "8-Bit Analog with NO Data Smoothing (Real Time)", "16-Bit Analog MSB/LSB with NO Data Smoothing (Real Time)", "16-Bit Analog LSB/MSB with NO Data Smoothing (Real Time)", "8-Bit Digital", "8-Bit Digital Reverse Bit Order", "16-Bit Analog MSB/LSB with NO Smoothing Exclude 0 (SONAR)", "16-Bit Analog MSB/LSB with Smoothing Exclude 0 (SONAR)", "8-Bit Digital Using Byte 1 of Sensor Result Value", "8-Bit Digital Using Byte 2 of Sensor Result Value", "8-Bit Digital Using Byte 3 of Sensor Result Value", "8-Bit Digital Using Byte 4 of Sensor Result Value", "8-Bit Analog Using Byte 1 of Sensor Result Value", "8-Bit Analog Using Byte 2 of Sensor Result Value", "8-Bit Analog Using Byte 3 of Sensor Result Value", "8-Bit Analog Using Byte 4 of Sensor Result Value"})
        Me.InterpretationMethod.Location = New System.Drawing.Point(8, 19)
        Me.InterpretationMethod.Name = "InterpretationMethod"
        Me.InterpretationMethod.Size = New System.Drawing.Size(343, 21)
        Me.InterpretationMethod.TabIndex = 512
        Me.InterpretationMethod.Text = "8-Bit Analog with Data Smoothing"
        '
        'LimitLabel2
        '
        Me.LimitLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel2.Location = New System.Drawing.Point(236, 175)
        Me.LimitLabel2.Name = "LimitLabel2"
        Me.LimitLabel2.Size = New System.Drawing.Size(113, 24)
        Me.LimitLabel2.TabIndex = 509
        Me.LimitLabel2.Text = "Limit 2"
        Me.LimitLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LimitLabel2.Visible = False
        '
        'LimitLabel1
        '
        Me.LimitLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LimitLabel1.Location = New System.Drawing.Point(91, 177)
        Me.LimitLabel1.Name = "LimitLabel1"
        Me.LimitLabel1.Size = New System.Drawing.Size(113, 22)
        Me.LimitLabel1.TabIndex = 508
        Me.LimitLabel1.Text = "Limit 1"
        Me.LimitLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LimitLabel1.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(279, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 35)
        Me.Label4.TabIndex = 507
        Me.Label4.Text = "Set to 0 to Make this Evaluation Inactive"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(134, 93)
        Me.ProgressBar2.Maximum = 65535
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(1039, 29)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 494
        Me.ProgressBar2.Visible = False
        '
        'EventC4
        '
        Me.EventC4.DropDownWidth = 300
        Me.EventC4.FormattingEnabled = True
        Me.EventC4.Location = New System.Drawing.Point(302, 362)
        Me.EventC4.Name = "EventC4"
        Me.EventC4.Size = New System.Drawing.Size(142, 21)
        Me.EventC4.TabIndex = 503
        Me.EventC4.Text = "Do Nothing"
        Me.EventC4.Visible = False
        '
        'EventC3
        '
        Me.EventC3.DropDownWidth = 300
        Me.EventC3.FormattingEnabled = True
        Me.EventC3.Location = New System.Drawing.Point(302, 335)
        Me.EventC3.Name = "EventC3"
        Me.EventC3.Size = New System.Drawing.Size(142, 21)
        Me.EventC3.TabIndex = 502
        Me.EventC3.Text = "Do Nothing"
        Me.EventC3.Visible = False
        '
        'EventC2
        '
        Me.EventC2.DropDownWidth = 300
        Me.EventC2.FormattingEnabled = True
        Me.EventC2.Location = New System.Drawing.Point(302, 308)
        Me.EventC2.Name = "EventC2"
        Me.EventC2.Size = New System.Drawing.Size(142, 21)
        Me.EventC2.TabIndex = 501
        Me.EventC2.Text = "Do Nothing"
        Me.EventC2.Visible = False
        '
        'EventC1
        '
        Me.EventC1.DropDownWidth = 300
        Me.EventC1.FormattingEnabled = True
        Me.EventC1.Location = New System.Drawing.Point(302, 281)
        Me.EventC1.Name = "EventC1"
        Me.EventC1.Size = New System.Drawing.Size(142, 21)
        Me.EventC1.TabIndex = 500
        Me.EventC1.Text = "Do Nothing"
        Me.EventC1.Visible = False
        '
        'Limit2
        '
        Me.Limit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limit2.Location = New System.Drawing.Point(236, 202)
        Me.Limit2.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Limit2.Name = "Limit2"
        Me.Limit2.Size = New System.Drawing.Size(117, 35)
        Me.Limit2.TabIndex = 499
        Me.Limit2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Limit2.Value = New Decimal(New Integer() {95, 0, 0, 0})
        Me.Limit2.Visible = False
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(9, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(160, 35)
        Me.Label27.TabIndex = 495
        Me.Label27.Text = "How Many Limits does this Input Have?"
        '
        'Limit1
        '
        Me.Limit1.BackColor = System.Drawing.Color.White
        Me.Limit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Limit1.Location = New System.Drawing.Point(91, 202)
        Me.Limit1.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.Limit1.Name = "Limit1"
        Me.Limit1.Size = New System.Drawing.Size(117, 35)
        Me.Limit1.TabIndex = 491
        Me.Limit1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Limit1.Value = New Decimal(New Integer() {65, 0, 0, 0})
        Me.Limit1.Visible = False
        '
        'EventA1
        '
        Me.EventA1.DropDownWidth = 300
        Me.EventA1.FormattingEnabled = True
        Me.EventA1.Location = New System.Drawing.Point(10, 281)
        Me.EventA1.Name = "EventA1"
        Me.EventA1.Size = New System.Drawing.Size(142, 21)
        Me.EventA1.TabIndex = 0
        Me.EventA1.Text = "Do Nothing"
        Me.EventA1.Visible = False
        '
        'EventB4
        '
        Me.EventB4.DropDownWidth = 300
        Me.EventB4.FormattingEnabled = True
        Me.EventB4.Location = New System.Drawing.Point(156, 362)
        Me.EventB4.Name = "EventB4"
        Me.EventB4.Size = New System.Drawing.Size(142, 21)
        Me.EventB4.TabIndex = 7
        Me.EventB4.Text = "Do Nothing"
        Me.EventB4.Visible = False
        '
        'EventA2
        '
        Me.EventA2.DropDownWidth = 300
        Me.EventA2.FormattingEnabled = True
        Me.EventA2.Location = New System.Drawing.Point(10, 308)
        Me.EventA2.Name = "EventA2"
        Me.EventA2.Size = New System.Drawing.Size(142, 21)
        Me.EventA2.TabIndex = 1
        Me.EventA2.Text = "Do Nothing"
        Me.EventA2.Visible = False
        '
        'EventB3
        '
        Me.EventB3.DropDownWidth = 300
        Me.EventB3.FormattingEnabled = True
        Me.EventB3.Location = New System.Drawing.Point(156, 335)
        Me.EventB3.Name = "EventB3"
        Me.EventB3.Size = New System.Drawing.Size(142, 21)
        Me.EventB3.TabIndex = 6
        Me.EventB3.Text = "Do Nothing"
        Me.EventB3.Visible = False
        '
        'EventA3
        '
        Me.EventA3.DropDownWidth = 300
        Me.EventA3.FormattingEnabled = True
        Me.EventA3.Location = New System.Drawing.Point(10, 335)
        Me.EventA3.Name = "EventA3"
        Me.EventA3.Size = New System.Drawing.Size(142, 21)
        Me.EventA3.TabIndex = 2
        Me.EventA3.Text = "Do Nothing"
        Me.EventA3.Visible = False
        '
        'EventB2
        '
        Me.EventB2.DropDownWidth = 300
        Me.EventB2.FormattingEnabled = True
        Me.EventB2.Location = New System.Drawing.Point(156, 308)
        Me.EventB2.Name = "EventB2"
        Me.EventB2.Size = New System.Drawing.Size(142, 21)
        Me.EventB2.TabIndex = 5
        Me.EventB2.Text = "Do Nothing"
        Me.EventB2.Visible = False
        '
        'EventA4
        '
        Me.EventA4.DropDownWidth = 300
        Me.EventA4.FormattingEnabled = True
        Me.EventA4.Location = New System.Drawing.Point(10, 362)
        Me.EventA4.Name = "EventA4"
        Me.EventA4.Size = New System.Drawing.Size(142, 21)
        Me.EventA4.TabIndex = 3
        Me.EventA4.Text = "Do Nothing"
        Me.EventA4.Visible = False
        '
        'EventB1
        '
        Me.EventB1.DropDownWidth = 300
        Me.EventB1.FormattingEnabled = True
        Me.EventB1.Location = New System.Drawing.Point(156, 281)
        Me.EventB1.Name = "EventB1"
        Me.EventB1.Size = New System.Drawing.Size(142, 21)
        Me.EventB1.TabIndex = 4
        Me.EventB1.Text = "Do Nothing"
        Me.EventB1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(794, 472)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(395, 16)
        Me.Label1.TabIndex = 504
        Me.Label1.Text = "As Sensor Values Cross Limits, Events will be Triggered"
        Me.Label1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Source
        '
        Me.Source.BackColor = System.Drawing.Color.LightGray
        Me.Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Source.Location = New System.Drawing.Point(5, 12)
        Me.Source.Name = "Source"
        Me.Source.Size = New System.Drawing.Size(1184, 22)
        Me.Source.TabIndex = 514
        '
        'Message
        '
        Me.Message.BackColor = System.Drawing.Color.Red
        Me.Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Message.ForeColor = System.Drawing.Color.Yellow
        Me.Message.Location = New System.Drawing.Point(255, 474)
        Me.Message.Name = "Message"
        Me.Message.Size = New System.Drawing.Size(533, 16)
        Me.Message.TabIndex = 562
        Me.Message.Text = "LIMITS NOT SAVED!  Limits Must be in Ascending Order from Left to Right, Lowest L" & _
    "imit Value First"
        Me.Message.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Message.Visible = False
        '
        'frmSetupEvaluationParametersAnalogTLEE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1192, 492)
        Me.Controls.Add(Me.Message)
        Me.Controls.Add(Me.Source)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Events)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmSetupEvaluationParametersAnalogTLEE"
        Me.Text = "Fusion Reactor: Setup Evaluation Parameters: (Evaluate Analog Sensor Data)"
        CType(Me.Limits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.Limit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Limit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Limit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Limit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Limit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Limit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Limit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RawSensorValue As System.Windows.Forms.TextBox
    Friend WithEvents Events As System.Windows.Forms.CheckedListBox
    Friend WithEvents Limits As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents EventB4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventB3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventB2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventB1 As System.Windows.Forms.ComboBox
    Friend WithEvents Limit1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents EventA4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventA3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventA2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventA1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EventC4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventC3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventC2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventC1 As System.Windows.Forms.ComboBox
    Friend WithEvents Limit2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LimitLabel2 As System.Windows.Forms.Label
    Friend WithEvents LimitLabel1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InterpretationMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Source As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Translator As System.Windows.Forms.ComboBox
    Friend WithEvents TranslatorLimit2 As System.Windows.Forms.TextBox
    Friend WithEvents TranslatorLimit1 As System.Windows.Forms.TextBox
    Friend WithEvents TranslatorSensorValue As System.Windows.Forms.TextBox
    Friend WithEvents TranslatorLimit5 As System.Windows.Forms.TextBox
    Friend WithEvents LimitLabel5 As System.Windows.Forms.Label
    Friend WithEvents Limit5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TranslatorLimit4 As System.Windows.Forms.TextBox
    Friend WithEvents LimitLabel4 As System.Windows.Forms.Label
    Friend WithEvents Limit4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TranslatorLimit3 As System.Windows.Forms.TextBox
    Friend WithEvents LimitLabel3 As System.Windows.Forms.Label
    Friend WithEvents Limit3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents EventF4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventF3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventF2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventF1 As System.Windows.Forms.ComboBox
    Friend WithEvents EventE4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventE3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventE2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventE1 As System.Windows.Forms.ComboBox
    Friend WithEvents EventD4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventD3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventD2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventD1 As System.Windows.Forms.ComboBox
    Friend WithEvents TranslatorLimit7 As System.Windows.Forms.TextBox
    Friend WithEvents LimitLabel7 As System.Windows.Forms.Label
    Friend WithEvents Limit7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TranslatorLimit6 As System.Windows.Forms.TextBox
    Friend WithEvents LimitLabel6 As System.Windows.Forms.Label
    Friend WithEvents Limit6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents EventH4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventH3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventH2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventH1 As System.Windows.Forms.ComboBox
    Friend WithEvents EventG4 As System.Windows.Forms.ComboBox
    Friend WithEvents EventG3 As System.Windows.Forms.ComboBox
    Friend WithEvents EventG2 As System.Windows.Forms.ComboBox
    Friend WithEvents EventG1 As System.Windows.Forms.ComboBox
    Friend WithEvents Des8 As System.Windows.Forms.Label
    Friend WithEvents Des7 As System.Windows.Forms.Label
    Friend WithEvents Des6 As System.Windows.Forms.Label
    Friend WithEvents Des5 As System.Windows.Forms.Label
    Friend WithEvents Des4 As System.Windows.Forms.Label
    Friend WithEvents Des3 As System.Windows.Forms.Label
    Friend WithEvents Des2 As System.Windows.Forms.Label
    Friend WithEvents Message As System.Windows.Forms.Label
    Friend WithEvents Des1 As System.Windows.Forms.Label
End Class
