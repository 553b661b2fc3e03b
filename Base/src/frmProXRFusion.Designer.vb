<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProXRFusion
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SetBank = New System.Windows.Forms.HScrollBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SetRelays = New System.Windows.Forms.HScrollBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnReverse = New System.Windows.Forms.Button()
        Me.btnAllOff = New System.Windows.Forms.Button()
        Me.btnInvert = New System.Windows.Forms.Button()
        Me.btnAllOn = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.ReadAll8 = New System.Windows.Forms.Button()
        Me.TRead8 = New System.Windows.Forms.TextBox()
        Me.TRead7 = New System.Windows.Forms.TextBox()
        Me.Read8 = New System.Windows.Forms.Button()
        Me.TRead6 = New System.Windows.Forms.TextBox()
        Me.Read7 = New System.Windows.Forms.Button()
        Me.TRead5 = New System.Windows.Forms.TextBox()
        Me.Read6 = New System.Windows.Forms.Button()
        Me.TRead4 = New System.Windows.Forms.TextBox()
        Me.Read5 = New System.Windows.Forms.Button()
        Me.TRead3 = New System.Windows.Forms.TextBox()
        Me.Read4 = New System.Windows.Forms.Button()
        Me.TRead2 = New System.Windows.Forms.TextBox()
        Me.Read3 = New System.Windows.Forms.Button()
        Me.TRead1 = New System.Windows.Forms.TextBox()
        Me.Read2 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Read1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnDisplayRelayStatusMap = New System.Windows.Forms.Button()
        Me.btnIndividualRelays = New System.Windows.Forms.Button()
        Me.btnRelayTimers = New System.Windows.Forms.Button()
        Me.btnRelayGrouping = New System.Windows.Forms.Button()
        Me.btnRelayFlashers = New System.Windows.Forms.Button()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.btnManualRefresh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnReadRefreshing = New System.Windows.Forms.Button()
        Me.btnManualRefreshing = New System.Windows.Forms.Button()
        Me.btnAutomaticRefeshing = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.MaskOR_Off = New System.Windows.Forms.Label()
        Me.DetailMap = New System.Windows.Forms.Button()
        Me.MaskAND_Off = New System.Windows.Forms.Label()
        Me.Relay1 = New System.Windows.Forms.Label()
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
        Me.Label69 = New System.Windows.Forms.Label()
        Me.IxbelioControlled = New System.Windows.Forms.Label()
        Me.ProXRControlled = New System.Windows.Forms.Label()
        Me.Relay17 = New System.Windows.Forms.Label()
        Me.ReactorControlled = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Relay2 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Relay18 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Relay3 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Relay19 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Relay4 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Relay20 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Relay5 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Relay21 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Relay6 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Relay22 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Relay7 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Relay23 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Relay8 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Relay24 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Relay9 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Relay25 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Relay10 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Relay26 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Relay11 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Relay27 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Relay12 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Relay28 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Relay13 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Relay29 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Relay14 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Relay30 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Relay15 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Relay31 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Relay16 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Relay32 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.IxbelioOn = New System.Windows.Forms.Label()
        Me.ReactorOn = New System.Windows.Forms.Label()
        Me.ProXROn = New System.Windows.Forms.Label()
        Me.MaskAND_On = New System.Windows.Forms.Label()
        Me.MaskOR_On = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.Upload = New System.Windows.Forms.Button()
        Me.Download = New System.Windows.Forms.Button()
        Me.StoreCell = New System.Windows.Forms.Button()
        Me.RecallCell = New System.Windows.Forms.Button()
        Me.ViewCell = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SelectCell = New System.Windows.Forms.NumericUpDown()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GiveControl.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        CType(Me.SelectCell, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(524, 88)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(162, 21)
        Me.TextBox3.TabIndex = 47
        Me.TextBox3.Text = "0 (All Banks)"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetBank
        '
        Me.SetBank.LargeChange = 1
        Me.SetBank.Location = New System.Drawing.Point(354, 88)
        Me.SetBank.Name = "SetBank"
        Me.SetBank.Size = New System.Drawing.Size(165, 19)
        Me.SetBank.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.SetBank)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.SetRelays)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.btnReverse)
        Me.GroupBox2.Controls.Add(Me.btnAllOff)
        Me.GroupBox2.Controls.Add(Me.btnInvert)
        Me.GroupBox2.Controls.Add(Me.btnAllOn)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 141)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(692, 114)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Control Individual Relays in Selected Bank"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(264, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 21)
        Me.Label25.TabIndex = 1045
        Me.Label25.Text = "Relay Bank:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(525, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(161, 21)
        Me.Label15.TabIndex = 1036
        Me.Label15.Text = "Set the Status of Relays in Bank"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SetRelays
        '
        Me.SetRelays.LargeChange = 1
        Me.SetRelays.Location = New System.Drawing.Point(525, 37)
        Me.SetRelays.Maximum = 255
        Me.SetRelays.Name = "SetRelays"
        Me.SetRelays.Size = New System.Drawing.Size(161, 21)
        Me.SetRelays.TabIndex = 51
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(5, 37)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 42)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "OFF"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(525, 58)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(162, 22)
        Me.TextBox12.TabIndex = 50
        Me.TextBox12.Text = "000 = 00000000"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(70, 37)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 42)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "OFF"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(134, 37)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(62, 42)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "OFF"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(199, 37)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(62, 42)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "OFF"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(263, 37)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(62, 42)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "OFF"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(328, 37)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(62, 42)
        Me.Button6.TabIndex = 0
        Me.Button6.Text = "OFF"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(392, 37)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(62, 42)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "OFF"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(457, 37)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(62, 42)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "OFF"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(457, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 21)
        Me.Label13.TabIndex = 1035
        Me.Label13.Text = "Relay 8"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(392, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 21)
        Me.Label12.TabIndex = 1034
        Me.Label12.Text = "Relay 7"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(328, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 21)
        Me.Label11.TabIndex = 1033
        Me.Label11.Text = "Relay 6"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(263, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 21)
        Me.Label10.TabIndex = 1032
        Me.Label10.Text = "Relay 5"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(199, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 21)
        Me.Label9.TabIndex = 1031
        Me.Label9.Text = "Relay 4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(134, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 21)
        Me.Label8.TabIndex = 1030
        Me.Label8.Text = "Relay 3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(70, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 21)
        Me.Label3.TabIndex = 1029
        Me.Label3.Text = "Relay 2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 21)
        Me.Label14.TabIndex = 1028
        Me.Label14.Text = "Relay 1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReverse
        '
        Me.btnReverse.Location = New System.Drawing.Point(199, 81)
        Me.btnReverse.Name = "btnReverse"
        Me.btnReverse.Size = New System.Drawing.Size(62, 26)
        Me.btnReverse.TabIndex = 61
        Me.btnReverse.Text = "Reverse"
        Me.btnReverse.UseVisualStyleBackColor = True
        '
        'btnAllOff
        '
        Me.btnAllOff.Location = New System.Drawing.Point(70, 81)
        Me.btnAllOff.Name = "btnAllOff"
        Me.btnAllOff.Size = New System.Drawing.Size(62, 26)
        Me.btnAllOff.TabIndex = 59
        Me.btnAllOff.Text = "All Off"
        Me.btnAllOff.UseVisualStyleBackColor = True
        '
        'btnInvert
        '
        Me.btnInvert.Location = New System.Drawing.Point(134, 81)
        Me.btnInvert.Name = "btnInvert"
        Me.btnInvert.Size = New System.Drawing.Size(62, 26)
        Me.btnInvert.TabIndex = 60
        Me.btnInvert.Text = "Invert"
        Me.btnInvert.UseVisualStyleBackColor = True
        '
        'btnAllOn
        '
        Me.btnAllOn.Location = New System.Drawing.Point(6, 81)
        Me.btnAllOn.Name = "btnAllOn"
        Me.btnAllOn.Size = New System.Drawing.Size(62, 26)
        Me.btnAllOn.TabIndex = 58
        Me.btnAllOn.Text = "All On"
        Me.btnAllOn.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label24)
        Me.GroupBox11.Controls.Add(Me.TextBox10)
        Me.GroupBox11.Controls.Add(Me.ReadAll8)
        Me.GroupBox11.Controls.Add(Me.TRead8)
        Me.GroupBox11.Controls.Add(Me.TRead7)
        Me.GroupBox11.Controls.Add(Me.Read8)
        Me.GroupBox11.Controls.Add(Me.TRead6)
        Me.GroupBox11.Controls.Add(Me.Read7)
        Me.GroupBox11.Controls.Add(Me.TRead5)
        Me.GroupBox11.Controls.Add(Me.Read6)
        Me.GroupBox11.Controls.Add(Me.TRead4)
        Me.GroupBox11.Controls.Add(Me.Read5)
        Me.GroupBox11.Controls.Add(Me.TRead3)
        Me.GroupBox11.Controls.Add(Me.Read4)
        Me.GroupBox11.Controls.Add(Me.TRead2)
        Me.GroupBox11.Controls.Add(Me.Read3)
        Me.GroupBox11.Controls.Add(Me.TRead1)
        Me.GroupBox11.Controls.Add(Me.Read2)
        Me.GroupBox11.Controls.Add(Me.Label16)
        Me.GroupBox11.Controls.Add(Me.Read1)
        Me.GroupBox11.Controls.Add(Me.Label17)
        Me.GroupBox11.Controls.Add(Me.Label18)
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.Controls.Add(Me.Label20)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.Label23)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(6, 258)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(692, 93)
        Me.GroupBox11.TabIndex = 49
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Read Status of Individual Relays in Selected Bank"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(525, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(161, 21)
        Me.Label24.TabIndex = 1044
        Me.Label24.Text = "Read Status of Relays in Bank"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(525, 67)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(163, 22)
        Me.TextBox10.TabIndex = 49
        Me.TextBox10.Text = "000 = 00000000"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ReadAll8
        '
        Me.ReadAll8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadAll8.Location = New System.Drawing.Point(525, 39)
        Me.ReadAll8.Name = "ReadAll8"
        Me.ReadAll8.Size = New System.Drawing.Size(162, 21)
        Me.ReadAll8.TabIndex = 49
        Me.ReadAll8.Text = "READ Relay Bank Status"
        Me.ReadAll8.UseVisualStyleBackColor = True
        '
        'TRead8
        '
        Me.TRead8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead8.Location = New System.Drawing.Point(457, 66)
        Me.TRead8.Name = "TRead8"
        Me.TRead8.Size = New System.Drawing.Size(59, 22)
        Me.TRead8.TabIndex = 48
        Me.TRead8.Text = "0FF"
        Me.TRead8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TRead7
        '
        Me.TRead7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead7.Location = New System.Drawing.Point(392, 66)
        Me.TRead7.Name = "TRead7"
        Me.TRead7.Size = New System.Drawing.Size(59, 22)
        Me.TRead7.TabIndex = 48
        Me.TRead7.Text = "0FF"
        Me.TRead7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read8
        '
        Me.Read8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read8.Location = New System.Drawing.Point(457, 41)
        Me.Read8.Name = "Read8"
        Me.Read8.Size = New System.Drawing.Size(59, 21)
        Me.Read8.TabIndex = 0
        Me.Read8.Text = "READ"
        Me.Read8.UseVisualStyleBackColor = True
        '
        'TRead6
        '
        Me.TRead6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead6.Location = New System.Drawing.Point(328, 66)
        Me.TRead6.Name = "TRead6"
        Me.TRead6.Size = New System.Drawing.Size(59, 22)
        Me.TRead6.TabIndex = 48
        Me.TRead6.Text = "0FF"
        Me.TRead6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read7
        '
        Me.Read7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read7.Location = New System.Drawing.Point(392, 41)
        Me.Read7.Name = "Read7"
        Me.Read7.Size = New System.Drawing.Size(59, 21)
        Me.Read7.TabIndex = 0
        Me.Read7.Text = "READ"
        Me.Read7.UseVisualStyleBackColor = True
        '
        'TRead5
        '
        Me.TRead5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead5.Location = New System.Drawing.Point(264, 66)
        Me.TRead5.Name = "TRead5"
        Me.TRead5.Size = New System.Drawing.Size(59, 22)
        Me.TRead5.TabIndex = 48
        Me.TRead5.Text = "0FF"
        Me.TRead5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read6
        '
        Me.Read6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read6.Location = New System.Drawing.Point(328, 41)
        Me.Read6.Name = "Read6"
        Me.Read6.Size = New System.Drawing.Size(59, 21)
        Me.Read6.TabIndex = 0
        Me.Read6.Text = "READ"
        Me.Read6.UseVisualStyleBackColor = True
        '
        'TRead4
        '
        Me.TRead4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead4.Location = New System.Drawing.Point(199, 66)
        Me.TRead4.Name = "TRead4"
        Me.TRead4.Size = New System.Drawing.Size(59, 22)
        Me.TRead4.TabIndex = 48
        Me.TRead4.Text = "0FF"
        Me.TRead4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read5
        '
        Me.Read5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read5.Location = New System.Drawing.Point(263, 41)
        Me.Read5.Name = "Read5"
        Me.Read5.Size = New System.Drawing.Size(59, 21)
        Me.Read5.TabIndex = 0
        Me.Read5.Text = "READ"
        Me.Read5.UseVisualStyleBackColor = True
        '
        'TRead3
        '
        Me.TRead3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead3.Location = New System.Drawing.Point(134, 66)
        Me.TRead3.Name = "TRead3"
        Me.TRead3.Size = New System.Drawing.Size(59, 22)
        Me.TRead3.TabIndex = 48
        Me.TRead3.Text = "0FF"
        Me.TRead3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read4
        '
        Me.Read4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read4.Location = New System.Drawing.Point(199, 41)
        Me.Read4.Name = "Read4"
        Me.Read4.Size = New System.Drawing.Size(59, 21)
        Me.Read4.TabIndex = 0
        Me.Read4.Text = "READ"
        Me.Read4.UseVisualStyleBackColor = True
        '
        'TRead2
        '
        Me.TRead2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead2.Location = New System.Drawing.Point(70, 66)
        Me.TRead2.Name = "TRead2"
        Me.TRead2.Size = New System.Drawing.Size(59, 22)
        Me.TRead2.TabIndex = 48
        Me.TRead2.Text = "0FF"
        Me.TRead2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read3
        '
        Me.Read3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read3.Location = New System.Drawing.Point(134, 41)
        Me.Read3.Name = "Read3"
        Me.Read3.Size = New System.Drawing.Size(59, 21)
        Me.Read3.TabIndex = 0
        Me.Read3.Text = "READ"
        Me.Read3.UseVisualStyleBackColor = True
        '
        'TRead1
        '
        Me.TRead1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TRead1.Location = New System.Drawing.Point(6, 66)
        Me.TRead1.Name = "TRead1"
        Me.TRead1.Size = New System.Drawing.Size(59, 22)
        Me.TRead1.TabIndex = 48
        Me.TRead1.Text = "0FF"
        Me.TRead1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Read2
        '
        Me.Read2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read2.Location = New System.Drawing.Point(70, 41)
        Me.Read2.Name = "Read2"
        Me.Read2.Size = New System.Drawing.Size(59, 21)
        Me.Read2.TabIndex = 0
        Me.Read2.Text = "READ"
        Me.Read2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(457, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(62, 21)
        Me.Label16.TabIndex = 1043
        Me.Label16.Text = "Relay 8"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Read1
        '
        Me.Read1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read1.Location = New System.Drawing.Point(6, 41)
        Me.Read1.Name = "Read1"
        Me.Read1.Size = New System.Drawing.Size(59, 21)
        Me.Read1.TabIndex = 0
        Me.Read1.Text = "READ"
        Me.Read1.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(392, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(62, 21)
        Me.Label17.TabIndex = 1042
        Me.Label17.Text = "Relay 7"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(328, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(62, 21)
        Me.Label18.TabIndex = 1041
        Me.Label18.Text = "Relay 6"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(263, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(62, 21)
        Me.Label19.TabIndex = 1040
        Me.Label19.Text = "Relay 5"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(199, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 21)
        Me.Label20.TabIndex = 1039
        Me.Label20.Text = "Relay 4"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(134, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 21)
        Me.Label21.TabIndex = 1038
        Me.Label21.Text = "Relay 3"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(70, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(62, 21)
        Me.Label22.TabIndex = 1037
        Me.Label22.Text = "Relay 2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 21)
        Me.Label23.TabIndex = 1036
        Me.Label23.Text = "Relay 1"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDisplayRelayStatusMap
        '
        Me.btnDisplayRelayStatusMap.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplayRelayStatusMap.Location = New System.Drawing.Point(421, 444)
        Me.btnDisplayRelayStatusMap.Name = "btnDisplayRelayStatusMap"
        Me.btnDisplayRelayStatusMap.Size = New System.Drawing.Size(150, 35)
        Me.btnDisplayRelayStatusMap.TabIndex = 50
        Me.btnDisplayRelayStatusMap.Text = "Relay Status and Powerup"
        Me.btnDisplayRelayStatusMap.UseVisualStyleBackColor = True
        '
        'btnIndividualRelays
        '
        Me.btnIndividualRelays.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIndividualRelays.Location = New System.Drawing.Point(421, 482)
        Me.btnIndividualRelays.Name = "btnIndividualRelays"
        Me.btnIndividualRelays.Size = New System.Drawing.Size(150, 35)
        Me.btnIndividualRelays.TabIndex = 52
        Me.btnIndividualRelays.Text = "Controlling Individual Relays"
        Me.btnIndividualRelays.UseVisualStyleBackColor = True
        '
        'btnRelayTimers
        '
        Me.btnRelayTimers.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelayTimers.Location = New System.Drawing.Point(573, 444)
        Me.btnRelayTimers.Name = "btnRelayTimers"
        Me.btnRelayTimers.Size = New System.Drawing.Size(125, 23)
        Me.btnRelayTimers.TabIndex = 55
        Me.btnRelayTimers.Text = "Relay Timers"
        Me.btnRelayTimers.UseVisualStyleBackColor = True
        '
        'btnRelayGrouping
        '
        Me.btnRelayGrouping.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelayGrouping.Location = New System.Drawing.Point(573, 469)
        Me.btnRelayGrouping.Name = "btnRelayGrouping"
        Me.btnRelayGrouping.Size = New System.Drawing.Size(125, 23)
        Me.btnRelayGrouping.TabIndex = 57
        Me.btnRelayGrouping.Text = "Relay Grouping"
        Me.btnRelayGrouping.UseVisualStyleBackColor = True
        '
        'btnRelayFlashers
        '
        Me.btnRelayFlashers.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelayFlashers.Location = New System.Drawing.Point(573, 495)
        Me.btnRelayFlashers.Name = "btnRelayFlashers"
        Me.btnRelayFlashers.Size = New System.Drawing.Size(125, 23)
        Me.btnRelayFlashers.TabIndex = 58
        Me.btnRelayFlashers.Text = "Relay Flashers"
        Me.btnRelayFlashers.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.btnManualRefresh)
        Me.GroupBox22.Controls.Add(Me.Label1)
        Me.GroupBox22.Controls.Add(Me.btnReadRefreshing)
        Me.GroupBox22.Controls.Add(Me.btnManualRefreshing)
        Me.GroupBox22.Controls.Add(Me.btnAutomaticRefeshing)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(6, 437)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(412, 80)
        Me.GroupBox22.TabIndex = 59
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Relay Refreshing"
        '
        'btnManualRefresh
        '
        Me.btnManualRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManualRefresh.Location = New System.Drawing.Point(179, 16)
        Me.btnManualRefresh.Name = "btnManualRefresh"
        Me.btnManualRefresh.Size = New System.Drawing.Size(81, 57)
        Me.btnManualRefresh.TabIndex = 66
        Me.btnManualRefresh.Text = "Manually Refresh All Relay Banks Now"
        Me.btnManualRefresh.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(266, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 23)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "---"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReadRefreshing
        '
        Me.btnReadRefreshing.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReadRefreshing.Location = New System.Drawing.Point(266, 16)
        Me.btnReadRefreshing.Name = "btnReadRefreshing"
        Me.btnReadRefreshing.Size = New System.Drawing.Size(140, 25)
        Me.btnReadRefreshing.TabIndex = 63
        Me.btnReadRefreshing.Text = "Read Refreshing Mode"
        Me.btnReadRefreshing.UseVisualStyleBackColor = True
        '
        'btnManualRefreshing
        '
        Me.btnManualRefreshing.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnManualRefreshing.Location = New System.Drawing.Point(6, 16)
        Me.btnManualRefreshing.Name = "btnManualRefreshing"
        Me.btnManualRefreshing.Size = New System.Drawing.Size(81, 57)
        Me.btnManualRefreshing.TabIndex = 61
        Me.btnManualRefreshing.Text = "Turn Off Automatic Refreshing"
        Me.btnManualRefreshing.UseVisualStyleBackColor = True
        '
        'btnAutomaticRefeshing
        '
        Me.btnAutomaticRefeshing.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutomaticRefeshing.Location = New System.Drawing.Point(92, 16)
        Me.btnAutomaticRefeshing.Name = "btnAutomaticRefeshing"
        Me.btnAutomaticRefeshing.Size = New System.Drawing.Size(81, 57)
        Me.btnAutomaticRefeshing.TabIndex = 60
        Me.btnAutomaticRefeshing.Text = "Turn On Automatic Refeshing"
        Me.btnAutomaticRefeshing.UseVisualStyleBackColor = True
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
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(607, 21)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(81, 57)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(607, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(81, 36)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(607, 21)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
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
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(81, 15)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(607, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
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
        Me.GroupBox23.Location = New System.Drawing.Point(6, 520)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(692, 106)
        Me.GroupBox23.TabIndex = 101
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(4, 628)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(211, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion ProXR Advanced Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(619, -1)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 474
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.MaskOR_Off)
        Me.GroupBox1.Controls.Add(Me.DetailMap)
        Me.GroupBox1.Controls.Add(Me.MaskAND_Off)
        Me.GroupBox1.Controls.Add(Me.Relay1)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.IxbelioControlled)
        Me.GroupBox1.Controls.Add(Me.MORE)
        Me.GroupBox1.Controls.Add(Me.ProXRControlled)
        Me.GroupBox1.Controls.Add(Me.Relay17)
        Me.GroupBox1.Controls.Add(Me.ReactorControlled)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Relay2)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.Relay18)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Relay3)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.Relay19)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Relay4)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Relay20)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Relay5)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Relay21)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.Relay6)
        Me.GroupBox1.Controls.Add(Me.Label80)
        Me.GroupBox1.Controls.Add(Me.Relay22)
        Me.GroupBox1.Controls.Add(Me.Label81)
        Me.GroupBox1.Controls.Add(Me.Relay7)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.Relay23)
        Me.GroupBox1.Controls.Add(Me.Label83)
        Me.GroupBox1.Controls.Add(Me.Relay8)
        Me.GroupBox1.Controls.Add(Me.Label84)
        Me.GroupBox1.Controls.Add(Me.Relay24)
        Me.GroupBox1.Controls.Add(Me.Label86)
        Me.GroupBox1.Controls.Add(Me.Relay9)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Relay25)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Relay10)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.Relay26)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Relay11)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Relay27)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Controls.Add(Me.Relay12)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Relay28)
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.Relay13)
        Me.GroupBox1.Controls.Add(Me.Label60)
        Me.GroupBox1.Controls.Add(Me.Relay29)
        Me.GroupBox1.Controls.Add(Me.Label61)
        Me.GroupBox1.Controls.Add(Me.Relay14)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Relay30)
        Me.GroupBox1.Controls.Add(Me.Label63)
        Me.GroupBox1.Controls.Add(Me.Relay15)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Relay31)
        Me.GroupBox1.Controls.Add(Me.Label66)
        Me.GroupBox1.Controls.Add(Me.Relay16)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Relay32)
        Me.GroupBox1.Controls.Add(Me.Label68)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(692, 136)
        Me.GroupBox1.TabIndex = 1053
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Actual Relay Status"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 60)
        Me.ProgressBar1.Maximum = 31
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(460, 20)
        Me.ProgressBar1.TabIndex = 1135
        Me.ProgressBar1.Visible = False
        '
        'MaskOR_Off
        '
        Me.MaskOR_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_Off.Location = New System.Drawing.Point(556, 28)
        Me.MaskOR_Off.Name = "MaskOR_Off"
        Me.MaskOR_Off.Size = New System.Drawing.Size(126, 40)
        Me.MaskOR_Off.TabIndex = 1129
        Me.MaskOR_Off.Text = "Ixbelio OR Reactor have Control of Relay"
        Me.MaskOR_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetailMap
        '
        Me.DetailMap.Location = New System.Drawing.Point(476, 94)
        Me.DetailMap.Name = "DetailMap"
        Me.DetailMap.Size = New System.Drawing.Size(74, 21)
        Me.DetailMap.TabIndex = 1118
        Me.DetailMap.Text = "Detail Map"
        Me.DetailMap.UseVisualStyleBackColor = True
        '
        'MaskAND_Off
        '
        Me.MaskAND_Off.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_Off.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_Off.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_Off.ForeColor = System.Drawing.Color.Black
        Me.MaskAND_Off.Location = New System.Drawing.Point(556, 76)
        Me.MaskAND_Off.Name = "MaskAND_Off"
        Me.MaskAND_Off.Size = New System.Drawing.Size(126, 40)
        Me.MaskAND_Off.TabIndex = 1126
        Me.MaskAND_Off.Text = "Ixbelio AND Reactor have Control of Relay"
        Me.MaskAND_Off.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay1
        '
        Me.Relay1.BackColor = System.Drawing.Color.White
        Me.Relay1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay1.ContextMenuStrip = Me.GiveControl
        Me.Relay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay1.Location = New System.Drawing.Point(9, 38)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(23, 29)
        Me.Relay1.TabIndex = 987
        Me.Relay1.Tag = "1"
        Me.Relay1.Text = "0"
        Me.Relay1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GiveControl
        '
        Me.GiveControl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveControlOfThisRelayToProXRToolStripMenuItem, Me.GiveControlOfThisRelayToReactorToolStripMenuItem, Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem, Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem, Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem})
        Me.GiveControl.Name = "GiveControl"
        Me.GiveControl.Size = New System.Drawing.Size(420, 114)
        Me.GiveControl.Text = "Give Control of this Relay to...."
        '
        'GiveControlOfThisRelayToProXRToolStripMenuItem
        '
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToProXRToolStripMenuItem})
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.Name = "GiveControlOfThisRelayToProXRToolStripMenuItem"
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.GiveControlOfThisRelayToProXRToolStripMenuItem.Text = "Give Control of this Relay to ProXR"
        '
        'GiveAllRelaysToProXRToolStripMenuItem
        '
        Me.GiveAllRelaysToProXRToolStripMenuItem.Name = "GiveAllRelaysToProXRToolStripMenuItem"
        Me.GiveAllRelaysToProXRToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.GiveAllRelaysToProXRToolStripMenuItem.Text = "Give All Relays to ProXR"
        '
        'GiveControlOfThisRelayToReactorToolStripMenuItem
        '
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToReactorToolStripMenuItem})
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.Name = "GiveControlOfThisRelayToReactorToolStripMenuItem"
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.GiveControlOfThisRelayToReactorToolStripMenuItem.Text = "Give Control of this Relay to Reactor"
        '
        'GiveAllRelaysToReactorToolStripMenuItem
        '
        Me.GiveAllRelaysToReactorToolStripMenuItem.Name = "GiveAllRelaysToReactorToolStripMenuItem"
        Me.GiveAllRelaysToReactorToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.GiveAllRelaysToReactorToolStripMenuItem.Text = "Give All Relays to Reactor"
        '
        'GiveControlOfThisRelayToIxbelioToolStripMenuItem
        '
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToIxbelioToolStripMenuItem})
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.Name = "GiveControlOfThisRelayToIxbelioToolStripMenuItem"
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.GiveControlOfThisRelayToIxbelioToolStripMenuItem.Text = "Give Control of this Relay to Ixbelio"
        '
        'GiveAllRelaysToIxbelioToolStripMenuItem
        '
        Me.GiveAllRelaysToIxbelioToolStripMenuItem.Name = "GiveAllRelaysToIxbelioToolStripMenuItem"
        Me.GiveAllRelaysToIxbelioToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.GiveAllRelaysToIxbelioToolStripMenuItem.Text = "Give All Relays to Ixbelio"
        '
        'IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem
        '
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem})
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Name = "IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem"
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Text = "If Ixbelio AND Reactor Both Request Relay On, Turn On this Relay"
        '
        'GiveAllRelaysToIxbelioANReactorToolStripMenuItem
        '
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Name = "GiveAllRelaysToIxbelioANReactorToolStripMenuItem"
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Size = New System.Drawing.Size(276, 22)
        Me.GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Text = "Give All Relays to Ixbelio AND Reactor"
        '
        'IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem
        '
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem})
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Name = "IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem"
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Size = New System.Drawing.Size(419, 22)
        Me.IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Text = "If Ixbelio OR Reactor Request Relay On, Turn On this Relay"
        '
        'GiveAllRelaysToIxbelioORReactorToolStripMenuItem
        '
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Name = "GiveAllRelaysToIxbelioORReactorToolStripMenuItem"
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Text = "Give All Relays to Ixbelio OR Reactor"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(445, 102)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(22, 21)
        Me.Label69.TabIndex = 1051
        Me.Label69.Text = "32"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'IxbelioControlled
        '
        Me.IxbelioControlled.BackColor = System.Drawing.Color.Navy
        Me.IxbelioControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioControlled.ForeColor = System.Drawing.Color.White
        Me.IxbelioControlled.Location = New System.Drawing.Point(478, 28)
        Me.IxbelioControlled.Name = "IxbelioControlled"
        Me.IxbelioControlled.Size = New System.Drawing.Size(72, 19)
        Me.IxbelioControlled.TabIndex = 1122
        Me.IxbelioControlled.Text = "Ixbelio"
        Me.IxbelioControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXRControlled
        '
        Me.ProXRControlled.BackColor = System.Drawing.Color.ForestGreen
        Me.ProXRControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXRControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXRControlled.ForeColor = System.Drawing.Color.White
        Me.ProXRControlled.Location = New System.Drawing.Point(478, 72)
        Me.ProXRControlled.Name = "ProXRControlled"
        Me.ProXRControlled.Size = New System.Drawing.Size(72, 19)
        Me.ProXRControlled.TabIndex = 1120
        Me.ProXRControlled.Text = "ProXR"
        Me.ProXRControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay17
        '
        Me.Relay17.BackColor = System.Drawing.Color.White
        Me.Relay17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay17.ContextMenuStrip = Me.GiveControl
        Me.Relay17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay17.Location = New System.Drawing.Point(9, 73)
        Me.Relay17.Name = "Relay17"
        Me.Relay17.Size = New System.Drawing.Size(23, 29)
        Me.Relay17.TabIndex = 988
        Me.Relay17.Tag = "17"
        Me.Relay17.Text = "0"
        Me.Relay17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReactorControlled
        '
        Me.ReactorControlled.BackColor = System.Drawing.Color.DarkRed
        Me.ReactorControlled.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReactorControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorControlled.ForeColor = System.Drawing.Color.White
        Me.ReactorControlled.Location = New System.Drawing.Point(478, 50)
        Me.ReactorControlled.Name = "ReactorControlled"
        Me.ReactorControlled.Size = New System.Drawing.Size(72, 19)
        Me.ReactorControlled.TabIndex = 1121
        Me.ReactorControlled.Text = "Reactor"
        Me.ReactorControlled.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(416, 102)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(22, 21)
        Me.Label70.TabIndex = 1050
        Me.Label70.Text = "31"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay2
        '
        Me.Relay2.BackColor = System.Drawing.Color.White
        Me.Relay2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay2.ContextMenuStrip = Me.GiveControl
        Me.Relay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay2.Location = New System.Drawing.Point(38, 38)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(23, 29)
        Me.Relay2.TabIndex = 989
        Me.Relay2.Tag = "2"
        Me.Relay2.Text = "0"
        Me.Relay2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(386, 102)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(22, 21)
        Me.Label71.TabIndex = 1049
        Me.Label71.Text = "30"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay18
        '
        Me.Relay18.BackColor = System.Drawing.Color.White
        Me.Relay18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay18.ContextMenuStrip = Me.GiveControl
        Me.Relay18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay18.Location = New System.Drawing.Point(38, 73)
        Me.Relay18.Name = "Relay18"
        Me.Relay18.Size = New System.Drawing.Size(23, 29)
        Me.Relay18.TabIndex = 990
        Me.Relay18.Tag = "18"
        Me.Relay18.Text = "0"
        Me.Relay18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(358, 102)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(22, 21)
        Me.Label72.TabIndex = 1048
        Me.Label72.Text = "29"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay3
        '
        Me.Relay3.BackColor = System.Drawing.Color.White
        Me.Relay3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay3.ContextMenuStrip = Me.GiveControl
        Me.Relay3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay3.Location = New System.Drawing.Point(67, 38)
        Me.Relay3.Name = "Relay3"
        Me.Relay3.Size = New System.Drawing.Size(23, 29)
        Me.Relay3.TabIndex = 991
        Me.Relay3.Tag = "3"
        Me.Relay3.Text = "0"
        Me.Relay3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(329, 102)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 21)
        Me.Label73.TabIndex = 1047
        Me.Label73.Text = "28"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay19
        '
        Me.Relay19.BackColor = System.Drawing.Color.White
        Me.Relay19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay19.ContextMenuStrip = Me.GiveControl
        Me.Relay19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay19.Location = New System.Drawing.Point(67, 73)
        Me.Relay19.Name = "Relay19"
        Me.Relay19.Size = New System.Drawing.Size(23, 29)
        Me.Relay19.TabIndex = 992
        Me.Relay19.Tag = "19"
        Me.Relay19.Text = "0"
        Me.Relay19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(300, 102)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(22, 21)
        Me.Label74.TabIndex = 1046
        Me.Label74.Text = "27"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay4
        '
        Me.Relay4.BackColor = System.Drawing.Color.White
        Me.Relay4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay4.ContextMenuStrip = Me.GiveControl
        Me.Relay4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay4.Location = New System.Drawing.Point(96, 38)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Size = New System.Drawing.Size(23, 29)
        Me.Relay4.TabIndex = 993
        Me.Relay4.Tag = "4"
        Me.Relay4.Text = "0"
        Me.Relay4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(271, 102)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(22, 21)
        Me.Label76.TabIndex = 1045
        Me.Label76.Text = "26"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay20
        '
        Me.Relay20.BackColor = System.Drawing.Color.White
        Me.Relay20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay20.ContextMenuStrip = Me.GiveControl
        Me.Relay20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay20.Location = New System.Drawing.Point(96, 73)
        Me.Relay20.Name = "Relay20"
        Me.Relay20.Size = New System.Drawing.Size(23, 29)
        Me.Relay20.TabIndex = 994
        Me.Relay20.Tag = "20"
        Me.Relay20.Text = "0"
        Me.Relay20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(242, 102)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(22, 21)
        Me.Label77.TabIndex = 1044
        Me.Label77.Text = "25"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay5
        '
        Me.Relay5.BackColor = System.Drawing.Color.White
        Me.Relay5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay5.ContextMenuStrip = Me.GiveControl
        Me.Relay5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay5.Location = New System.Drawing.Point(125, 38)
        Me.Relay5.Name = "Relay5"
        Me.Relay5.Size = New System.Drawing.Size(23, 29)
        Me.Relay5.TabIndex = 995
        Me.Relay5.Tag = "5"
        Me.Relay5.Text = "0"
        Me.Relay5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(213, 102)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(22, 21)
        Me.Label78.TabIndex = 1043
        Me.Label78.Text = "24"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay21
        '
        Me.Relay21.BackColor = System.Drawing.Color.White
        Me.Relay21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay21.ContextMenuStrip = Me.GiveControl
        Me.Relay21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay21.Location = New System.Drawing.Point(125, 73)
        Me.Relay21.Name = "Relay21"
        Me.Relay21.Size = New System.Drawing.Size(23, 29)
        Me.Relay21.TabIndex = 996
        Me.Relay21.Tag = "21"
        Me.Relay21.Text = "0"
        Me.Relay21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(183, 102)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(22, 21)
        Me.Label79.TabIndex = 1042
        Me.Label79.Text = "23"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay6
        '
        Me.Relay6.BackColor = System.Drawing.Color.White
        Me.Relay6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay6.ContextMenuStrip = Me.GiveControl
        Me.Relay6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay6.Location = New System.Drawing.Point(154, 38)
        Me.Relay6.Name = "Relay6"
        Me.Relay6.Size = New System.Drawing.Size(23, 29)
        Me.Relay6.TabIndex = 997
        Me.Relay6.Tag = "6"
        Me.Relay6.Text = "0"
        Me.Relay6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(155, 102)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(22, 21)
        Me.Label80.TabIndex = 1041
        Me.Label80.Text = "22"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay22
        '
        Me.Relay22.BackColor = System.Drawing.Color.White
        Me.Relay22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay22.ContextMenuStrip = Me.GiveControl
        Me.Relay22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay22.Location = New System.Drawing.Point(154, 73)
        Me.Relay22.Name = "Relay22"
        Me.Relay22.Size = New System.Drawing.Size(23, 29)
        Me.Relay22.TabIndex = 998
        Me.Relay22.Tag = "22"
        Me.Relay22.Text = "0"
        Me.Relay22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(126, 102)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(22, 21)
        Me.Label81.TabIndex = 1040
        Me.Label81.Text = "21"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay7
        '
        Me.Relay7.BackColor = System.Drawing.Color.White
        Me.Relay7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay7.ContextMenuStrip = Me.GiveControl
        Me.Relay7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay7.Location = New System.Drawing.Point(183, 38)
        Me.Relay7.Name = "Relay7"
        Me.Relay7.Size = New System.Drawing.Size(23, 29)
        Me.Relay7.TabIndex = 999
        Me.Relay7.Tag = "7"
        Me.Relay7.Text = "0"
        Me.Relay7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(97, 102)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(22, 21)
        Me.Label82.TabIndex = 1039
        Me.Label82.Text = "20"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay23
        '
        Me.Relay23.BackColor = System.Drawing.Color.White
        Me.Relay23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay23.ContextMenuStrip = Me.GiveControl
        Me.Relay23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay23.Location = New System.Drawing.Point(183, 73)
        Me.Relay23.Name = "Relay23"
        Me.Relay23.Size = New System.Drawing.Size(23, 29)
        Me.Relay23.TabIndex = 1000
        Me.Relay23.Tag = "23"
        Me.Relay23.Text = "0"
        Me.Relay23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(68, 102)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(22, 21)
        Me.Label83.TabIndex = 1038
        Me.Label83.Text = "19"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay8
        '
        Me.Relay8.BackColor = System.Drawing.Color.White
        Me.Relay8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay8.ContextMenuStrip = Me.GiveControl
        Me.Relay8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay8.Location = New System.Drawing.Point(212, 38)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Size = New System.Drawing.Size(23, 29)
        Me.Relay8.TabIndex = 1001
        Me.Relay8.Tag = "8"
        Me.Relay8.Text = "0"
        Me.Relay8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(39, 102)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(22, 21)
        Me.Label84.TabIndex = 1037
        Me.Label84.Text = "18"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay24
        '
        Me.Relay24.BackColor = System.Drawing.Color.White
        Me.Relay24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay24.ContextMenuStrip = Me.GiveControl
        Me.Relay24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay24.Location = New System.Drawing.Point(212, 73)
        Me.Relay24.Name = "Relay24"
        Me.Relay24.Size = New System.Drawing.Size(23, 29)
        Me.Relay24.TabIndex = 1002
        Me.Relay24.Tag = "24"
        Me.Relay24.Text = "0"
        Me.Relay24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(10, 102)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(22, 21)
        Me.Label86.TabIndex = 1036
        Me.Label86.Text = "17"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay9
        '
        Me.Relay9.BackColor = System.Drawing.Color.White
        Me.Relay9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay9.ContextMenuStrip = Me.GiveControl
        Me.Relay9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay9.Location = New System.Drawing.Point(241, 38)
        Me.Relay9.Name = "Relay9"
        Me.Relay9.Size = New System.Drawing.Size(23, 29)
        Me.Relay9.TabIndex = 1003
        Me.Relay9.Tag = "9"
        Me.Relay9.Text = "0"
        Me.Relay9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(445, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(22, 21)
        Me.Label51.TabIndex = 1035
        Me.Label51.Text = "16"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay25
        '
        Me.Relay25.BackColor = System.Drawing.Color.White
        Me.Relay25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay25.ContextMenuStrip = Me.GiveControl
        Me.Relay25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay25.Location = New System.Drawing.Point(241, 73)
        Me.Relay25.Name = "Relay25"
        Me.Relay25.Size = New System.Drawing.Size(23, 29)
        Me.Relay25.TabIndex = 1004
        Me.Relay25.Tag = "25"
        Me.Relay25.Text = "0"
        Me.Relay25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(416, 16)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 21)
        Me.Label52.TabIndex = 1034
        Me.Label52.Text = "15"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay10
        '
        Me.Relay10.BackColor = System.Drawing.Color.White
        Me.Relay10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay10.ContextMenuStrip = Me.GiveControl
        Me.Relay10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay10.Location = New System.Drawing.Point(270, 38)
        Me.Relay10.Name = "Relay10"
        Me.Relay10.Size = New System.Drawing.Size(23, 29)
        Me.Relay10.TabIndex = 1005
        Me.Relay10.Tag = "10"
        Me.Relay10.Text = "0"
        Me.Relay10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(386, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(22, 21)
        Me.Label53.TabIndex = 1033
        Me.Label53.Text = "14"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay26
        '
        Me.Relay26.BackColor = System.Drawing.Color.White
        Me.Relay26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay26.ContextMenuStrip = Me.GiveControl
        Me.Relay26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay26.Location = New System.Drawing.Point(270, 73)
        Me.Relay26.Name = "Relay26"
        Me.Relay26.Size = New System.Drawing.Size(23, 29)
        Me.Relay26.TabIndex = 1006
        Me.Relay26.Tag = "26"
        Me.Relay26.Text = "0"
        Me.Relay26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(358, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(22, 21)
        Me.Label54.TabIndex = 1032
        Me.Label54.Text = "13"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay11
        '
        Me.Relay11.BackColor = System.Drawing.Color.White
        Me.Relay11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay11.ContextMenuStrip = Me.GiveControl
        Me.Relay11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay11.Location = New System.Drawing.Point(299, 38)
        Me.Relay11.Name = "Relay11"
        Me.Relay11.Size = New System.Drawing.Size(23, 29)
        Me.Relay11.TabIndex = 1007
        Me.Relay11.Tag = "11"
        Me.Relay11.Text = "0"
        Me.Relay11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(329, 16)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(22, 21)
        Me.Label56.TabIndex = 1031
        Me.Label56.Text = "12"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay27
        '
        Me.Relay27.BackColor = System.Drawing.Color.White
        Me.Relay27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay27.ContextMenuStrip = Me.GiveControl
        Me.Relay27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay27.Location = New System.Drawing.Point(299, 73)
        Me.Relay27.Name = "Relay27"
        Me.Relay27.Size = New System.Drawing.Size(23, 29)
        Me.Relay27.TabIndex = 1008
        Me.Relay27.Tag = "27"
        Me.Relay27.Text = "0"
        Me.Relay27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(300, 16)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(22, 21)
        Me.Label57.TabIndex = 1030
        Me.Label57.Text = "11"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay12
        '
        Me.Relay12.BackColor = System.Drawing.Color.White
        Me.Relay12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay12.ContextMenuStrip = Me.GiveControl
        Me.Relay12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay12.Location = New System.Drawing.Point(328, 38)
        Me.Relay12.Name = "Relay12"
        Me.Relay12.Size = New System.Drawing.Size(23, 29)
        Me.Relay12.TabIndex = 1009
        Me.Relay12.Tag = "12"
        Me.Relay12.Text = "0"
        Me.Relay12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(271, 16)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(22, 21)
        Me.Label58.TabIndex = 1029
        Me.Label58.Text = "10"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay28
        '
        Me.Relay28.BackColor = System.Drawing.Color.White
        Me.Relay28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay28.ContextMenuStrip = Me.GiveControl
        Me.Relay28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay28.Location = New System.Drawing.Point(328, 73)
        Me.Relay28.Name = "Relay28"
        Me.Relay28.Size = New System.Drawing.Size(23, 29)
        Me.Relay28.TabIndex = 1010
        Me.Relay28.Tag = "28"
        Me.Relay28.Text = "0"
        Me.Relay28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(242, 16)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(22, 21)
        Me.Label59.TabIndex = 1028
        Me.Label59.Text = "9"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay13
        '
        Me.Relay13.BackColor = System.Drawing.Color.White
        Me.Relay13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay13.ContextMenuStrip = Me.GiveControl
        Me.Relay13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay13.Location = New System.Drawing.Point(357, 38)
        Me.Relay13.Name = "Relay13"
        Me.Relay13.Size = New System.Drawing.Size(23, 29)
        Me.Relay13.TabIndex = 1011
        Me.Relay13.Tag = "13"
        Me.Relay13.Text = "0"
        Me.Relay13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(213, 16)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(22, 21)
        Me.Label60.TabIndex = 1027
        Me.Label60.Text = "8"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay29
        '
        Me.Relay29.BackColor = System.Drawing.Color.White
        Me.Relay29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay29.ContextMenuStrip = Me.GiveControl
        Me.Relay29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay29.Location = New System.Drawing.Point(357, 73)
        Me.Relay29.Name = "Relay29"
        Me.Relay29.Size = New System.Drawing.Size(23, 29)
        Me.Relay29.TabIndex = 1012
        Me.Relay29.Tag = "29"
        Me.Relay29.Text = "0"
        Me.Relay29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(184, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(22, 21)
        Me.Label61.TabIndex = 1026
        Me.Label61.Text = "7"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay14
        '
        Me.Relay14.BackColor = System.Drawing.Color.White
        Me.Relay14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay14.ContextMenuStrip = Me.GiveControl
        Me.Relay14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay14.Location = New System.Drawing.Point(386, 38)
        Me.Relay14.Name = "Relay14"
        Me.Relay14.Size = New System.Drawing.Size(23, 29)
        Me.Relay14.TabIndex = 1013
        Me.Relay14.Tag = "14"
        Me.Relay14.Text = "0"
        Me.Relay14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(155, 16)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(22, 21)
        Me.Label62.TabIndex = 1025
        Me.Label62.Text = "6"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay30
        '
        Me.Relay30.BackColor = System.Drawing.Color.White
        Me.Relay30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay30.ContextMenuStrip = Me.GiveControl
        Me.Relay30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay30.Location = New System.Drawing.Point(386, 73)
        Me.Relay30.Name = "Relay30"
        Me.Relay30.Size = New System.Drawing.Size(23, 29)
        Me.Relay30.TabIndex = 1014
        Me.Relay30.Tag = "30"
        Me.Relay30.Text = "0"
        Me.Relay30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(126, 16)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(22, 21)
        Me.Label63.TabIndex = 1024
        Me.Label63.Text = "5"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay15
        '
        Me.Relay15.BackColor = System.Drawing.Color.White
        Me.Relay15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay15.ContextMenuStrip = Me.GiveControl
        Me.Relay15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay15.Location = New System.Drawing.Point(415, 38)
        Me.Relay15.Name = "Relay15"
        Me.Relay15.Size = New System.Drawing.Size(23, 29)
        Me.Relay15.TabIndex = 1015
        Me.Relay15.Tag = "15"
        Me.Relay15.Text = "0"
        Me.Relay15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(97, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(22, 21)
        Me.Label64.TabIndex = 1023
        Me.Label64.Text = "4"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay31
        '
        Me.Relay31.BackColor = System.Drawing.Color.White
        Me.Relay31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay31.ContextMenuStrip = Me.GiveControl
        Me.Relay31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay31.Location = New System.Drawing.Point(415, 73)
        Me.Relay31.Name = "Relay31"
        Me.Relay31.Size = New System.Drawing.Size(23, 29)
        Me.Relay31.TabIndex = 1016
        Me.Relay31.Tag = "31"
        Me.Relay31.Text = "0"
        Me.Relay31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(68, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(22, 21)
        Me.Label66.TabIndex = 1022
        Me.Label66.Text = "3"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay16
        '
        Me.Relay16.BackColor = System.Drawing.Color.White
        Me.Relay16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay16.ContextMenuStrip = Me.GiveControl
        Me.Relay16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay16.Location = New System.Drawing.Point(444, 38)
        Me.Relay16.Name = "Relay16"
        Me.Relay16.Size = New System.Drawing.Size(23, 29)
        Me.Relay16.TabIndex = 1017
        Me.Relay16.Tag = "16"
        Me.Relay16.Text = "0"
        Me.Relay16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(38, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(22, 21)
        Me.Label67.TabIndex = 1021
        Me.Label67.Text = "2"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Relay32
        '
        Me.Relay32.BackColor = System.Drawing.Color.White
        Me.Relay32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Relay32.ContextMenuStrip = Me.GiveControl
        Me.Relay32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay32.Location = New System.Drawing.Point(444, 73)
        Me.Relay32.Name = "Relay32"
        Me.Relay32.Size = New System.Drawing.Size(23, 29)
        Me.Relay32.TabIndex = 1018
        Me.Relay32.Tag = "32"
        Me.Relay32.Text = "0"
        Me.Relay32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 16)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(22, 21)
        Me.Label68.TabIndex = 1020
        Me.Label68.Text = "1"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'IxbelioOn
        '
        Me.IxbelioOn.BackColor = System.Drawing.Color.Blue
        Me.IxbelioOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.IxbelioOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IxbelioOn.ForeColor = System.Drawing.Color.White
        Me.IxbelioOn.Location = New System.Drawing.Point(216, 628)
        Me.IxbelioOn.Name = "IxbelioOn"
        Me.IxbelioOn.Size = New System.Drawing.Size(155, 19)
        Me.IxbelioOn.TabIndex = 1125
        Me.IxbelioOn.Text = "Ixbelio Relay On"
        Me.IxbelioOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReactorOn
        '
        Me.ReactorOn.BackColor = System.Drawing.Color.Red
        Me.ReactorOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReactorOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReactorOn.Location = New System.Drawing.Point(377, 628)
        Me.ReactorOn.Name = "ReactorOn"
        Me.ReactorOn.Size = New System.Drawing.Size(155, 19)
        Me.ReactorOn.TabIndex = 1124
        Me.ReactorOn.Text = "Reactor Relay On"
        Me.ReactorOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProXROn
        '
        Me.ProXROn.BackColor = System.Drawing.Color.Lime
        Me.ProXROn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProXROn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProXROn.Location = New System.Drawing.Point(538, 628)
        Me.ProXROn.Name = "ProXROn"
        Me.ProXROn.Size = New System.Drawing.Size(155, 19)
        Me.ProXROn.TabIndex = 1123
        Me.ProXROn.Text = "ProXR Relay On"
        Me.ProXROn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskAND_On
        '
        Me.MaskAND_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskAND_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskAND_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAND_On.ForeColor = System.Drawing.Color.White
        Me.MaskAND_On.Location = New System.Drawing.Point(216, 654)
        Me.MaskAND_On.Name = "MaskAND_On"
        Me.MaskAND_On.Size = New System.Drawing.Size(200, 19)
        Me.MaskAND_On.TabIndex = 1128
        Me.MaskAND_On.Text = "Ixbelio On + Reactor On = Relay On"
        Me.MaskAND_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MaskOR_On
        '
        Me.MaskOR_On.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaskOR_On.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaskOR_On.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskOR_On.ForeColor = System.Drawing.Color.Black
        Me.MaskOR_On.Location = New System.Drawing.Point(493, 654)
        Me.MaskOR_On.Name = "MaskOR_On"
        Me.MaskOR_On.Size = New System.Drawing.Size(200, 19)
        Me.MaskOR_On.TabIndex = 1127
        Me.MaskOR_On.Text = "Ixbelio On OR Reactor On = Relay On"
        Me.MaskOR_On.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.ProgressBar2)
        Me.GroupBox25.Controls.Add(Me.Upload)
        Me.GroupBox25.Controls.Add(Me.Download)
        Me.GroupBox25.Controls.Add(Me.StoreCell)
        Me.GroupBox25.Controls.Add(Me.RecallCell)
        Me.GroupBox25.Controls.Add(Me.ViewCell)
        Me.GroupBox25.Controls.Add(Me.Label2)
        Me.GroupBox25.Controls.Add(Me.SelectCell)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(6, 353)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(692, 81)
        Me.GroupBox25.TabIndex = 1129
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Store and Restore: Store and Recall Relay Patterns in Memory Cells"
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(100, 50)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(311, 23)
        Me.ProgressBar2.TabIndex = 1174
        Me.ProgressBar2.Visible = False
        '
        'Upload
        '
        Me.Upload.Location = New System.Drawing.Point(556, 50)
        Me.Upload.Name = "Upload"
        Me.Upload.Size = New System.Drawing.Size(130, 24)
        Me.Upload.TabIndex = 1173
        Me.Upload.Text = "Upload Settings"
        Me.Upload.UseVisualStyleBackColor = True
        '
        'Download
        '
        Me.Download.Location = New System.Drawing.Point(419, 50)
        Me.Download.Name = "Download"
        Me.Download.Size = New System.Drawing.Size(130, 24)
        Me.Download.TabIndex = 1172
        Me.Download.Text = "Download Settings"
        Me.Download.UseVisualStyleBackColor = True
        '
        'StoreCell
        '
        Me.StoreCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StoreCell.Location = New System.Drawing.Point(495, 20)
        Me.StoreCell.Name = "StoreCell"
        Me.StoreCell.Size = New System.Drawing.Size(191, 24)
        Me.StoreCell.TabIndex = 1133
        Me.StoreCell.Text = "Store Relay Pattern Into Cell 0"
        Me.StoreCell.UseVisualStyleBackColor = True
        '
        'RecallCell
        '
        Me.RecallCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecallCell.Location = New System.Drawing.Point(298, 20)
        Me.RecallCell.Name = "RecallCell"
        Me.RecallCell.Size = New System.Drawing.Size(191, 24)
        Me.RecallCell.TabIndex = 1132
        Me.RecallCell.Text = "Recall Relay Pattern from Cell 0"
        Me.RecallCell.UseVisualStyleBackColor = True
        '
        'ViewCell
        '
        Me.ViewCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewCell.Location = New System.Drawing.Point(100, 20)
        Me.ViewCell.Name = "ViewCell"
        Me.ViewCell.Size = New System.Drawing.Size(193, 24)
        Me.ViewCell.TabIndex = 1130
        Me.ViewCell.Text = "View Relay Pattern Stored in Cell 0"
        Me.ViewCell.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 15)
        Me.Label2.TabIndex = 1131
        Me.Label2.Text = "Memory Cell"
        '
        'SelectCell
        '
        Me.SelectCell.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCell.Location = New System.Drawing.Point(13, 20)
        Me.SelectCell.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.SelectCell.Name = "SelectCell"
        Me.SelectCell.Size = New System.Drawing.Size(82, 35)
        Me.SelectCell.TabIndex = 1130
        Me.SelectCell.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmProXRFusion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 705)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.MaskAND_On)
        Me.Controls.Add(Me.MaskOR_On)
        Me.Controls.Add(Me.IxbelioOn)
        Me.Controls.Add(Me.ReactorOn)
        Me.Controls.Add(Me.ProXROn)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.btnRelayFlashers)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.btnRelayGrouping)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnDisplayRelayStatusMap)
        Me.Controls.Add(Me.btnRelayTimers)
        Me.Controls.Add(Me.btnIndividualRelays)
        Me.Name = "frmProXRFusion"
        Me.Text = "ProXR Advanced Command Set"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GiveControl.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.SelectCell, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
