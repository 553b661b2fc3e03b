<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupEvaluationParametersAnalog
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
        Me.TranslatorUpperLimit = New System.Windows.Forms.TextBox()
        Me.TranslatorLowerLimit = New System.Windows.Forms.TextBox()
        Me.TranslatorSensorValue = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.InterpretationMethod = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EventC4 = New System.Windows.Forms.ComboBox()
        Me.EventC3 = New System.Windows.Forms.ComboBox()
        Me.EventC2 = New System.Windows.Forms.ComboBox()
        Me.EventC1 = New System.Windows.Forms.ComboBox()
        Me.UpperLimit = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LowerLimit = New System.Windows.Forms.NumericUpDown()
        Me.EventA1 = New System.Windows.Forms.ComboBox()
        Me.EventB4 = New System.Windows.Forms.ComboBox()
        Me.EventA2 = New System.Windows.Forms.ComboBox()
        Me.EventB3 = New System.Windows.Forms.ComboBox()
        Me.EventA3 = New System.Windows.Forms.ComboBox()
        Me.EventB2 = New System.Windows.Forms.ComboBox()
        Me.EventA4 = New System.Windows.Forms.ComboBox()
        Me.EventB1 = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Source = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Translator = New System.Windows.Forms.ComboBox()
        CType(Me.Limits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.UpperLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LowerLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 398)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(189, 19)
        Me.Label12.TabIndex = 493
        Me.Label12.Text = "Real-Time Sensor Value:"
        Me.Label12.Visible = False
        '
        'RawSensorValue
        '
        Me.RawSensorValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RawSensorValue.Location = New System.Drawing.Point(16, 88)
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
        Me.Limits.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Limits.Name = "Limits"
        Me.Limits.Size = New System.Drawing.Size(81, 35)
        Me.Limits.TabIndex = 492
        Me.Limits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TranslatorUpperLimit)
        Me.GroupBox6.Controls.Add(Me.TranslatorLowerLimit)
        Me.GroupBox6.Controls.Add(Me.TranslatorSensorValue)
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Controls.Add(Me.Label4)
        Me.GroupBox6.Controls.Add(Me.ProgressBar2)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.EventC4)
        Me.GroupBox6.Controls.Add(Me.EventC3)
        Me.GroupBox6.Controls.Add(Me.EventC2)
        Me.GroupBox6.Controls.Add(Me.EventC1)
        Me.GroupBox6.Controls.Add(Me.UpperLimit)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Limits)
        Me.GroupBox6.Controls.Add(Me.RawSensorValue)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.LowerLimit)
        Me.GroupBox6.Controls.Add(Me.EventA1)
        Me.GroupBox6.Controls.Add(Me.EventB4)
        Me.GroupBox6.Controls.Add(Me.EventA2)
        Me.GroupBox6.Controls.Add(Me.EventB3)
        Me.GroupBox6.Controls.Add(Me.EventA3)
        Me.GroupBox6.Controls.Add(Me.EventB2)
        Me.GroupBox6.Controls.Add(Me.EventA4)
        Me.GroupBox6.Controls.Add(Me.EventB1)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 57)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(853, 338)
        Me.GroupBox6.TabIndex = 493
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Define Input Limits"
        '
        'TranslatorUpperLimit
        '
        Me.TranslatorUpperLimit.AcceptsReturn = True
        Me.TranslatorUpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorUpperLimit.Location = New System.Drawing.Point(524, 224)
        Me.TranslatorUpperLimit.Name = "TranslatorUpperLimit"
        Me.TranslatorUpperLimit.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorUpperLimit.TabIndex = 516
        Me.TranslatorUpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorUpperLimit.Visible = False
        '
        'TranslatorLowerLimit
        '
        Me.TranslatorLowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorLowerLimit.Location = New System.Drawing.Point(202, 224)
        Me.TranslatorLowerLimit.Name = "TranslatorLowerLimit"
        Me.TranslatorLowerLimit.Size = New System.Drawing.Size(117, 24)
        Me.TranslatorLowerLimit.TabIndex = 515
        Me.TranslatorLowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TranslatorLowerLimit.Visible = False
        '
        'TranslatorSensorValue
        '
        Me.TranslatorSensorValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranslatorSensorValue.Location = New System.Drawing.Point(16, 123)
        Me.TranslatorSensorValue.Name = "TranslatorSensorValue"
        Me.TranslatorSensorValue.Size = New System.Drawing.Size(821, 24)
        Me.TranslatorSensorValue.TabIndex = 514
        Me.TranslatorSensorValue.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.InterpretationMethod)
        Me.GroupBox1.Location = New System.Drawing.Point(487, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(360, 49)
        Me.GroupBox1.TabIndex = 513
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Interpretation Method:"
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
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(667, 169)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 13)
        Me.Label7.TabIndex = 511
        Me.Label7.Text = "Events Triggered Above Limit"
        Me.Label7.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(347, 169)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 13)
        Me.Label3.TabIndex = 510
        Me.Label3.Text = "Events Triggered Above Limit"
        Me.Label3.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(520, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 24)
        Me.Label6.TabIndex = 509
        Me.Label6.Text = "Upper Limit"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(198, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 22)
        Me.Label5.TabIndex = 508
        Me.Label5.Text = "Lower Limit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.Visible = False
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
        Me.ProgressBar2.Location = New System.Drawing.Point(139, 88)
        Me.ProgressBar2.Maximum = 65535
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(698, 29)
        Me.ProgressBar2.Step = 1
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 494
        Me.ProgressBar2.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 169)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 13)
        Me.Label2.TabIndex = 505
        Me.Label2.Text = "Events Triggered Below Limit"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(199, 309)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(395, 16)
        Me.Label1.TabIndex = 504
        Me.Label1.Text = "As Sensor Values Cross Limits, Events will be Triggered"
        Me.Label1.Visible = False
        '
        'EventC4
        '
        Me.EventC4.DropDownWidth = 200
        Me.EventC4.FormattingEnabled = True
        Me.EventC4.Location = New System.Drawing.Point(657, 266)
        Me.EventC4.Name = "EventC4"
        Me.EventC4.Size = New System.Drawing.Size(180, 21)
        Me.EventC4.TabIndex = 503
        Me.EventC4.Text = "Do Nothing"
        Me.EventC4.Visible = False
        '
        'EventC3
        '
        Me.EventC3.DropDownWidth = 200
        Me.EventC3.FormattingEnabled = True
        Me.EventC3.Location = New System.Drawing.Point(657, 239)
        Me.EventC3.Name = "EventC3"
        Me.EventC3.Size = New System.Drawing.Size(180, 21)
        Me.EventC3.TabIndex = 502
        Me.EventC3.Text = "Do Nothing"
        Me.EventC3.Visible = False
        '
        'EventC2
        '
        Me.EventC2.DropDownWidth = 200
        Me.EventC2.FormattingEnabled = True
        Me.EventC2.Location = New System.Drawing.Point(657, 212)
        Me.EventC2.Name = "EventC2"
        Me.EventC2.Size = New System.Drawing.Size(180, 21)
        Me.EventC2.TabIndex = 501
        Me.EventC2.Text = "Do Nothing"
        Me.EventC2.Visible = False
        '
        'EventC1
        '
        Me.EventC1.DropDownWidth = 200
        Me.EventC1.FormattingEnabled = True
        Me.EventC1.Location = New System.Drawing.Point(657, 185)
        Me.EventC1.Name = "EventC1"
        Me.EventC1.Size = New System.Drawing.Size(180, 21)
        Me.EventC1.TabIndex = 500
        Me.EventC1.Text = "Do Nothing"
        Me.EventC1.Visible = False
        '
        'UpperLimit
        '
        Me.UpperLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpperLimit.Location = New System.Drawing.Point(524, 185)
        Me.UpperLimit.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.UpperLimit.Name = "UpperLimit"
        Me.UpperLimit.Size = New System.Drawing.Size(117, 35)
        Me.UpperLimit.TabIndex = 499
        Me.UpperLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UpperLimit.Value = New Decimal(New Integer() {200, 0, 0, 0})
        Me.UpperLimit.Visible = False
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
        'LowerLimit
        '
        Me.LowerLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowerLimit.Location = New System.Drawing.Point(202, 183)
        Me.LowerLimit.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.LowerLimit.Name = "LowerLimit"
        Me.LowerLimit.Size = New System.Drawing.Size(117, 35)
        Me.LowerLimit.TabIndex = 491
        Me.LowerLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.LowerLimit.Value = New Decimal(New Integer() {110, 0, 0, 0})
        Me.LowerLimit.Visible = False
        '
        'EventA1
        '
        Me.EventA1.DropDownWidth = 200
        Me.EventA1.FormattingEnabled = True
        Me.EventA1.Location = New System.Drawing.Point(11, 185)
        Me.EventA1.Name = "EventA1"
        Me.EventA1.Size = New System.Drawing.Size(180, 21)
        Me.EventA1.TabIndex = 0
        Me.EventA1.Text = "Do Nothing"
        Me.EventA1.Visible = False
        '
        'EventB4
        '
        Me.EventB4.DropDownWidth = 200
        Me.EventB4.FormattingEnabled = True
        Me.EventB4.Location = New System.Drawing.Point(332, 266)
        Me.EventB4.Name = "EventB4"
        Me.EventB4.Size = New System.Drawing.Size(180, 21)
        Me.EventB4.TabIndex = 7
        Me.EventB4.Text = "Do Nothing"
        Me.EventB4.Visible = False
        '
        'EventA2
        '
        Me.EventA2.DropDownWidth = 200
        Me.EventA2.FormattingEnabled = True
        Me.EventA2.Location = New System.Drawing.Point(11, 212)
        Me.EventA2.Name = "EventA2"
        Me.EventA2.Size = New System.Drawing.Size(180, 21)
        Me.EventA2.TabIndex = 1
        Me.EventA2.Text = "Do Nothing"
        Me.EventA2.Visible = False
        '
        'EventB3
        '
        Me.EventB3.DropDownWidth = 200
        Me.EventB3.FormattingEnabled = True
        Me.EventB3.Location = New System.Drawing.Point(332, 239)
        Me.EventB3.Name = "EventB3"
        Me.EventB3.Size = New System.Drawing.Size(180, 21)
        Me.EventB3.TabIndex = 6
        Me.EventB3.Text = "Do Nothing"
        Me.EventB3.Visible = False
        '
        'EventA3
        '
        Me.EventA3.DropDownWidth = 200
        Me.EventA3.FormattingEnabled = True
        Me.EventA3.Location = New System.Drawing.Point(11, 239)
        Me.EventA3.Name = "EventA3"
        Me.EventA3.Size = New System.Drawing.Size(180, 21)
        Me.EventA3.TabIndex = 2
        Me.EventA3.Text = "Do Nothing"
        Me.EventA3.Visible = False
        '
        'EventB2
        '
        Me.EventB2.DropDownWidth = 200
        Me.EventB2.FormattingEnabled = True
        Me.EventB2.Location = New System.Drawing.Point(332, 212)
        Me.EventB2.Name = "EventB2"
        Me.EventB2.Size = New System.Drawing.Size(180, 21)
        Me.EventB2.TabIndex = 5
        Me.EventB2.Text = "Do Nothing"
        Me.EventB2.Visible = False
        '
        'EventA4
        '
        Me.EventA4.DropDownWidth = 200
        Me.EventA4.FormattingEnabled = True
        Me.EventA4.Location = New System.Drawing.Point(11, 266)
        Me.EventA4.Name = "EventA4"
        Me.EventA4.Size = New System.Drawing.Size(180, 21)
        Me.EventA4.TabIndex = 3
        Me.EventA4.Text = "Do Nothing"
        Me.EventA4.Visible = False
        '
        'EventB1
        '
        Me.EventB1.DropDownWidth = 200
        Me.EventB1.FormattingEnabled = True
        Me.EventB1.Location = New System.Drawing.Point(332, 185)
        Me.EventB1.Name = "EventB1"
        Me.EventB1.Size = New System.Drawing.Size(180, 21)
        Me.EventB1.TabIndex = 4
        Me.EventB1.Text = "Do Nothing"
        Me.EventB1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Source
        '
        Me.Source.BackColor = System.Drawing.Color.LightGray
        Me.Source.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Source.Location = New System.Drawing.Point(12, 21)
        Me.Source.Name = "Source"
        Me.Source.Size = New System.Drawing.Size(655, 22)
        Me.Source.TabIndex = 514
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Translator)
        Me.GroupBox2.Location = New System.Drawing.Point(673, 2)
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
        'frmSetupEvaluationParametersAnalog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(873, 420)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Source)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Events)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Name = "frmSetupEvaluationParametersAnalog"
        Me.Text = "Fusion Reactor: Setup Evaluation Parameters: (Evaluate Analog Sensor Data)"
        CType(Me.Limits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.UpperLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LowerLimit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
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
    Friend WithEvents LowerLimit As System.Windows.Forms.NumericUpDown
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
    Friend WithEvents UpperLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InterpretationMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Source As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Translator As System.Windows.Forms.ComboBox
    Friend WithEvents TranslatorUpperLimit As System.Windows.Forms.TextBox
    Friend WithEvents TranslatorLowerLimit As System.Windows.Forms.TextBox
    Friend WithEvents TranslatorSensorValue As System.Windows.Forms.TextBox
End Class
