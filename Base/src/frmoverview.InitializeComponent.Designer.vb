Partial Class frmoverview
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Relay4 = New System.Windows.Forms.Label
        Me.Relay19 = New System.Windows.Forms.Label
        Me.Relay3 = New System.Windows.Forms.Label
        Me.Relay18 = New System.Windows.Forms.Label
        Me.Relay2 = New System.Windows.Forms.Label
        Me.Relay17 = New System.Windows.Forms.Label
        Me.Relay1 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Sensor16 = New System.Windows.Forms.TextBox
        Me.Sensor15 = New System.Windows.Forms.TextBox
        Me.Sensor14 = New System.Windows.Forms.TextBox
        Me.Sensor13 = New System.Windows.Forms.TextBox
        Me.Sensor12 = New System.Windows.Forms.TextBox
        Me.Sensor11 = New System.Windows.Forms.TextBox
        Me.Sensor10 = New System.Windows.Forms.TextBox
        Me.Sensor9 = New System.Windows.Forms.TextBox
        Me.Sensor8 = New System.Windows.Forms.TextBox
        Me.Sensor7 = New System.Windows.Forms.TextBox
        Me.Sensor6 = New System.Windows.Forms.TextBox
        Me.Sensor5 = New System.Windows.Forms.TextBox
        Me.Sensor4 = New System.Windows.Forms.TextBox
        Me.Sensor3 = New System.Windows.Forms.TextBox
        Me.Sensor2 = New System.Windows.Forms.TextBox
        Me.Sensor1 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TriggerEvent = New System.Windows.Forms.ComboBox
        Me.TriggerAgain = New System.Windows.Forms.Button
        Me.DetailMap = New System.Windows.Forms.Button
        Me.IxbelioOn = New System.Windows.Forms.Label
        Me.ReactorOn = New System.Windows.Forms.Label
        Me.ProXROn = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.IxbelioControlled = New System.Windows.Forms.Label
        Me.ProXRControlled = New System.Windows.Forms.Label
        Me.ReactorControlled = New System.Windows.Forms.Label
        Me.MaskAND_Off = New System.Windows.Forms.Label
        Me.MaskAND_On = New System.Windows.Forms.Label
        Me.MaskOR_Off = New System.Windows.Forms.Label
        Me.MaskOR_On = New System.Windows.Forms.Label
        Me.GiveControl = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToProXRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToIxbelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Events = New System.Windows.Forms.CheckedListBox
        Me.B7 = New System.Windows.Forms.Label
        Me.B0_1 = New System.Windows.Forms.Label
        Me.B1_1 = New System.Windows.Forms.Label
        Me.B2_1 = New System.Windows.Forms.Label
        Me.B3_1 = New System.Windows.Forms.Label
        Me.B4_1 = New System.Windows.Forms.Label
        Me.B5_1 = New System.Windows.Forms.Label
        Me.B6_1 = New System.Windows.Forms.Label
        Me.B7_1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CounterRaw1 = New System.Windows.Forms.Label
        Me.TestDown1 = New System.Windows.Forms.Button
        Me.TestUp1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TestUp2 = New System.Windows.Forms.Button
        Me.TestDown2 = New System.Windows.Forms.Button
        Me.CounterRaw2 = New System.Windows.Forms.Label
        Me.B0_2 = New System.Windows.Forms.Label
        Me.B1_2 = New System.Windows.Forms.Label
        Me.B2_2 = New System.Windows.Forms.Label
        Me.B3_2 = New System.Windows.Forms.Label
        Me.B4_2 = New System.Windows.Forms.Label
        Me.B5_2 = New System.Windows.Forms.Label
        Me.B6_2 = New System.Windows.Forms.Label
        Me.B7_2 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TestUp3 = New System.Windows.Forms.Button
        Me.TestDown3 = New System.Windows.Forms.Button
        Me.CounterRaw3 = New System.Windows.Forms.Label
        Me.B0_3 = New System.Windows.Forms.Label
        Me.B1_3 = New System.Windows.Forms.Label
        Me.B2_3 = New System.Windows.Forms.Label
        Me.B3_3 = New System.Windows.Forms.Label
        Me.B4_3 = New System.Windows.Forms.Label
        Me.B5_3 = New System.Windows.Forms.Label
        Me.B6_3 = New System.Windows.Forms.Label
        Me.B7_3 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TestUp4 = New System.Windows.Forms.Button
        Me.TestDown4 = New System.Windows.Forms.Button
        Me.CounterRaw4 = New System.Windows.Forms.Label
        Me.B0_4 = New System.Windows.Forms.Label
        Me.B1_4 = New System.Windows.Forms.Label
        Me.B2_4 = New System.Windows.Forms.Label
        Me.B3_4 = New System.Windows.Forms.Label
        Me.B4_4 = New System.Windows.Forms.Label
        Me.B5_4 = New System.Windows.Forms.Label
        Me.B6_4 = New System.Windows.Forms.Label
        Me.B7_4 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.TestUp5 = New System.Windows.Forms.Button
        Me.TestDown5 = New System.Windows.Forms.Button
        Me.CounterRaw5 = New System.Windows.Forms.Label
        Me.B0_5 = New System.Windows.Forms.Label
        Me.B1_5 = New System.Windows.Forms.Label
        Me.B2_5 = New System.Windows.Forms.Label
        Me.B3_5 = New System.Windows.Forms.Label
        Me.B4_5 = New System.Windows.Forms.Label
        Me.B5_5 = New System.Windows.Forms.Label
        Me.B6_5 = New System.Windows.Forms.Label
        Me.B7_5 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.TestUp6 = New System.Windows.Forms.Button
        Me.TestDown6 = New System.Windows.Forms.Button
        Me.CounterRaw6 = New System.Windows.Forms.Label
        Me.B0_6 = New System.Windows.Forms.Label
        Me.B1_6 = New System.Windows.Forms.Label
        Me.B2_6 = New System.Windows.Forms.Label
        Me.B3_6 = New System.Windows.Forms.Label
        Me.B4_6 = New System.Windows.Forms.Label
        Me.B5_6 = New System.Windows.Forms.Label
        Me.B6_6 = New System.Windows.Forms.Label
        Me.B7_6 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.TestUp7 = New System.Windows.Forms.Button
        Me.TestDown7 = New System.Windows.Forms.Button
        Me.CounterRaw7 = New System.Windows.Forms.Label
        Me.B0_7 = New System.Windows.Forms.Label
        Me.B1_7 = New System.Windows.Forms.Label
        Me.B2_7 = New System.Windows.Forms.Label
        Me.B3_7 = New System.Windows.Forms.Label
        Me.B4_7 = New System.Windows.Forms.Label
        Me.B5_7 = New System.Windows.Forms.Label
        Me.B6_7 = New System.Windows.Forms.Label
        Me.B7_7 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.TestUp8 = New System.Windows.Forms.Button
        Me.TestDown8 = New System.Windows.Forms.Button
        Me.CounterRaw8 = New System.Windows.Forms.Label
        Me.B0_8 = New System.Windows.Forms.Label
        Me.B1_8 = New System.Windows.Forms.Label
        Me.B2_8 = New System.Windows.Forms.Label
        Me.B3_8 = New System.Windows.Forms.Label
        Me.B4_8 = New System.Windows.Forms.Label
        Me.B5_8 = New System.Windows.Forms.Label
        Me.B6_8 = New System.Windows.Forms.Label
        Me.B7_8 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.TestUp9 = New System.Windows.Forms.Button
        Me.TestDown9 = New System.Windows.Forms.Button
        Me.CounterRaw9 = New System.Windows.Forms.Label
        Me.B0_9 = New System.Windows.Forms.Label
        Me.B1_9 = New System.Windows.Forms.Label
        Me.B2_9 = New System.Windows.Forms.Label
        Me.B3_9 = New System.Windows.Forms.Label
        Me.B4_9 = New System.Windows.Forms.Label
        Me.B5_9 = New System.Windows.Forms.Label
        Me.B6_9 = New System.Windows.Forms.Label
        Me.B7_9 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.TestUp10 = New System.Windows.Forms.Button
        Me.TestDown10 = New System.Windows.Forms.Button
        Me.CounterRaw10 = New System.Windows.Forms.Label
        Me.B0_10 = New System.Windows.Forms.Label
        Me.B1_10 = New System.Windows.Forms.Label
        Me.B2_10 = New System.Windows.Forms.Label
        Me.B3_10 = New System.Windows.Forms.Label
        Me.B4_10 = New System.Windows.Forms.Label
        Me.B5_10 = New System.Windows.Forms.Label
        Me.B6_10 = New System.Windows.Forms.Label
        Me.B7_10 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.TestUp11 = New System.Windows.Forms.Button
        Me.TestDown11 = New System.Windows.Forms.Button
        Me.CounterRaw11 = New System.Windows.Forms.Label
        Me.B0_11 = New System.Windows.Forms.Label
        Me.B1_11 = New System.Windows.Forms.Label
        Me.B2_11 = New System.Windows.Forms.Label
        Me.B3_11 = New System.Windows.Forms.Label
        Me.B4_11 = New System.Windows.Forms.Label
        Me.B5_11 = New System.Windows.Forms.Label
        Me.B6_11 = New System.Windows.Forms.Label
        Me.B7_11 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.TestUp12 = New System.Windows.Forms.Button
        Me.TestDown12 = New System.Windows.Forms.Button
        Me.CounterRaw12 = New System.Windows.Forms.Label
        Me.B0_12 = New System.Windows.Forms.Label
        Me.B1_12 = New System.Windows.Forms.Label
        Me.B2_12 = New System.Windows.Forms.Label
        Me.B3_12 = New System.Windows.Forms.Label
        Me.B4_12 = New System.Windows.Forms.Label
        Me.B5_12 = New System.Windows.Forms.Label
        Me.B6_12 = New System.Windows.Forms.Label
        Me.B7_12 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.TestUp13 = New System.Windows.Forms.Button
        Me.TestDown13 = New System.Windows.Forms.Button
        Me.CounterRaw13 = New System.Windows.Forms.Label
        Me.B0_13 = New System.Windows.Forms.Label
        Me.B1_13 = New System.Windows.Forms.Label
        Me.B2_13 = New System.Windows.Forms.Label
        Me.B3_13 = New System.Windows.Forms.Label
        Me.B4_13 = New System.Windows.Forms.Label
        Me.B5_13 = New System.Windows.Forms.Label
        Me.B6_13 = New System.Windows.Forms.Label
        Me.B7_13 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.TestUp14 = New System.Windows.Forms.Button
        Me.TestDown14 = New System.Windows.Forms.Button
        Me.CounterRaw14 = New System.Windows.Forms.Label
        Me.B0_14 = New System.Windows.Forms.Label
        Me.B1_14 = New System.Windows.Forms.Label
        Me.B2_14 = New System.Windows.Forms.Label
        Me.B3_14 = New System.Windows.Forms.Label
        Me.B4_14 = New System.Windows.Forms.Label
        Me.B5_14 = New System.Windows.Forms.Label
        Me.B6_14 = New System.Windows.Forms.Label
        Me.B7_14 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.TestUp15 = New System.Windows.Forms.Button
        Me.TestDown15 = New System.Windows.Forms.Button
        Me.CounterRaw15 = New System.Windows.Forms.Label
        Me.B0_15 = New System.Windows.Forms.Label
        Me.B1_15 = New System.Windows.Forms.Label
        Me.B2_15 = New System.Windows.Forms.Label
        Me.B3_15 = New System.Windows.Forms.Label
        Me.B4_15 = New System.Windows.Forms.Label
        Me.B5_15 = New System.Windows.Forms.Label
        Me.B6_15 = New System.Windows.Forms.Label
        Me.B7_15 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.TestUp16 = New System.Windows.Forms.Button
        Me.TestDown16 = New System.Windows.Forms.Button
        Me.CounterRaw16 = New System.Windows.Forms.Label
        Me.B0_16 = New System.Windows.Forms.Label
        Me.B1_16 = New System.Windows.Forms.Label
        Me.B2_16 = New System.Windows.Forms.Label
        Me.B3_16 = New System.Windows.Forms.Label
        Me.B4_16 = New System.Windows.Forms.Label
        Me.B5_16 = New System.Windows.Forms.Label
        Me.B6_16 = New System.Windows.Forms.Label
        Me.B7_16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CancelTimer16 = New System.Windows.Forms.Button
        Me.CancelTimer15 = New System.Windows.Forms.Button
        Me.CancelTimer14 = New System.Windows.Forms.Button
        Me.CancelTimer13 = New System.Windows.Forms.Button
        Me.CancelTimer12 = New System.Windows.Forms.Button
        Me.CancelTimer11 = New System.Windows.Forms.Button
        Me.CancelTimer10 = New System.Windows.Forms.Button
        Me.CancelTimer9 = New System.Windows.Forms.Button
        Me.CancelTimer8 = New System.Windows.Forms.Button
        Me.CancelTimer7 = New System.Windows.Forms.Button
        Me.CancelTimer6 = New System.Windows.Forms.Button
        Me.CancelTimer5 = New System.Windows.Forms.Button
        Me.CancelTimer4 = New System.Windows.Forms.Button
        Me.CancelTimer3 = New System.Windows.Forms.Button
        Me.CancelTimer2 = New System.Windows.Forms.Button
        Me.CancelTimer1 = New System.Windows.Forms.Button
        Me.TriggerTimer16 = New System.Windows.Forms.Button
        Me.TriggerTimer15 = New System.Windows.Forms.Button
        Me.TriggerTimer14 = New System.Windows.Forms.Button
        Me.TriggerTimer13 = New System.Windows.Forms.Button
        Me.TriggerTimer12 = New System.Windows.Forms.Button
        Me.TriggerTimer11 = New System.Windows.Forms.Button
        Me.TriggerTimer10 = New System.Windows.Forms.Button
        Me.TriggerTimer9 = New System.Windows.Forms.Button
        Me.TriggerTimer8 = New System.Windows.Forms.Button
        Me.TriggerTimer7 = New System.Windows.Forms.Button
        Me.TriggerTimer6 = New System.Windows.Forms.Button
        Me.TriggerTimer5 = New System.Windows.Forms.Button
        Me.TriggerTimer4 = New System.Windows.Forms.Button
        Me.TriggerTimer3 = New System.Windows.Forms.Button
        Me.TriggerTimer2 = New System.Windows.Forms.Button
        Me.TriggerTimer1 = New System.Windows.Forms.Button
        Me.CurrentTime16 = New System.Windows.Forms.Label
        Me.CurrentTime15 = New System.Windows.Forms.Label
        Me.CurrentTime14 = New System.Windows.Forms.Label
        Me.CurrentTime13 = New System.Windows.Forms.Label
        Me.CurrentTime12 = New System.Windows.Forms.Label
        Me.CurrentTime11 = New System.Windows.Forms.Label
        Me.CurrentTime10 = New System.Windows.Forms.Label
        Me.CurrentTime9 = New System.Windows.Forms.Label
        Me.CurrentTime8 = New System.Windows.Forms.Label
        Me.CurrentTime7 = New System.Windows.Forms.Label
        Me.CurrentTime6 = New System.Windows.Forms.Label
        Me.CurrentTime5 = New System.Windows.Forms.Label
        Me.CurrentTime4 = New System.Windows.Forms.Label
        Me.CurrentTime3 = New System.Windows.Forms.Label
        Me.CurrentTime2 = New System.Windows.Forms.Label
        Me.CurrentTime1 = New System.Windows.Forms.Label
        Me.Relay32 = New System.Windows.Forms.Label
        Me.Relay16 = New System.Windows.Forms.Label
        Me.Relay31 = New System.Windows.Forms.Label
        Me.Relay15 = New System.Windows.Forms.Label
        Me.Relay30 = New System.Windows.Forms.Label
        Me.Relay14 = New System.Windows.Forms.Label
        Me.Relay29 = New System.Windows.Forms.Label
        Me.Relay13 = New System.Windows.Forms.Label
        Me.Relay28 = New System.Windows.Forms.Label
        Me.Relay12 = New System.Windows.Forms.Label
        Me.Relay27 = New System.Windows.Forms.Label
        Me.Relay11 = New System.Windows.Forms.Label
        Me.Relay26 = New System.Windows.Forms.Label
        Me.Relay10 = New System.Windows.Forms.Label
        Me.Relay25 = New System.Windows.Forms.Label
        Me.Relay9 = New System.Windows.Forms.Label
        Me.Relay24 = New System.Windows.Forms.Label
        Me.Relay8 = New System.Windows.Forms.Label
        Me.Relay23 = New System.Windows.Forms.Label
        Me.Relay7 = New System.Windows.Forms.Label
        Me.Relay22 = New System.Windows.Forms.Label
        Me.Relay6 = New System.Windows.Forms.Label
        Me.Relay21 = New System.Windows.Forms.Label
        Me.Relay5 = New System.Windows.Forms.Label
        Me.Relay20 = New System.Windows.Forms.Label
        Me.GiveControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 598)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(110, 13)
        Me.LinkLabel1.TabIndex = 1
        Me.LinkLabel1.Text = "Quick Start Guide"
        '
        'Events
        '
        Me.Events.FormattingEnabled = True
        Me.Events.Location = New System.Drawing.Point(12, 640)
        Me.Events.Name = "Events"
        Me.Events.Size = New System.Drawing.Size(120, 19)
        Me.Events.TabIndex = 2
        Me.Events.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(172, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(174, 16)
        Me.Label9.Text = "Counter Bit Pattern"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(128, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.Text = "Counter"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7
        '
        Me.B7.Location = New System.Drawing.Point(172, 16)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(20, 16)
        Me.B7.Text = "B7"
        Me.B7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(194, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 16)
        Me.Label2.Text = "B6"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(216, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 16)
        Me.Label3.Text = "B5"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(238, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 16)
        Me.Label4.Text = "B4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(260, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 16)
        Me.Label5.Text = "B3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(282, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 16)
        Me.Label6.Text = "B2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(304, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 16)
        Me.Label7.Text = "B1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(326, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 16)
        Me.Label8.Text = "B0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(106, 36)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(24, 22)
        Me.Label10.Text = "1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw1
        '
        Me.CounterRaw1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw1.Location = New System.Drawing.Point(132, 36)
        Me.CounterRaw1.Name = "CounterRaw1"
        Me.CounterRaw1.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw1.Text = "0"
        Me.CounterRaw1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_1
        '
        Me.B7_1.BackColor = System.Drawing.Color.White
        Me.B7_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_1.Location = New System.Drawing.Point(172, 36)
        Me.B7_1.Name = "B7_1"
        Me.B7_1.Size = New System.Drawing.Size(20, 22)
        Me.B7_1.Text = "0"
        Me.B7_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_1
        '
        Me.B6_1.BackColor = System.Drawing.Color.White
        Me.B6_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_1.Location = New System.Drawing.Point(194, 36)
        Me.B6_1.Name = "B6_1"
        Me.B6_1.Size = New System.Drawing.Size(20, 22)
        Me.B6_1.Text = "0"
        Me.B6_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_1
        '
        Me.B5_1.BackColor = System.Drawing.Color.White
        Me.B5_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_1.Location = New System.Drawing.Point(216, 36)
        Me.B5_1.Name = "B5_1"
        Me.B5_1.Size = New System.Drawing.Size(20, 22)
        Me.B5_1.Text = "0"
        Me.B5_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_1
        '
        Me.B4_1.BackColor = System.Drawing.Color.White
        Me.B4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_1.Location = New System.Drawing.Point(238, 36)
        Me.B4_1.Name = "B4_1"
        Me.B4_1.Size = New System.Drawing.Size(20, 22)
        Me.B4_1.Text = "0"
        Me.B4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_1
        '
        Me.B3_1.BackColor = System.Drawing.Color.White
        Me.B3_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_1.Location = New System.Drawing.Point(260, 36)
        Me.B3_1.Name = "B3_1"
        Me.B3_1.Size = New System.Drawing.Size(20, 22)
        Me.B3_1.Text = "0"
        Me.B3_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_1
        '
        Me.B2_1.BackColor = System.Drawing.Color.White
        Me.B2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_1.Location = New System.Drawing.Point(282, 36)
        Me.B2_1.Name = "B2_1"
        Me.B2_1.Size = New System.Drawing.Size(20, 22)
        Me.B2_1.Text = "0"
        Me.B2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_1
        '
        Me.B1_1.BackColor = System.Drawing.Color.White
        Me.B1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_1.Location = New System.Drawing.Point(304, 36)
        Me.B1_1.Name = "B1_1"
        Me.B1_1.Size = New System.Drawing.Size(20, 22)
        Me.B1_1.Text = "0"
        Me.B1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_1
        '
        Me.B0_1.BackColor = System.Drawing.Color.White
        Me.B0_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_1.Location = New System.Drawing.Point(326, 36)
        Me.B0_1.Name = "B0_1"
        Me.B0_1.Size = New System.Drawing.Size(20, 22)
        Me.B0_1.Text = "0"
        Me.B0_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp1
        '
        Me.TestUp1.Location = New System.Drawing.Point(350, 34)
        Me.TestUp1.Name = "TestUp1"
        Me.TestUp1.Size = New System.Drawing.Size(68, 26)
        Me.TestUp1.TabIndex = 3
        Me.TestUp1.Tag = "1"
        Me.TestUp1.Text = "Up"
        Me.TestUp1.UseVisualStyleBackColor = True
        '
        'TestDown1
        '
        Me.TestDown1.Location = New System.Drawing.Point(420, 34)
        Me.TestDown1.Name = "TestDown1"
        Me.TestDown1.Size = New System.Drawing.Size(68, 26)
        Me.TestDown1.TabIndex = 4
        Me.TestDown1.Tag = "1"
        Me.TestDown1.Text = "Down"
        Me.TestDown1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(106, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 22)
        Me.Label15.Text = "2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw2
        '
        Me.CounterRaw2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw2.Location = New System.Drawing.Point(132, 71)
        Me.CounterRaw2.Name = "CounterRaw2"
        Me.CounterRaw2.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw2.Text = "0"
        Me.CounterRaw2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_2
        '
        Me.B7_2.BackColor = System.Drawing.Color.White
        Me.B7_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_2.Location = New System.Drawing.Point(172, 71)
        Me.B7_2.Name = "B7_2"
        Me.B7_2.Size = New System.Drawing.Size(20, 22)
        Me.B7_2.Text = "0"
        Me.B7_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_2
        '
        Me.B6_2.BackColor = System.Drawing.Color.White
        Me.B6_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_2.Location = New System.Drawing.Point(194, 71)
        Me.B6_2.Name = "B6_2"
        Me.B6_2.Size = New System.Drawing.Size(20, 22)
        Me.B6_2.Text = "0"
        Me.B6_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_2
        '
        Me.B5_2.BackColor = System.Drawing.Color.White
        Me.B5_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_2.Location = New System.Drawing.Point(216, 71)
        Me.B5_2.Name = "B5_2"
        Me.B5_2.Size = New System.Drawing.Size(20, 22)
        Me.B5_2.Text = "0"
        Me.B5_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_2
        '
        Me.B4_2.BackColor = System.Drawing.Color.White
        Me.B4_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_2.Location = New System.Drawing.Point(238, 71)
        Me.B4_2.Name = "B4_2"
        Me.B4_2.Size = New System.Drawing.Size(20, 22)
        Me.B4_2.Text = "0"
        Me.B4_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_2
        '
        Me.B3_2.BackColor = System.Drawing.Color.White
        Me.B3_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_2.Location = New System.Drawing.Point(260, 71)
        Me.B3_2.Name = "B3_2"
        Me.B3_2.Size = New System.Drawing.Size(20, 22)
        Me.B3_2.Text = "0"
        Me.B3_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_2
        '
        Me.B2_2.BackColor = System.Drawing.Color.White
        Me.B2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_2.Location = New System.Drawing.Point(282, 71)
        Me.B2_2.Name = "B2_2"
        Me.B2_2.Size = New System.Drawing.Size(20, 22)
        Me.B2_2.Text = "0"
        Me.B2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_2
        '
        Me.B1_2.BackColor = System.Drawing.Color.White
        Me.B1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_2.Location = New System.Drawing.Point(304, 71)
        Me.B1_2.Name = "B1_2"
        Me.B1_2.Size = New System.Drawing.Size(20, 22)
        Me.B1_2.Text = "0"
        Me.B1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_2
        '
        Me.B0_2.BackColor = System.Drawing.Color.White
        Me.B0_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_2.Location = New System.Drawing.Point(326, 71)
        Me.B0_2.Name = "B0_2"
        Me.B0_2.Size = New System.Drawing.Size(20, 22)
        Me.B0_2.Text = "0"
        Me.B0_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp2
        '
        Me.TestUp2.Location = New System.Drawing.Point(350, 69)
        Me.TestUp2.Name = "TestUp2"
        Me.TestUp2.Size = New System.Drawing.Size(68, 26)
        Me.TestUp2.TabIndex = 5
        Me.TestUp2.Tag = "2"
        Me.TestUp2.Text = "Up"
        Me.TestUp2.UseVisualStyleBackColor = True
        '
        'TestDown2
        '
        Me.TestDown2.Location = New System.Drawing.Point(420, 69)
        Me.TestDown2.Name = "TestDown2"
        Me.TestDown2.Size = New System.Drawing.Size(68, 26)
        Me.TestDown2.TabIndex = 6
        Me.TestDown2.Tag = "2"
        Me.TestDown2.Text = "Down"
        Me.TestDown2.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(106, 106)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 22)
        Me.Label25.Text = "3"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw3
        '
        Me.CounterRaw3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw3.Location = New System.Drawing.Point(132, 106)
        Me.CounterRaw3.Name = "CounterRaw3"
        Me.CounterRaw3.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw3.Text = "0"
        Me.CounterRaw3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_3
        '
        Me.B7_3.BackColor = System.Drawing.Color.White
        Me.B7_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_3.Location = New System.Drawing.Point(172, 106)
        Me.B7_3.Name = "B7_3"
        Me.B7_3.Size = New System.Drawing.Size(20, 22)
        Me.B7_3.Text = "0"
        Me.B7_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_3
        '
        Me.B6_3.BackColor = System.Drawing.Color.White
        Me.B6_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_3.Location = New System.Drawing.Point(194, 106)
        Me.B6_3.Name = "B6_3"
        Me.B6_3.Size = New System.Drawing.Size(20, 22)
        Me.B6_3.Text = "0"
        Me.B6_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_3
        '
        Me.B5_3.BackColor = System.Drawing.Color.White
        Me.B5_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_3.Location = New System.Drawing.Point(216, 106)
        Me.B5_3.Name = "B5_3"
        Me.B5_3.Size = New System.Drawing.Size(20, 22)
        Me.B5_3.Text = "0"
        Me.B5_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_3
        '
        Me.B4_3.BackColor = System.Drawing.Color.White
        Me.B4_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_3.Location = New System.Drawing.Point(238, 106)
        Me.B4_3.Name = "B4_3"
        Me.B4_3.Size = New System.Drawing.Size(20, 22)
        Me.B4_3.Text = "0"
        Me.B4_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_3
        '
        Me.B3_3.BackColor = System.Drawing.Color.White
        Me.B3_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_3.Location = New System.Drawing.Point(260, 106)
        Me.B3_3.Name = "B3_3"
        Me.B3_3.Size = New System.Drawing.Size(20, 22)
        Me.B3_3.Text = "0"
        Me.B3_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_3
        '
        Me.B2_3.BackColor = System.Drawing.Color.White
        Me.B2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_3.Location = New System.Drawing.Point(282, 106)
        Me.B2_3.Name = "B2_3"
        Me.B2_3.Size = New System.Drawing.Size(20, 22)
        Me.B2_3.Text = "0"
        Me.B2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_3
        '
        Me.B1_3.BackColor = System.Drawing.Color.White
        Me.B1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_3.Location = New System.Drawing.Point(304, 106)
        Me.B1_3.Name = "B1_3"
        Me.B1_3.Size = New System.Drawing.Size(20, 22)
        Me.B1_3.Text = "0"
        Me.B1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_3
        '
        Me.B0_3.BackColor = System.Drawing.Color.White
        Me.B0_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_3.Location = New System.Drawing.Point(326, 106)
        Me.B0_3.Name = "B0_3"
        Me.B0_3.Size = New System.Drawing.Size(20, 22)
        Me.B0_3.Text = "0"
        Me.B0_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp3
        '
        Me.TestUp3.Location = New System.Drawing.Point(350, 104)
        Me.TestUp3.Name = "TestUp3"
        Me.TestUp3.Size = New System.Drawing.Size(68, 26)
        Me.TestUp3.TabIndex = 7
        Me.TestUp3.Tag = "3"
        Me.TestUp3.Text = "Up"
        Me.TestUp3.UseVisualStyleBackColor = True
        '
        'TestDown3
        '
        Me.TestDown3.Location = New System.Drawing.Point(420, 104)
        Me.TestDown3.Name = "TestDown3"
        Me.TestDown3.Size = New System.Drawing.Size(68, 26)
        Me.TestDown3.TabIndex = 8
        Me.TestDown3.Tag = "3"
        Me.TestDown3.Text = "Down"
        Me.TestDown3.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(106, 141)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 22)
        Me.Label35.Text = "4"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw4
        '
        Me.CounterRaw4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw4.Location = New System.Drawing.Point(132, 141)
        Me.CounterRaw4.Name = "CounterRaw4"
        Me.CounterRaw4.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw4.Text = "0"
        Me.CounterRaw4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_4
        '
        Me.B7_4.BackColor = System.Drawing.Color.White
        Me.B7_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_4.Location = New System.Drawing.Point(172, 141)
        Me.B7_4.Name = "B7_4"
        Me.B7_4.Size = New System.Drawing.Size(20, 22)
        Me.B7_4.Text = "0"
        Me.B7_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_4
        '
        Me.B6_4.BackColor = System.Drawing.Color.White
        Me.B6_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_4.Location = New System.Drawing.Point(194, 141)
        Me.B6_4.Name = "B6_4"
        Me.B6_4.Size = New System.Drawing.Size(20, 22)
        Me.B6_4.Text = "0"
        Me.B6_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_4
        '
        Me.B5_4.BackColor = System.Drawing.Color.White
        Me.B5_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_4.Location = New System.Drawing.Point(216, 141)
        Me.B5_4.Name = "B5_4"
        Me.B5_4.Size = New System.Drawing.Size(20, 22)
        Me.B5_4.Text = "0"
        Me.B5_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_4
        '
        Me.B4_4.BackColor = System.Drawing.Color.White
        Me.B4_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_4.Location = New System.Drawing.Point(238, 141)
        Me.B4_4.Name = "B4_4"
        Me.B4_4.Size = New System.Drawing.Size(20, 22)
        Me.B4_4.Text = "0"
        Me.B4_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_4
        '
        Me.B3_4.BackColor = System.Drawing.Color.White
        Me.B3_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_4.Location = New System.Drawing.Point(260, 141)
        Me.B3_4.Name = "B3_4"
        Me.B3_4.Size = New System.Drawing.Size(20, 22)
        Me.B3_4.Text = "0"
        Me.B3_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_4
        '
        Me.B2_4.BackColor = System.Drawing.Color.White
        Me.B2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_4.Location = New System.Drawing.Point(282, 141)
        Me.B2_4.Name = "B2_4"
        Me.B2_4.Size = New System.Drawing.Size(20, 22)
        Me.B2_4.Text = "0"
        Me.B2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_4
        '
        Me.B1_4.BackColor = System.Drawing.Color.White
        Me.B1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_4.Location = New System.Drawing.Point(304, 141)
        Me.B1_4.Name = "B1_4"
        Me.B1_4.Size = New System.Drawing.Size(20, 22)
        Me.B1_4.Text = "0"
        Me.B1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_4
        '
        Me.B0_4.BackColor = System.Drawing.Color.White
        Me.B0_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_4.Location = New System.Drawing.Point(326, 141)
        Me.B0_4.Name = "B0_4"
        Me.B0_4.Size = New System.Drawing.Size(20, 22)
        Me.B0_4.Text = "0"
        Me.B0_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp4
        '
        Me.TestUp4.Location = New System.Drawing.Point(350, 139)
        Me.TestUp4.Name = "TestUp4"
        Me.TestUp4.Size = New System.Drawing.Size(68, 26)
        Me.TestUp4.TabIndex = 9
        Me.TestUp4.Tag = "4"
        Me.TestUp4.Text = "Up"
        Me.TestUp4.UseVisualStyleBackColor = True
        '
        'TestDown4
        '
        Me.TestDown4.Location = New System.Drawing.Point(420, 139)
        Me.TestDown4.Name = "TestDown4"
        Me.TestDown4.Size = New System.Drawing.Size(68, 26)
        Me.TestDown4.TabIndex = 10
        Me.TestDown4.Tag = "4"
        Me.TestDown4.Text = "Down"
        Me.TestDown4.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(106, 176)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 22)
        Me.Label45.Text = "5"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw5
        '
        Me.CounterRaw5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw5.Location = New System.Drawing.Point(132, 176)
        Me.CounterRaw5.Name = "CounterRaw5"
        Me.CounterRaw5.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw5.Text = "0"
        Me.CounterRaw5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_5
        '
        Me.B7_5.BackColor = System.Drawing.Color.White
        Me.B7_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_5.Location = New System.Drawing.Point(172, 176)
        Me.B7_5.Name = "B7_5"
        Me.B7_5.Size = New System.Drawing.Size(20, 22)
        Me.B7_5.Text = "0"
        Me.B7_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_5
        '
        Me.B6_5.BackColor = System.Drawing.Color.White
        Me.B6_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_5.Location = New System.Drawing.Point(194, 176)
        Me.B6_5.Name = "B6_5"
        Me.B6_5.Size = New System.Drawing.Size(20, 22)
        Me.B6_5.Text = "0"
        Me.B6_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_5
        '
        Me.B5_5.BackColor = System.Drawing.Color.White
        Me.B5_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_5.Location = New System.Drawing.Point(216, 176)
        Me.B5_5.Name = "B5_5"
        Me.B5_5.Size = New System.Drawing.Size(20, 22)
        Me.B5_5.Text = "0"
        Me.B5_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_5
        '
        Me.B4_5.BackColor = System.Drawing.Color.White
        Me.B4_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_5.Location = New System.Drawing.Point(238, 176)
        Me.B4_5.Name = "B4_5"
        Me.B4_5.Size = New System.Drawing.Size(20, 22)
        Me.B4_5.Text = "0"
        Me.B4_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_5
        '
        Me.B3_5.BackColor = System.Drawing.Color.White
        Me.B3_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_5.Location = New System.Drawing.Point(260, 176)
        Me.B3_5.Name = "B3_5"
        Me.B3_5.Size = New System.Drawing.Size(20, 22)
        Me.B3_5.Text = "0"
        Me.B3_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_5
        '
        Me.B2_5.BackColor = System.Drawing.Color.White
        Me.B2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_5.Location = New System.Drawing.Point(282, 176)
        Me.B2_5.Name = "B2_5"
        Me.B2_5.Size = New System.Drawing.Size(20, 22)
        Me.B2_5.Text = "0"
        Me.B2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_5
        '
        Me.B1_5.BackColor = System.Drawing.Color.White
        Me.B1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_5.Location = New System.Drawing.Point(304, 176)
        Me.B1_5.Name = "B1_5"
        Me.B1_5.Size = New System.Drawing.Size(20, 22)
        Me.B1_5.Text = "0"
        Me.B1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_5
        '
        Me.B0_5.BackColor = System.Drawing.Color.White
        Me.B0_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_5.Location = New System.Drawing.Point(326, 176)
        Me.B0_5.Name = "B0_5"
        Me.B0_5.Size = New System.Drawing.Size(20, 22)
        Me.B0_5.Text = "0"
        Me.B0_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp5
        '
        Me.TestUp5.Location = New System.Drawing.Point(350, 174)
        Me.TestUp5.Name = "TestUp5"
        Me.TestUp5.Size = New System.Drawing.Size(68, 26)
        Me.TestUp5.TabIndex = 11
        Me.TestUp5.Tag = "5"
        Me.TestUp5.Text = "Up"
        Me.TestUp5.UseVisualStyleBackColor = True
        '
        'TestDown5
        '
        Me.TestDown5.Location = New System.Drawing.Point(420, 174)
        Me.TestDown5.Name = "TestDown5"
        Me.TestDown5.Size = New System.Drawing.Size(68, 26)
        Me.TestDown5.TabIndex = 12
        Me.TestDown5.Tag = "5"
        Me.TestDown5.Text = "Down"
        Me.TestDown5.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(106, 211)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 22)
        Me.Label55.Text = "6"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw6
        '
        Me.CounterRaw6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw6.Location = New System.Drawing.Point(132, 211)
        Me.CounterRaw6.Name = "CounterRaw6"
        Me.CounterRaw6.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw6.Text = "0"
        Me.CounterRaw6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_6
        '
        Me.B7_6.BackColor = System.Drawing.Color.White
        Me.B7_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_6.Location = New System.Drawing.Point(172, 211)
        Me.B7_6.Name = "B7_6"
        Me.B7_6.Size = New System.Drawing.Size(20, 22)
        Me.B7_6.Text = "0"
        Me.B7_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_6
        '
        Me.B6_6.BackColor = System.Drawing.Color.White
        Me.B6_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_6.Location = New System.Drawing.Point(194, 211)
        Me.B6_6.Name = "B6_6"
        Me.B6_6.Size = New System.Drawing.Size(20, 22)
        Me.B6_6.Text = "0"
        Me.B6_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_6
        '
        Me.B5_6.BackColor = System.Drawing.Color.White
        Me.B5_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_6.Location = New System.Drawing.Point(216, 211)
        Me.B5_6.Name = "B5_6"
        Me.B5_6.Size = New System.Drawing.Size(20, 22)
        Me.B5_6.Text = "0"
        Me.B5_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_6
        '
        Me.B4_6.BackColor = System.Drawing.Color.White
        Me.B4_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_6.Location = New System.Drawing.Point(238, 211)
        Me.B4_6.Name = "B4_6"
        Me.B4_6.Size = New System.Drawing.Size(20, 22)
        Me.B4_6.Text = "0"
        Me.B4_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_6
        '
        Me.B3_6.BackColor = System.Drawing.Color.White
        Me.B3_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_6.Location = New System.Drawing.Point(260, 211)
        Me.B3_6.Name = "B3_6"
        Me.B3_6.Size = New System.Drawing.Size(20, 22)
        Me.B3_6.Text = "0"
        Me.B3_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_6
        '
        Me.B2_6.BackColor = System.Drawing.Color.White
        Me.B2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_6.Location = New System.Drawing.Point(282, 211)
        Me.B2_6.Name = "B2_6"
        Me.B2_6.Size = New System.Drawing.Size(20, 22)
        Me.B2_6.Text = "0"
        Me.B2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_6
        '
        Me.B1_6.BackColor = System.Drawing.Color.White
        Me.B1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_6.Location = New System.Drawing.Point(304, 211)
        Me.B1_6.Name = "B1_6"
        Me.B1_6.Size = New System.Drawing.Size(20, 22)
        Me.B1_6.Text = "0"
        Me.B1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_6
        '
        Me.B0_6.BackColor = System.Drawing.Color.White
        Me.B0_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_6.Location = New System.Drawing.Point(326, 211)
        Me.B0_6.Name = "B0_6"
        Me.B0_6.Size = New System.Drawing.Size(20, 22)
        Me.B0_6.Text = "0"
        Me.B0_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp6
        '
        Me.TestUp6.Location = New System.Drawing.Point(350, 209)
        Me.TestUp6.Name = "TestUp6"
        Me.TestUp6.Size = New System.Drawing.Size(68, 26)
        Me.TestUp6.TabIndex = 13
        Me.TestUp6.Tag = "6"
        Me.TestUp6.Text = "Up"
        Me.TestUp6.UseVisualStyleBackColor = True
        '
        'TestDown6
        '
        Me.TestDown6.Location = New System.Drawing.Point(420, 209)
        Me.TestDown6.Name = "TestDown6"
        Me.TestDown6.Size = New System.Drawing.Size(68, 26)
        Me.TestDown6.TabIndex = 14
        Me.TestDown6.Tag = "6"
        Me.TestDown6.Text = "Down"
        Me.TestDown6.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(106, 246)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(24, 22)
        Me.Label65.Text = "7"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw7
        '
        Me.CounterRaw7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw7.Location = New System.Drawing.Point(132, 246)
        Me.CounterRaw7.Name = "CounterRaw7"
        Me.CounterRaw7.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw7.Text = "0"
        Me.CounterRaw7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_7
        '
        Me.B7_7.BackColor = System.Drawing.Color.White
        Me.B7_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_7.Location = New System.Drawing.Point(172, 246)
        Me.B7_7.Name = "B7_7"
        Me.B7_7.Size = New System.Drawing.Size(20, 22)
        Me.B7_7.Text = "0"
        Me.B7_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_7
        '
        Me.B6_7.BackColor = System.Drawing.Color.White
        Me.B6_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_7.Location = New System.Drawing.Point(194, 246)
        Me.B6_7.Name = "B6_7"
        Me.B6_7.Size = New System.Drawing.Size(20, 22)
        Me.B6_7.Text = "0"
        Me.B6_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_7
        '
        Me.B5_7.BackColor = System.Drawing.Color.White
        Me.B5_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_7.Location = New System.Drawing.Point(216, 246)
        Me.B5_7.Name = "B5_7"
        Me.B5_7.Size = New System.Drawing.Size(20, 22)
        Me.B5_7.Text = "0"
        Me.B5_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_7
        '
        Me.B4_7.BackColor = System.Drawing.Color.White
        Me.B4_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_7.Location = New System.Drawing.Point(238, 246)
        Me.B4_7.Name = "B4_7"
        Me.B4_7.Size = New System.Drawing.Size(20, 22)
        Me.B4_7.Text = "0"
        Me.B4_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_7
        '
        Me.B3_7.BackColor = System.Drawing.Color.White
        Me.B3_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_7.Location = New System.Drawing.Point(260, 246)
        Me.B3_7.Name = "B3_7"
        Me.B3_7.Size = New System.Drawing.Size(20, 22)
        Me.B3_7.Text = "0"
        Me.B3_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_7
        '
        Me.B2_7.BackColor = System.Drawing.Color.White
        Me.B2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_7.Location = New System.Drawing.Point(282, 246)
        Me.B2_7.Name = "B2_7"
        Me.B2_7.Size = New System.Drawing.Size(20, 22)
        Me.B2_7.Text = "0"
        Me.B2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_7
        '
        Me.B1_7.BackColor = System.Drawing.Color.White
        Me.B1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_7.Location = New System.Drawing.Point(304, 246)
        Me.B1_7.Name = "B1_7"
        Me.B1_7.Size = New System.Drawing.Size(20, 22)
        Me.B1_7.Text = "0"
        Me.B1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_7
        '
        Me.B0_7.BackColor = System.Drawing.Color.White
        Me.B0_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_7.Location = New System.Drawing.Point(326, 246)
        Me.B0_7.Name = "B0_7"
        Me.B0_7.Size = New System.Drawing.Size(20, 22)
        Me.B0_7.Text = "0"
        Me.B0_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp7
        '
        Me.TestUp7.Location = New System.Drawing.Point(350, 244)
        Me.TestUp7.Name = "TestUp7"
        Me.TestUp7.Size = New System.Drawing.Size(68, 26)
        Me.TestUp7.TabIndex = 15
        Me.TestUp7.Tag = "7"
        Me.TestUp7.Text = "Up"
        Me.TestUp7.UseVisualStyleBackColor = True
        '
        'TestDown7
        '
        Me.TestDown7.Location = New System.Drawing.Point(420, 244)
        Me.TestDown7.Name = "TestDown7"
        Me.TestDown7.Size = New System.Drawing.Size(68, 26)
        Me.TestDown7.TabIndex = 16
        Me.TestDown7.Tag = "7"
        Me.TestDown7.Text = "Down"
        Me.TestDown7.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(106, 281)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(24, 22)
        Me.Label75.Text = "8"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw8
        '
        Me.CounterRaw8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw8.Location = New System.Drawing.Point(132, 281)
        Me.CounterRaw8.Name = "CounterRaw8"
        Me.CounterRaw8.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw8.Text = "0"
        Me.CounterRaw8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_8
        '
        Me.B7_8.BackColor = System.Drawing.Color.White
        Me.B7_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_8.Location = New System.Drawing.Point(172, 281)
        Me.B7_8.Name = "B7_8"
        Me.B7_8.Size = New System.Drawing.Size(20, 22)
        Me.B7_8.Text = "0"
        Me.B7_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_8
        '
        Me.B6_8.BackColor = System.Drawing.Color.White
        Me.B6_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_8.Location = New System.Drawing.Point(194, 281)
        Me.B6_8.Name = "B6_8"
        Me.B6_8.Size = New System.Drawing.Size(20, 22)
        Me.B6_8.Text = "0"
        Me.B6_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_8
        '
        Me.B5_8.BackColor = System.Drawing.Color.White
        Me.B5_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_8.Location = New System.Drawing.Point(216, 281)
        Me.B5_8.Name = "B5_8"
        Me.B5_8.Size = New System.Drawing.Size(20, 22)
        Me.B5_8.Text = "0"
        Me.B5_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_8
        '
        Me.B4_8.BackColor = System.Drawing.Color.White
        Me.B4_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_8.Location = New System.Drawing.Point(238, 281)
        Me.B4_8.Name = "B4_8"
        Me.B4_8.Size = New System.Drawing.Size(20, 22)
        Me.B4_8.Text = "0"
        Me.B4_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_8
        '
        Me.B3_8.BackColor = System.Drawing.Color.White
        Me.B3_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_8.Location = New System.Drawing.Point(260, 281)
        Me.B3_8.Name = "B3_8"
        Me.B3_8.Size = New System.Drawing.Size(20, 22)
        Me.B3_8.Text = "0"
        Me.B3_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_8
        '
        Me.B2_8.BackColor = System.Drawing.Color.White
        Me.B2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_8.Location = New System.Drawing.Point(282, 281)
        Me.B2_8.Name = "B2_8"
        Me.B2_8.Size = New System.Drawing.Size(20, 22)
        Me.B2_8.Text = "0"
        Me.B2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_8
        '
        Me.B1_8.BackColor = System.Drawing.Color.White
        Me.B1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_8.Location = New System.Drawing.Point(304, 281)
        Me.B1_8.Name = "B1_8"
        Me.B1_8.Size = New System.Drawing.Size(20, 22)
        Me.B1_8.Text = "0"
        Me.B1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_8
        '
        Me.B0_8.BackColor = System.Drawing.Color.White
        Me.B0_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_8.Location = New System.Drawing.Point(326, 281)
        Me.B0_8.Name = "B0_8"
        Me.B0_8.Size = New System.Drawing.Size(20, 22)
        Me.B0_8.Text = "0"
        Me.B0_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp8
        '
        Me.TestUp8.Location = New System.Drawing.Point(350, 279)
        Me.TestUp8.Name = "TestUp8"
        Me.TestUp8.Size = New System.Drawing.Size(68, 26)
        Me.TestUp8.TabIndex = 17
        Me.TestUp8.Tag = "8"
        Me.TestUp8.Text = "Up"
        Me.TestUp8.UseVisualStyleBackColor = True
        '
        'TestDown8
        '
        Me.TestDown8.Location = New System.Drawing.Point(420, 279)
        Me.TestDown8.Name = "TestDown8"
        Me.TestDown8.Size = New System.Drawing.Size(68, 26)
        Me.TestDown8.TabIndex = 18
        Me.TestDown8.Tag = "8"
        Me.TestDown8.Text = "Down"
        Me.TestDown8.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(106, 316)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(24, 22)
        Me.Label85.Text = "9"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw9
        '
        Me.CounterRaw9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw9.Location = New System.Drawing.Point(132, 316)
        Me.CounterRaw9.Name = "CounterRaw9"
        Me.CounterRaw9.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw9.Text = "0"
        Me.CounterRaw9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_9
        '
        Me.B7_9.BackColor = System.Drawing.Color.White
        Me.B7_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_9.Location = New System.Drawing.Point(172, 316)
        Me.B7_9.Name = "B7_9"
        Me.B7_9.Size = New System.Drawing.Size(20, 22)
        Me.B7_9.Text = "0"
        Me.B7_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_9
        '
        Me.B6_9.BackColor = System.Drawing.Color.White
        Me.B6_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_9.Location = New System.Drawing.Point(194, 316)
        Me.B6_9.Name = "B6_9"
        Me.B6_9.Size = New System.Drawing.Size(20, 22)
        Me.B6_9.Text = "0"
        Me.B6_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_9
        '
        Me.B5_9.BackColor = System.Drawing.Color.White
        Me.B5_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_9.Location = New System.Drawing.Point(216, 316)
        Me.B5_9.Name = "B5_9"
        Me.B5_9.Size = New System.Drawing.Size(20, 22)
        Me.B5_9.Text = "0"
        Me.B5_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_9
        '
        Me.B4_9.BackColor = System.Drawing.Color.White
        Me.B4_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_9.Location = New System.Drawing.Point(238, 316)
        Me.B4_9.Name = "B4_9"
        Me.B4_9.Size = New System.Drawing.Size(20, 22)
        Me.B4_9.Text = "0"
        Me.B4_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_9
        '
        Me.B3_9.BackColor = System.Drawing.Color.White
        Me.B3_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_9.Location = New System.Drawing.Point(260, 316)
        Me.B3_9.Name = "B3_9"
        Me.B3_9.Size = New System.Drawing.Size(20, 22)
        Me.B3_9.Text = "0"
        Me.B3_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_9
        '
        Me.B2_9.BackColor = System.Drawing.Color.White
        Me.B2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_9.Location = New System.Drawing.Point(282, 316)
        Me.B2_9.Name = "B2_9"
        Me.B2_9.Size = New System.Drawing.Size(20, 22)
        Me.B2_9.Text = "0"
        Me.B2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_9
        '
        Me.B1_9.BackColor = System.Drawing.Color.White
        Me.B1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_9.Location = New System.Drawing.Point(304, 316)
        Me.B1_9.Name = "B1_9"
        Me.B1_9.Size = New System.Drawing.Size(20, 22)
        Me.B1_9.Text = "0"
        Me.B1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_9
        '
        Me.B0_9.BackColor = System.Drawing.Color.White
        Me.B0_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_9.Location = New System.Drawing.Point(326, 316)
        Me.B0_9.Name = "B0_9"
        Me.B0_9.Size = New System.Drawing.Size(20, 22)
        Me.B0_9.Text = "0"
        Me.B0_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp9
        '
        Me.TestUp9.Location = New System.Drawing.Point(350, 314)
        Me.TestUp9.Name = "TestUp9"
        Me.TestUp9.Size = New System.Drawing.Size(68, 26)
        Me.TestUp9.TabIndex = 19
        Me.TestUp9.Tag = "9"
        Me.TestUp9.Text = "Up"
        Me.TestUp9.UseVisualStyleBackColor = True
        '
        'TestDown9
        '
        Me.TestDown9.Location = New System.Drawing.Point(420, 314)
        Me.TestDown9.Name = "TestDown9"
        Me.TestDown9.Size = New System.Drawing.Size(68, 26)
        Me.TestDown9.TabIndex = 20
        Me.TestDown9.Tag = "9"
        Me.TestDown9.Text = "Down"
        Me.TestDown9.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(106, 351)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(24, 22)
        Me.Label95.Text = "10"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw10
        '
        Me.CounterRaw10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw10.Location = New System.Drawing.Point(132, 351)
        Me.CounterRaw10.Name = "CounterRaw10"
        Me.CounterRaw10.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw10.Text = "0"
        Me.CounterRaw10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_10
        '
        Me.B7_10.BackColor = System.Drawing.Color.White
        Me.B7_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_10.Location = New System.Drawing.Point(172, 351)
        Me.B7_10.Name = "B7_10"
        Me.B7_10.Size = New System.Drawing.Size(20, 22)
        Me.B7_10.Text = "0"
        Me.B7_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_10
        '
        Me.B6_10.BackColor = System.Drawing.Color.White
        Me.B6_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_10.Location = New System.Drawing.Point(194, 351)
        Me.B6_10.Name = "B6_10"
        Me.B6_10.Size = New System.Drawing.Size(20, 22)
        Me.B6_10.Text = "0"
        Me.B6_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_10
        '
        Me.B5_10.BackColor = System.Drawing.Color.White
        Me.B5_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_10.Location = New System.Drawing.Point(216, 351)
        Me.B5_10.Name = "B5_10"
        Me.B5_10.Size = New System.Drawing.Size(20, 22)
        Me.B5_10.Text = "0"
        Me.B5_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_10
        '
        Me.B4_10.BackColor = System.Drawing.Color.White
        Me.B4_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_10.Location = New System.Drawing.Point(238, 351)
        Me.B4_10.Name = "B4_10"
        Me.B4_10.Size = New System.Drawing.Size(20, 22)
        Me.B4_10.Text = "0"
        Me.B4_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_10
        '
        Me.B3_10.BackColor = System.Drawing.Color.White
        Me.B3_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_10.Location = New System.Drawing.Point(260, 351)
        Me.B3_10.Name = "B3_10"
        Me.B3_10.Size = New System.Drawing.Size(20, 22)
        Me.B3_10.Text = "0"
        Me.B3_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_10
        '
        Me.B2_10.BackColor = System.Drawing.Color.White
        Me.B2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_10.Location = New System.Drawing.Point(282, 351)
        Me.B2_10.Name = "B2_10"
        Me.B2_10.Size = New System.Drawing.Size(20, 22)
        Me.B2_10.Text = "0"
        Me.B2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_10
        '
        Me.B1_10.BackColor = System.Drawing.Color.White
        Me.B1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_10.Location = New System.Drawing.Point(304, 351)
        Me.B1_10.Name = "B1_10"
        Me.B1_10.Size = New System.Drawing.Size(20, 22)
        Me.B1_10.Text = "0"
        Me.B1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_10
        '
        Me.B0_10.BackColor = System.Drawing.Color.White
        Me.B0_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_10.Location = New System.Drawing.Point(326, 351)
        Me.B0_10.Name = "B0_10"
        Me.B0_10.Size = New System.Drawing.Size(20, 22)
        Me.B0_10.Text = "0"
        Me.B0_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp10
        '
        Me.TestUp10.Location = New System.Drawing.Point(350, 349)
        Me.TestUp10.Name = "TestUp10"
        Me.TestUp10.Size = New System.Drawing.Size(68, 26)
        Me.TestUp10.TabIndex = 21
        Me.TestUp10.Tag = "10"
        Me.TestUp10.Text = "Up"
        Me.TestUp10.UseVisualStyleBackColor = True
        '
        'TestDown10
        '
        Me.TestDown10.Location = New System.Drawing.Point(420, 349)
        Me.TestDown10.Name = "TestDown10"
        Me.TestDown10.Size = New System.Drawing.Size(68, 26)
        Me.TestDown10.TabIndex = 22
        Me.TestDown10.Tag = "10"
        Me.TestDown10.Text = "Down"
        Me.TestDown10.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(106, 386)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(24, 22)
        Me.Label105.Text = "11"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw11
        '
        Me.CounterRaw11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw11.Location = New System.Drawing.Point(132, 386)
        Me.CounterRaw11.Name = "CounterRaw11"
        Me.CounterRaw11.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw11.Text = "0"
        Me.CounterRaw11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_11
        '
        Me.B7_11.BackColor = System.Drawing.Color.White
        Me.B7_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_11.Location = New System.Drawing.Point(172, 386)
        Me.B7_11.Name = "B7_11"
        Me.B7_11.Size = New System.Drawing.Size(20, 22)
        Me.B7_11.Text = "0"
        Me.B7_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_11
        '
        Me.B6_11.BackColor = System.Drawing.Color.White
        Me.B6_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_11.Location = New System.Drawing.Point(194, 386)
        Me.B6_11.Name = "B6_11"
        Me.B6_11.Size = New System.Drawing.Size(20, 22)
        Me.B6_11.Text = "0"
        Me.B6_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_11
        '
        Me.B5_11.BackColor = System.Drawing.Color.White
        Me.B5_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_11.Location = New System.Drawing.Point(216, 386)
        Me.B5_11.Name = "B5_11"
        Me.B5_11.Size = New System.Drawing.Size(20, 22)
        Me.B5_11.Text = "0"
        Me.B5_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_11
        '
        Me.B4_11.BackColor = System.Drawing.Color.White
        Me.B4_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_11.Location = New System.Drawing.Point(238, 386)
        Me.B4_11.Name = "B4_11"
        Me.B4_11.Size = New System.Drawing.Size(20, 22)
        Me.B4_11.Text = "0"
        Me.B4_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_11
        '
        Me.B3_11.BackColor = System.Drawing.Color.White
        Me.B3_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_11.Location = New System.Drawing.Point(260, 386)
        Me.B3_11.Name = "B3_11"
        Me.B3_11.Size = New System.Drawing.Size(20, 22)
        Me.B3_11.Text = "0"
        Me.B3_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_11
        '
        Me.B2_11.BackColor = System.Drawing.Color.White
        Me.B2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_11.Location = New System.Drawing.Point(282, 386)
        Me.B2_11.Name = "B2_11"
        Me.B2_11.Size = New System.Drawing.Size(20, 22)
        Me.B2_11.Text = "0"
        Me.B2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_11
        '
        Me.B1_11.BackColor = System.Drawing.Color.White
        Me.B1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_11.Location = New System.Drawing.Point(304, 386)
        Me.B1_11.Name = "B1_11"
        Me.B1_11.Size = New System.Drawing.Size(20, 22)
        Me.B1_11.Text = "0"
        Me.B1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_11
        '
        Me.B0_11.BackColor = System.Drawing.Color.White
        Me.B0_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_11.Location = New System.Drawing.Point(326, 386)
        Me.B0_11.Name = "B0_11"
        Me.B0_11.Size = New System.Drawing.Size(20, 22)
        Me.B0_11.Text = "0"
        Me.B0_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp11
        '
        Me.TestUp11.Location = New System.Drawing.Point(350, 384)
        Me.TestUp11.Name = "TestUp11"
        Me.TestUp11.Size = New System.Drawing.Size(68, 26)
        Me.TestUp11.TabIndex = 23
        Me.TestUp11.Tag = "11"
        Me.TestUp11.Text = "Up"
        Me.TestUp11.UseVisualStyleBackColor = True
        '
        'TestDown11
        '
        Me.TestDown11.Location = New System.Drawing.Point(420, 384)
        Me.TestDown11.Name = "TestDown11"
        Me.TestDown11.Size = New System.Drawing.Size(68, 26)
        Me.TestDown11.TabIndex = 24
        Me.TestDown11.Tag = "11"
        Me.TestDown11.Text = "Down"
        Me.TestDown11.UseVisualStyleBackColor = True
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(106, 421)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(24, 22)
        Me.Label115.Text = "12"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw12
        '
        Me.CounterRaw12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw12.Location = New System.Drawing.Point(132, 421)
        Me.CounterRaw12.Name = "CounterRaw12"
        Me.CounterRaw12.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw12.Text = "0"
        Me.CounterRaw12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_12
        '
        Me.B7_12.BackColor = System.Drawing.Color.White
        Me.B7_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_12.Location = New System.Drawing.Point(172, 421)
        Me.B7_12.Name = "B7_12"
        Me.B7_12.Size = New System.Drawing.Size(20, 22)
        Me.B7_12.Text = "0"
        Me.B7_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_12
        '
        Me.B6_12.BackColor = System.Drawing.Color.White
        Me.B6_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_12.Location = New System.Drawing.Point(194, 421)
        Me.B6_12.Name = "B6_12"
        Me.B6_12.Size = New System.Drawing.Size(20, 22)
        Me.B6_12.Text = "0"
        Me.B6_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_12
        '
        Me.B5_12.BackColor = System.Drawing.Color.White
        Me.B5_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_12.Location = New System.Drawing.Point(216, 421)
        Me.B5_12.Name = "B5_12"
        Me.B5_12.Size = New System.Drawing.Size(20, 22)
        Me.B5_12.Text = "0"
        Me.B5_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_12
        '
        Me.B4_12.BackColor = System.Drawing.Color.White
        Me.B4_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_12.Location = New System.Drawing.Point(238, 421)
        Me.B4_12.Name = "B4_12"
        Me.B4_12.Size = New System.Drawing.Size(20, 22)
        Me.B4_12.Text = "0"
        Me.B4_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_12
        '
        Me.B3_12.BackColor = System.Drawing.Color.White
        Me.B3_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_12.Location = New System.Drawing.Point(260, 421)
        Me.B3_12.Name = "B3_12"
        Me.B3_12.Size = New System.Drawing.Size(20, 22)
        Me.B3_12.Text = "0"
        Me.B3_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_12
        '
        Me.B2_12.BackColor = System.Drawing.Color.White
        Me.B2_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_12.Location = New System.Drawing.Point(282, 421)
        Me.B2_12.Name = "B2_12"
        Me.B2_12.Size = New System.Drawing.Size(20, 22)
        Me.B2_12.Text = "0"
        Me.B2_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_12
        '
        Me.B1_12.BackColor = System.Drawing.Color.White
        Me.B1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_12.Location = New System.Drawing.Point(304, 421)
        Me.B1_12.Name = "B1_12"
        Me.B1_12.Size = New System.Drawing.Size(20, 22)
        Me.B1_12.Text = "0"
        Me.B1_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_12
        '
        Me.B0_12.BackColor = System.Drawing.Color.White
        Me.B0_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_12.Location = New System.Drawing.Point(326, 421)
        Me.B0_12.Name = "B0_12"
        Me.B0_12.Size = New System.Drawing.Size(20, 22)
        Me.B0_12.Text = "0"
        Me.B0_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp12
        '
        Me.TestUp12.Location = New System.Drawing.Point(350, 419)
        Me.TestUp12.Name = "TestUp12"
        Me.TestUp12.Size = New System.Drawing.Size(68, 26)
        Me.TestUp12.TabIndex = 25
        Me.TestUp12.Tag = "12"
        Me.TestUp12.Text = "Up"
        Me.TestUp12.UseVisualStyleBackColor = True
        '
        'TestDown12
        '
        Me.TestDown12.Location = New System.Drawing.Point(420, 419)
        Me.TestDown12.Name = "TestDown12"
        Me.TestDown12.Size = New System.Drawing.Size(68, 26)
        Me.TestDown12.TabIndex = 26
        Me.TestDown12.Tag = "12"
        Me.TestDown12.Text = "Down"
        Me.TestDown12.UseVisualStyleBackColor = True
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(106, 456)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(24, 22)
        Me.Label125.Text = "13"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw13
        '
        Me.CounterRaw13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw13.Location = New System.Drawing.Point(132, 456)
        Me.CounterRaw13.Name = "CounterRaw13"
        Me.CounterRaw13.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw13.Text = "0"
        Me.CounterRaw13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_13
        '
        Me.B7_13.BackColor = System.Drawing.Color.White
        Me.B7_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_13.Location = New System.Drawing.Point(172, 456)
        Me.B7_13.Name = "B7_13"
        Me.B7_13.Size = New System.Drawing.Size(20, 22)
        Me.B7_13.Text = "0"
        Me.B7_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_13
        '
        Me.B6_13.BackColor = System.Drawing.Color.White
        Me.B6_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_13.Location = New System.Drawing.Point(194, 456)
        Me.B6_13.Name = "B6_13"
        Me.B6_13.Size = New System.Drawing.Size(20, 22)
        Me.B6_13.Text = "0"
        Me.B6_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_13
        '
        Me.B5_13.BackColor = System.Drawing.Color.White
        Me.B5_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_13.Location = New System.Drawing.Point(216, 456)
        Me.B5_13.Name = "B5_13"
        Me.B5_13.Size = New System.Drawing.Size(20, 22)
        Me.B5_13.Text = "0"
        Me.B5_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_13
        '
        Me.B4_13.BackColor = System.Drawing.Color.White
        Me.B4_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_13.Location = New System.Drawing.Point(238, 456)
        Me.B4_13.Name = "B4_13"
        Me.B4_13.Size = New System.Drawing.Size(20, 22)
        Me.B4_13.Text = "0"
        Me.B4_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_13
        '
        Me.B3_13.BackColor = System.Drawing.Color.White
        Me.B3_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_13.Location = New System.Drawing.Point(260, 456)
        Me.B3_13.Name = "B3_13"
        Me.B3_13.Size = New System.Drawing.Size(20, 22)
        Me.B3_13.Text = "0"
        Me.B3_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_13
        '
        Me.B2_13.BackColor = System.Drawing.Color.White
        Me.B2_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_13.Location = New System.Drawing.Point(282, 456)
        Me.B2_13.Name = "B2_13"
        Me.B2_13.Size = New System.Drawing.Size(20, 22)
        Me.B2_13.Text = "0"
        Me.B2_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_13
        '
        Me.B1_13.BackColor = System.Drawing.Color.White
        Me.B1_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_13.Location = New System.Drawing.Point(304, 456)
        Me.B1_13.Name = "B1_13"
        Me.B1_13.Size = New System.Drawing.Size(20, 22)
        Me.B1_13.Text = "0"
        Me.B1_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_13
        '
        Me.B0_13.BackColor = System.Drawing.Color.White
        Me.B0_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_13.Location = New System.Drawing.Point(326, 456)
        Me.B0_13.Name = "B0_13"
        Me.B0_13.Size = New System.Drawing.Size(20, 22)
        Me.B0_13.Text = "0"
        Me.B0_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp13
        '
        Me.TestUp13.Location = New System.Drawing.Point(350, 454)
        Me.TestUp13.Name = "TestUp13"
        Me.TestUp13.Size = New System.Drawing.Size(68, 26)
        Me.TestUp13.TabIndex = 27
        Me.TestUp13.Tag = "13"
        Me.TestUp13.Text = "Up"
        Me.TestUp13.UseVisualStyleBackColor = True
        '
        'TestDown13
        '
        Me.TestDown13.Location = New System.Drawing.Point(420, 454)
        Me.TestDown13.Name = "TestDown13"
        Me.TestDown13.Size = New System.Drawing.Size(68, 26)
        Me.TestDown13.TabIndex = 28
        Me.TestDown13.Tag = "13"
        Me.TestDown13.Text = "Down"
        Me.TestDown13.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(106, 491)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(24, 22)
        Me.Label135.Text = "14"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw14
        '
        Me.CounterRaw14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw14.Location = New System.Drawing.Point(132, 491)
        Me.CounterRaw14.Name = "CounterRaw14"
        Me.CounterRaw14.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw14.Text = "0"
        Me.CounterRaw14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_14
        '
        Me.B7_14.BackColor = System.Drawing.Color.White
        Me.B7_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_14.Location = New System.Drawing.Point(172, 491)
        Me.B7_14.Name = "B7_14"
        Me.B7_14.Size = New System.Drawing.Size(20, 22)
        Me.B7_14.Text = "0"
        Me.B7_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_14
        '
        Me.B6_14.BackColor = System.Drawing.Color.White
        Me.B6_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_14.Location = New System.Drawing.Point(194, 491)
        Me.B6_14.Name = "B6_14"
        Me.B6_14.Size = New System.Drawing.Size(20, 22)
        Me.B6_14.Text = "0"
        Me.B6_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_14
        '
        Me.B5_14.BackColor = System.Drawing.Color.White
        Me.B5_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_14.Location = New System.Drawing.Point(216, 491)
        Me.B5_14.Name = "B5_14"
        Me.B5_14.Size = New System.Drawing.Size(20, 22)
        Me.B5_14.Text = "0"
        Me.B5_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_14
        '
        Me.B4_14.BackColor = System.Drawing.Color.White
        Me.B4_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_14.Location = New System.Drawing.Point(238, 491)
        Me.B4_14.Name = "B4_14"
        Me.B4_14.Size = New System.Drawing.Size(20, 22)
        Me.B4_14.Text = "0"
        Me.B4_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_14
        '
        Me.B3_14.BackColor = System.Drawing.Color.White
        Me.B3_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_14.Location = New System.Drawing.Point(260, 491)
        Me.B3_14.Name = "B3_14"
        Me.B3_14.Size = New System.Drawing.Size(20, 22)
        Me.B3_14.Text = "0"
        Me.B3_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_14
        '
        Me.B2_14.BackColor = System.Drawing.Color.White
        Me.B2_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_14.Location = New System.Drawing.Point(282, 491)
        Me.B2_14.Name = "B2_14"
        Me.B2_14.Size = New System.Drawing.Size(20, 22)
        Me.B2_14.Text = "0"
        Me.B2_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_14
        '
        Me.B1_14.BackColor = System.Drawing.Color.White
        Me.B1_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_14.Location = New System.Drawing.Point(304, 491)
        Me.B1_14.Name = "B1_14"
        Me.B1_14.Size = New System.Drawing.Size(20, 22)
        Me.B1_14.Text = "0"
        Me.B1_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_14
        '
        Me.B0_14.BackColor = System.Drawing.Color.White
        Me.B0_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_14.Location = New System.Drawing.Point(326, 491)
        Me.B0_14.Name = "B0_14"
        Me.B0_14.Size = New System.Drawing.Size(20, 22)
        Me.B0_14.Text = "0"
        Me.B0_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp14
        '
        Me.TestUp14.Location = New System.Drawing.Point(350, 489)
        Me.TestUp14.Name = "TestUp14"
        Me.TestUp14.Size = New System.Drawing.Size(68, 26)
        Me.TestUp14.TabIndex = 29
        Me.TestUp14.Tag = "14"
        Me.TestUp14.Text = "Up"
        Me.TestUp14.UseVisualStyleBackColor = True
        '
        'TestDown14
        '
        Me.TestDown14.Location = New System.Drawing.Point(420, 489)
        Me.TestDown14.Name = "TestDown14"
        Me.TestDown14.Size = New System.Drawing.Size(68, 26)
        Me.TestDown14.TabIndex = 30
        Me.TestDown14.Tag = "14"
        Me.TestDown14.Text = "Down"
        Me.TestDown14.UseVisualStyleBackColor = True
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(106, 526)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(24, 22)
        Me.Label145.Text = "15"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw15
        '
        Me.CounterRaw15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw15.Location = New System.Drawing.Point(132, 526)
        Me.CounterRaw15.Name = "CounterRaw15"
        Me.CounterRaw15.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw15.Text = "0"
        Me.CounterRaw15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_15
        '
        Me.B7_15.BackColor = System.Drawing.Color.White
        Me.B7_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_15.Location = New System.Drawing.Point(172, 526)
        Me.B7_15.Name = "B7_15"
        Me.B7_15.Size = New System.Drawing.Size(20, 22)
        Me.B7_15.Text = "0"
        Me.B7_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_15
        '
        Me.B6_15.BackColor = System.Drawing.Color.White
        Me.B6_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_15.Location = New System.Drawing.Point(194, 526)
        Me.B6_15.Name = "B6_15"
        Me.B6_15.Size = New System.Drawing.Size(20, 22)
        Me.B6_15.Text = "0"
        Me.B6_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_15
        '
        Me.B5_15.BackColor = System.Drawing.Color.White
        Me.B5_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_15.Location = New System.Drawing.Point(216, 526)
        Me.B5_15.Name = "B5_15"
        Me.B5_15.Size = New System.Drawing.Size(20, 22)
        Me.B5_15.Text = "0"
        Me.B5_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_15
        '
        Me.B4_15.BackColor = System.Drawing.Color.White
        Me.B4_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_15.Location = New System.Drawing.Point(238, 526)
        Me.B4_15.Name = "B4_15"
        Me.B4_15.Size = New System.Drawing.Size(20, 22)
        Me.B4_15.Text = "0"
        Me.B4_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_15
        '
        Me.B3_15.BackColor = System.Drawing.Color.White
        Me.B3_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_15.Location = New System.Drawing.Point(260, 526)
        Me.B3_15.Name = "B3_15"
        Me.B3_15.Size = New System.Drawing.Size(20, 22)
        Me.B3_15.Text = "0"
        Me.B3_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_15
        '
        Me.B2_15.BackColor = System.Drawing.Color.White
        Me.B2_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_15.Location = New System.Drawing.Point(282, 526)
        Me.B2_15.Name = "B2_15"
        Me.B2_15.Size = New System.Drawing.Size(20, 22)
        Me.B2_15.Text = "0"
        Me.B2_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_15
        '
        Me.B1_15.BackColor = System.Drawing.Color.White
        Me.B1_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_15.Location = New System.Drawing.Point(304, 526)
        Me.B1_15.Name = "B1_15"
        Me.B1_15.Size = New System.Drawing.Size(20, 22)
        Me.B1_15.Text = "0"
        Me.B1_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_15
        '
        Me.B0_15.BackColor = System.Drawing.Color.White
        Me.B0_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_15.Location = New System.Drawing.Point(326, 526)
        Me.B0_15.Name = "B0_15"
        Me.B0_15.Size = New System.Drawing.Size(20, 22)
        Me.B0_15.Text = "0"
        Me.B0_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp15
        '
        Me.TestUp15.Location = New System.Drawing.Point(350, 524)
        Me.TestUp15.Name = "TestUp15"
        Me.TestUp15.Size = New System.Drawing.Size(68, 26)
        Me.TestUp15.TabIndex = 31
        Me.TestUp15.Tag = "15"
        Me.TestUp15.Text = "Up"
        Me.TestUp15.UseVisualStyleBackColor = True
        '
        'TestDown15
        '
        Me.TestDown15.Location = New System.Drawing.Point(420, 524)
        Me.TestDown15.Name = "TestDown15"
        Me.TestDown15.Size = New System.Drawing.Size(68, 26)
        Me.TestDown15.TabIndex = 32
        Me.TestDown15.Tag = "15"
        Me.TestDown15.Text = "Down"
        Me.TestDown15.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(106, 561)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(24, 22)
        Me.Label155.Text = "16"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CounterRaw16
        '
        Me.CounterRaw16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.CounterRaw16.Location = New System.Drawing.Point(132, 561)
        Me.CounterRaw16.Name = "CounterRaw16"
        Me.CounterRaw16.Size = New System.Drawing.Size(36, 22)
        Me.CounterRaw16.Text = "0"
        Me.CounterRaw16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B7_16
        '
        Me.B7_16.BackColor = System.Drawing.Color.White
        Me.B7_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B7_16.Location = New System.Drawing.Point(172, 561)
        Me.B7_16.Name = "B7_16"
        Me.B7_16.Size = New System.Drawing.Size(20, 22)
        Me.B7_16.Text = "0"
        Me.B7_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B6_16
        '
        Me.B6_16.BackColor = System.Drawing.Color.White
        Me.B6_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B6_16.Location = New System.Drawing.Point(194, 561)
        Me.B6_16.Name = "B6_16"
        Me.B6_16.Size = New System.Drawing.Size(20, 22)
        Me.B6_16.Text = "0"
        Me.B6_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B5_16
        '
        Me.B5_16.BackColor = System.Drawing.Color.White
        Me.B5_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B5_16.Location = New System.Drawing.Point(216, 561)
        Me.B5_16.Name = "B5_16"
        Me.B5_16.Size = New System.Drawing.Size(20, 22)
        Me.B5_16.Text = "0"
        Me.B5_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B4_16
        '
        Me.B4_16.BackColor = System.Drawing.Color.White
        Me.B4_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B4_16.Location = New System.Drawing.Point(238, 561)
        Me.B4_16.Name = "B4_16"
        Me.B4_16.Size = New System.Drawing.Size(20, 22)
        Me.B4_16.Text = "0"
        Me.B4_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3_16
        '
        Me.B3_16.BackColor = System.Drawing.Color.White
        Me.B3_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3_16.Location = New System.Drawing.Point(260, 561)
        Me.B3_16.Name = "B3_16"
        Me.B3_16.Size = New System.Drawing.Size(20, 22)
        Me.B3_16.Text = "0"
        Me.B3_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B2_16
        '
        Me.B2_16.BackColor = System.Drawing.Color.White
        Me.B2_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B2_16.Location = New System.Drawing.Point(282, 561)
        Me.B2_16.Name = "B2_16"
        Me.B2_16.Size = New System.Drawing.Size(20, 22)
        Me.B2_16.Text = "0"
        Me.B2_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1_16
        '
        Me.B1_16.BackColor = System.Drawing.Color.White
        Me.B1_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1_16.Location = New System.Drawing.Point(304, 561)
        Me.B1_16.Name = "B1_16"
        Me.B1_16.Size = New System.Drawing.Size(20, 22)
        Me.B1_16.Text = "0"
        Me.B1_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B0_16
        '
        Me.B0_16.BackColor = System.Drawing.Color.White
        Me.B0_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B0_16.Location = New System.Drawing.Point(326, 561)
        Me.B0_16.Name = "B0_16"
        Me.B0_16.Size = New System.Drawing.Size(20, 22)
        Me.B0_16.Text = "0"
        Me.B0_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TestUp16
        '
        Me.TestUp16.Location = New System.Drawing.Point(350, 559)
        Me.TestUp16.Name = "TestUp16"
        Me.TestUp16.Size = New System.Drawing.Size(68, 26)
        Me.TestUp16.TabIndex = 33
        Me.TestUp16.Tag = "16"
        Me.TestUp16.Text = "Up"
        Me.TestUp16.UseVisualStyleBackColor = True
        '
        'TestDown16
        '
        Me.TestDown16.Location = New System.Drawing.Point(420, 559)
        Me.TestDown16.Name = "TestDown16"
        Me.TestDown16.Size = New System.Drawing.Size(68, 26)
        Me.TestDown16.TabIndex = 34
        Me.TestDown16.Tag = "16"
        Me.TestDown16.Text = "Down"
        Me.TestDown16.UseVisualStyleBackColor = True
        '
        'TriggerTimer16
        '
        Me.TriggerTimer16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer16.Location = New System.Drawing.Point(585, 559)
        Me.TriggerTimer16.Name = "TriggerTimer16"
        Me.TriggerTimer16.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer16.TabIndex = 970
        Me.TriggerTimer16.Tag = "16"
        Me.TriggerTimer16.Text = "Trigger Timer 16"
        Me.TriggerTimer16.UseVisualStyleBackColor = True
        '
        'TriggerTimer15
        '
        Me.TriggerTimer15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer15.Location = New System.Drawing.Point(585, 524)
        Me.TriggerTimer15.Name = "TriggerTimer15"
        Me.TriggerTimer15.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer15.TabIndex = 969
        Me.TriggerTimer15.Tag = "15"
        Me.TriggerTimer15.Text = "Trigger Timer 15"
        Me.TriggerTimer15.UseVisualStyleBackColor = True
        '
        'TriggerTimer14
        '
        Me.TriggerTimer14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer14.Location = New System.Drawing.Point(585, 489)
        Me.TriggerTimer14.Name = "TriggerTimer14"
        Me.TriggerTimer14.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer14.TabIndex = 968
        Me.TriggerTimer14.Tag = "14"
        Me.TriggerTimer14.Text = "Trigger Timer 14"
        Me.TriggerTimer14.UseVisualStyleBackColor = True
        '
        'TriggerTimer13
        '
        Me.TriggerTimer13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer13.Location = New System.Drawing.Point(585, 454)
        Me.TriggerTimer13.Name = "TriggerTimer13"
        Me.TriggerTimer13.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer13.TabIndex = 967
        Me.TriggerTimer13.Tag = "13"
        Me.TriggerTimer13.Text = "Trigger Timer 13"
        Me.TriggerTimer13.UseVisualStyleBackColor = True
        '
        'TriggerTimer12
        '
        Me.TriggerTimer12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer12.Location = New System.Drawing.Point(585, 419)
        Me.TriggerTimer12.Name = "TriggerTimer12"
        Me.TriggerTimer12.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer12.TabIndex = 966
        Me.TriggerTimer12.Tag = "12"
        Me.TriggerTimer12.Text = "Trigger Timer 12"
        Me.TriggerTimer12.UseVisualStyleBackColor = True
        '
        'TriggerTimer11
        '
        Me.TriggerTimer11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer11.Location = New System.Drawing.Point(585, 384)
        Me.TriggerTimer11.Name = "TriggerTimer11"
        Me.TriggerTimer11.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer11.TabIndex = 965
        Me.TriggerTimer11.Tag = "11"
        Me.TriggerTimer11.Text = "Trigger Timer 11"
        Me.TriggerTimer11.UseVisualStyleBackColor = True
        '
        'TriggerTimer10
        '
        Me.TriggerTimer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer10.Location = New System.Drawing.Point(585, 349)
        Me.TriggerTimer10.Name = "TriggerTimer10"
        Me.TriggerTimer10.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer10.TabIndex = 964
        Me.TriggerTimer10.Tag = "10"
        Me.TriggerTimer10.Text = "Trigger Timer 10"
        Me.TriggerTimer10.UseVisualStyleBackColor = True
        '
        'TriggerTimer9
        '
        Me.TriggerTimer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer9.Location = New System.Drawing.Point(585, 314)
        Me.TriggerTimer9.Name = "TriggerTimer9"
        Me.TriggerTimer9.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer9.TabIndex = 963
        Me.TriggerTimer9.Tag = "9"
        Me.TriggerTimer9.Text = "Trigger Timer 9"
        Me.TriggerTimer9.UseVisualStyleBackColor = True
        '
        'TriggerTimer8
        '
        Me.TriggerTimer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer8.Location = New System.Drawing.Point(585, 279)
        Me.TriggerTimer8.Name = "TriggerTimer8"
        Me.TriggerTimer8.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer8.TabIndex = 962
        Me.TriggerTimer8.Tag = "8"
        Me.TriggerTimer8.Text = "Trigger Timer 8"
        Me.TriggerTimer8.UseVisualStyleBackColor = True
        '
        'TriggerTimer7
        '
        Me.TriggerTimer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer7.Location = New System.Drawing.Point(585, 244)
        Me.TriggerTimer7.Name = "TriggerTimer7"
        Me.TriggerTimer7.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer7.TabIndex = 961
        Me.TriggerTimer7.Tag = "7"
        Me.TriggerTimer7.Text = "Trigger Timer 7"
        Me.TriggerTimer7.UseVisualStyleBackColor = True
        '
        'CancelTimer16
        '
        Me.CancelTimer16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer16.Location = New System.Drawing.Point(687, 558)
        Me.CancelTimer16.Name = "CancelTimer16"
        Me.CancelTimer16.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer16.TabIndex = 35
        Me.CancelTimer16.Tag = "16"
        Me.CancelTimer16.Text = "Cancel Timer 16"
        Me.CancelTimer16.UseVisualStyleBackColor = True
        '
        'CancelTimer15
        '
        Me.CancelTimer15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer15.Location = New System.Drawing.Point(687, 523)
        Me.CancelTimer15.Name = "CancelTimer15"
        Me.CancelTimer15.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer15.TabIndex = 36
        Me.CancelTimer15.Tag = "15"
        Me.CancelTimer15.Text = "Cancel Timer 15"
        Me.CancelTimer15.UseVisualStyleBackColor = True
        '
        'CancelTimer14
        '
        Me.CancelTimer14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer14.Location = New System.Drawing.Point(687, 488)
        Me.CancelTimer14.Name = "CancelTimer14"
        Me.CancelTimer14.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer14.TabIndex = 37
        Me.CancelTimer14.Tag = "14"
        Me.CancelTimer14.Text = "Cancel Timer 14"
        Me.CancelTimer14.UseVisualStyleBackColor = True
        '
        'CancelTimer13
        '
        Me.CancelTimer13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer13.Location = New System.Drawing.Point(687, 453)
        Me.CancelTimer13.Name = "CancelTimer13"
        Me.CancelTimer13.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer13.TabIndex = 38
        Me.CancelTimer13.Tag = "13"
        Me.CancelTimer13.Text = "Cancel Timer 13"
        Me.CancelTimer13.UseVisualStyleBackColor = True
        '
        'CancelTimer12
        '
        Me.CancelTimer12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer12.Location = New System.Drawing.Point(687, 418)
        Me.CancelTimer12.Name = "CancelTimer12"
        Me.CancelTimer12.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer12.TabIndex = 39
        Me.CancelTimer12.Tag = "12"
        Me.CancelTimer12.Text = "Cancel Timer 12"
        Me.CancelTimer12.UseVisualStyleBackColor = True
        '
        'CancelTimer11
        '
        Me.CancelTimer11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer11.Location = New System.Drawing.Point(687, 383)
        Me.CancelTimer11.Name = "CancelTimer11"
        Me.CancelTimer11.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer11.TabIndex = 40
        Me.CancelTimer11.Tag = "11"
        Me.CancelTimer11.Text = "Cancel Timer 11"
        Me.CancelTimer11.UseVisualStyleBackColor = True
        '
        'CancelTimer10
        '
        Me.CancelTimer10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer10.Location = New System.Drawing.Point(687, 348)
        Me.CancelTimer10.Name = "CancelTimer10"
        Me.CancelTimer10.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer10.TabIndex = 41
        Me.CancelTimer10.Tag = "10"
        Me.CancelTimer10.Text = "Cancel Timer 10"
        Me.CancelTimer10.UseVisualStyleBackColor = True
        '
        'CancelTimer9
        '
        Me.CancelTimer9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer9.Location = New System.Drawing.Point(687, 313)
        Me.CancelTimer9.Name = "CancelTimer9"
        Me.CancelTimer9.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer9.TabIndex = 42
        Me.CancelTimer9.Tag = "9"
        Me.CancelTimer9.Text = "Cancel Timer 9"
        Me.CancelTimer9.UseVisualStyleBackColor = True
        '
        'CancelTimer8
        '
        Me.CancelTimer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer8.Location = New System.Drawing.Point(687, 278)
        Me.CancelTimer8.Name = "CancelTimer8"
        Me.CancelTimer8.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer8.TabIndex = 43
        Me.CancelTimer8.Tag = "8"
        Me.CancelTimer8.Text = "Cancel Timer 8"
        Me.CancelTimer8.UseVisualStyleBackColor = True
        '
        'CancelTimer7
        '
        Me.CancelTimer7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer7.Location = New System.Drawing.Point(687, 243)
        Me.CancelTimer7.Name = "CancelTimer7"
        Me.CancelTimer7.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer7.TabIndex = 44
        Me.CancelTimer7.Tag = "7"
        Me.CancelTimer7.Text = "Cancel Timer 7"
        Me.CancelTimer7.UseVisualStyleBackColor = True
        '
        'CancelTimer6
        '
        Me.CancelTimer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer6.Location = New System.Drawing.Point(687, 208)
        Me.CancelTimer6.Name = "CancelTimer6"
        Me.CancelTimer6.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer6.TabIndex = 45
        Me.CancelTimer6.Tag = "6"
        Me.CancelTimer6.Text = "Cancel Timer 6"
        Me.CancelTimer6.UseVisualStyleBackColor = True
        '
        'CancelTimer5
        '
        Me.CancelTimer5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer5.Location = New System.Drawing.Point(687, 173)
        Me.CancelTimer5.Name = "CancelTimer5"
        Me.CancelTimer5.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer5.TabIndex = 46
        Me.CancelTimer5.Tag = "5"
        Me.CancelTimer5.Text = "Cancel Timer 5"
        Me.CancelTimer5.UseVisualStyleBackColor = True
        '
        'CancelTimer4
        '
        Me.CancelTimer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer4.Location = New System.Drawing.Point(687, 138)
        Me.CancelTimer4.Name = "CancelTimer4"
        Me.CancelTimer4.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer4.TabIndex = 47
        Me.CancelTimer4.Tag = "4"
        Me.CancelTimer4.Text = "Cancel Timer 4"
        Me.CancelTimer4.UseVisualStyleBackColor = True
        '
        'CancelTimer3
        '
        Me.CancelTimer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer3.Location = New System.Drawing.Point(687, 103)
        Me.CancelTimer3.Name = "CancelTimer3"
        Me.CancelTimer3.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer3.TabIndex = 48
        Me.CancelTimer3.Tag = "3"
        Me.CancelTimer3.Text = "Cancel Timer 3"
        Me.CancelTimer3.UseVisualStyleBackColor = True
        '
        'CancelTimer2
        '
        Me.CancelTimer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer2.Location = New System.Drawing.Point(687, 68)
        Me.CancelTimer2.Name = "CancelTimer2"
        Me.CancelTimer2.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer2.TabIndex = 49
        Me.CancelTimer2.Tag = "2"
        Me.CancelTimer2.Text = "Cancel Timer 2"
        Me.CancelTimer2.UseVisualStyleBackColor = True
        '
        'CancelTimer1
        '
        Me.CancelTimer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelTimer1.Location = New System.Drawing.Point(687, 33)
        Me.CancelTimer1.Name = "CancelTimer1"
        Me.CancelTimer1.Size = New System.Drawing.Size(102, 29)
        Me.CancelTimer1.TabIndex = 50
        Me.CancelTimer1.Tag = "1"
        Me.CancelTimer1.Text = "Cancel Timer 1"
        Me.CancelTimer1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'TriggerTimer6
        '
        Me.TriggerTimer6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TriggerTimer6.Location = New System.Drawing.Point(585, 209)
        Me.TriggerTimer6.Name = "TriggerTimer6"
        Me.TriggerTimer6.Size = New System.Drawing.Size(96, 29)
        Me.TriggerTimer6.TabIndex = 960
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
