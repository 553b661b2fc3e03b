<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOverrideController
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.btnProXRLiteDeviceControlAll = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlAll = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR2 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR2 = New System.Windows.Forms.Button()
        Me.btnProXRLiteDeviceControlR1 = New System.Windows.Forms.Button()
        Me.btnProXRLiteComputerControlR1 = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.btnProXRLiteQueryAll = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteQueryR2 = New System.Windows.Forms.Button()
        Me.lbProXRLiteControlR8 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR7 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR6 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR5 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR4 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR3 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR2 = New System.Windows.Forms.Label()
        Me.lbProXRLiteControlR1 = New System.Windows.Forms.Label()
        Me.btnProXRLiteQueryR1 = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lbProXRLiteStatusR8 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR7 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR6 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR5 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR4 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR3 = New System.Windows.Forms.Label()
        Me.lbProXRLiteStatusR2 = New System.Windows.Forms.Label()
        Me.btnProXRLiteReadAllRelays = New System.Windows.Forms.Button()
        Me.lbProXRLiteStatusR1 = New System.Windows.Forms.Label()
        Me.btnProXRLiteReadRelay8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay2 = New System.Windows.Forms.Button()
        Me.btnProXRLiteReadRelay1 = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.btnProXRLiteTurnOffAllRelays = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnOnAllRelays = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay8 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay7 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay6 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay5 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay4 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay3 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay2 = New System.Windows.Forms.Button()
        Me.btnProXRLiteTurnRelay1 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.scrollSetBank = New System.Windows.Forms.HScrollBar()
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
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlAll)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlAll)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR8)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR8)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR7)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR7)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR6)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR6)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR5)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR5)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR4)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR4)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR3)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR3)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR2)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR2)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteDeviceControlR1)
        Me.GroupBox19.Controls.Add(Me.btnProXRLiteComputerControlR1)
        Me.GroupBox19.Location = New System.Drawing.Point(329, 65)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(348, 314)
        Me.GroupBox19.TabIndex = 9
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Set Control of Relays"
        '
        'btnProXRLiteDeviceControlAll
        '
        Me.btnProXRLiteDeviceControlAll.Location = New System.Drawing.Point(177, 250)
        Me.btnProXRLiteDeviceControlAll.Name = "btnProXRLiteDeviceControlAll"
        Me.btnProXRLiteDeviceControlAll.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlAll.TabIndex = 22
        Me.btnProXRLiteDeviceControlAll.Text = "Ixbelio Controls All Relays"
        Me.btnProXRLiteDeviceControlAll.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlAll
        '
        Me.btnProXRLiteComputerControlAll.Location = New System.Drawing.Point(10, 250)
        Me.btnProXRLiteComputerControlAll.Name = "btnProXRLiteComputerControlAll"
        Me.btnProXRLiteComputerControlAll.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlAll.TabIndex = 21
        Me.btnProXRLiteComputerControlAll.Text = "Computer Controls All Relays"
        Me.btnProXRLiteComputerControlAll.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR8
        '
        Me.btnProXRLiteDeviceControlR8.Location = New System.Drawing.Point(177, 221)
        Me.btnProXRLiteDeviceControlR8.Name = "btnProXRLiteDeviceControlR8"
        Me.btnProXRLiteDeviceControlR8.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlR8.TabIndex = 20
        Me.btnProXRLiteDeviceControlR8.Tag = "7"
        Me.btnProXRLiteDeviceControlR8.Text = "Ixbelio Controls Relay 8"
        Me.btnProXRLiteDeviceControlR8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR8
        '
        Me.btnProXRLiteComputerControlR8.Location = New System.Drawing.Point(10, 221)
        Me.btnProXRLiteComputerControlR8.Name = "btnProXRLiteComputerControlR8"
        Me.btnProXRLiteComputerControlR8.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlR8.TabIndex = 19
        Me.btnProXRLiteComputerControlR8.Tag = "7"
        Me.btnProXRLiteComputerControlR8.Text = "Computer Controls Relay 8"
        Me.btnProXRLiteComputerControlR8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR7
        '
        Me.btnProXRLiteDeviceControlR7.Location = New System.Drawing.Point(177, 192)
        Me.btnProXRLiteDeviceControlR7.Name = "btnProXRLiteDeviceControlR7"
        Me.btnProXRLiteDeviceControlR7.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlR7.TabIndex = 18
        Me.btnProXRLiteDeviceControlR7.Tag = "6"
        Me.btnProXRLiteDeviceControlR7.Text = "Ixbelio Controls Relay 7"
        Me.btnProXRLiteDeviceControlR7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR7
        '
        Me.btnProXRLiteComputerControlR7.Location = New System.Drawing.Point(10, 192)
        Me.btnProXRLiteComputerControlR7.Name = "btnProXRLiteComputerControlR7"
        Me.btnProXRLiteComputerControlR7.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlR7.TabIndex = 17
        Me.btnProXRLiteComputerControlR7.Tag = "6"
        Me.btnProXRLiteComputerControlR7.Text = "Computer Controls Relay 7"
        Me.btnProXRLiteComputerControlR7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR6
        '
        Me.btnProXRLiteDeviceControlR6.Location = New System.Drawing.Point(177, 163)
        Me.btnProXRLiteDeviceControlR6.Name = "btnProXRLiteDeviceControlR6"
        Me.btnProXRLiteDeviceControlR6.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlR6.TabIndex = 16
        Me.btnProXRLiteDeviceControlR6.Tag = "5"
        Me.btnProXRLiteDeviceControlR6.Text = "Ixbelio Controls Relay 6"
        Me.btnProXRLiteDeviceControlR6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR6
        '
        Me.btnProXRLiteComputerControlR6.Location = New System.Drawing.Point(10, 163)
        Me.btnProXRLiteComputerControlR6.Name = "btnProXRLiteComputerControlR6"
        Me.btnProXRLiteComputerControlR6.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlR6.TabIndex = 15
        Me.btnProXRLiteComputerControlR6.Tag = "5"
        Me.btnProXRLiteComputerControlR6.Text = "Computer Controls Relay 6"
        Me.btnProXRLiteComputerControlR6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR5
        '
        Me.btnProXRLiteDeviceControlR5.Location = New System.Drawing.Point(177, 135)
        Me.btnProXRLiteDeviceControlR5.Name = "btnProXRLiteDeviceControlR5"
        Me.btnProXRLiteDeviceControlR5.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlR5.TabIndex = 14
        Me.btnProXRLiteDeviceControlR5.Tag = "4"
        Me.btnProXRLiteDeviceControlR5.Text = "Ixbelio Controls Relay 5"
        Me.btnProXRLiteDeviceControlR5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR5
        '
        Me.btnProXRLiteComputerControlR5.Location = New System.Drawing.Point(10, 135)
        Me.btnProXRLiteComputerControlR5.Name = "btnProXRLiteComputerControlR5"
        Me.btnProXRLiteComputerControlR5.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlR5.TabIndex = 13
        Me.btnProXRLiteComputerControlR5.Tag = "4"
        Me.btnProXRLiteComputerControlR5.Text = "Computer Controls Relay 5"
        Me.btnProXRLiteComputerControlR5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR4
        '
        Me.btnProXRLiteDeviceControlR4.Location = New System.Drawing.Point(177, 106)
        Me.btnProXRLiteDeviceControlR4.Name = "btnProXRLiteDeviceControlR4"
        Me.btnProXRLiteDeviceControlR4.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlR4.TabIndex = 12
        Me.btnProXRLiteDeviceControlR4.Tag = "3"
        Me.btnProXRLiteDeviceControlR4.Text = "Ixbelio Controls Relay 4"
        Me.btnProXRLiteDeviceControlR4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR4
        '
        Me.btnProXRLiteComputerControlR4.Location = New System.Drawing.Point(10, 106)
        Me.btnProXRLiteComputerControlR4.Name = "btnProXRLiteComputerControlR4"
        Me.btnProXRLiteComputerControlR4.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlR4.TabIndex = 11
        Me.btnProXRLiteComputerControlR4.Tag = "3"
        Me.btnProXRLiteComputerControlR4.Text = "Computer Controls Relay 4"
        Me.btnProXRLiteComputerControlR4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR3
        '
        Me.btnProXRLiteDeviceControlR3.Location = New System.Drawing.Point(177, 77)
        Me.btnProXRLiteDeviceControlR3.Name = "btnProXRLiteDeviceControlR3"
        Me.btnProXRLiteDeviceControlR3.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlR3.TabIndex = 10
        Me.btnProXRLiteDeviceControlR3.Tag = "2"
        Me.btnProXRLiteDeviceControlR3.Text = "Ixbelio Controls Relay 3"
        Me.btnProXRLiteDeviceControlR3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR3
        '
        Me.btnProXRLiteComputerControlR3.Location = New System.Drawing.Point(10, 77)
        Me.btnProXRLiteComputerControlR3.Name = "btnProXRLiteComputerControlR3"
        Me.btnProXRLiteComputerControlR3.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlR3.TabIndex = 9
        Me.btnProXRLiteComputerControlR3.Tag = "2"
        Me.btnProXRLiteComputerControlR3.Text = "Computer Controls Relay 3"
        Me.btnProXRLiteComputerControlR3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR2
        '
        Me.btnProXRLiteDeviceControlR2.Location = New System.Drawing.Point(177, 48)
        Me.btnProXRLiteDeviceControlR2.Name = "btnProXRLiteDeviceControlR2"
        Me.btnProXRLiteDeviceControlR2.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlR2.TabIndex = 8
        Me.btnProXRLiteDeviceControlR2.Tag = "1"
        Me.btnProXRLiteDeviceControlR2.Text = "Ixbelio Controls Relay 2"
        Me.btnProXRLiteDeviceControlR2.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR2
        '
        Me.btnProXRLiteComputerControlR2.Location = New System.Drawing.Point(10, 48)
        Me.btnProXRLiteComputerControlR2.Name = "btnProXRLiteComputerControlR2"
        Me.btnProXRLiteComputerControlR2.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlR2.TabIndex = 7
        Me.btnProXRLiteComputerControlR2.Tag = "1"
        Me.btnProXRLiteComputerControlR2.Text = "Computer Controls Relay 2"
        Me.btnProXRLiteComputerControlR2.UseVisualStyleBackColor = True
        '
        'btnProXRLiteDeviceControlR1
        '
        Me.btnProXRLiteDeviceControlR1.Location = New System.Drawing.Point(177, 19)
        Me.btnProXRLiteDeviceControlR1.Name = "btnProXRLiteDeviceControlR1"
        Me.btnProXRLiteDeviceControlR1.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteDeviceControlR1.TabIndex = 6
        Me.btnProXRLiteDeviceControlR1.Tag = "0"
        Me.btnProXRLiteDeviceControlR1.Text = "Ixbelio Controls Relay 1"
        Me.btnProXRLiteDeviceControlR1.UseVisualStyleBackColor = True
        '
        'btnProXRLiteComputerControlR1
        '
        Me.btnProXRLiteComputerControlR1.Location = New System.Drawing.Point(10, 19)
        Me.btnProXRLiteComputerControlR1.Name = "btnProXRLiteComputerControlR1"
        Me.btnProXRLiteComputerControlR1.Size = New System.Drawing.Size(161, 23)
        Me.btnProXRLiteComputerControlR1.TabIndex = 5
        Me.btnProXRLiteComputerControlR1.Tag = "0"
        Me.btnProXRLiteComputerControlR1.Text = "Computer Controls Relay 1"
        Me.btnProXRLiteComputerControlR1.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryAll)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR8)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR7)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR6)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR5)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR4)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR3)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR2)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR8)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR7)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR6)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR5)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR4)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR3)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR2)
        Me.GroupBox18.Controls.Add(Me.lbProXRLiteControlR1)
        Me.GroupBox18.Controls.Add(Me.btnProXRLiteQueryR1)
        Me.GroupBox18.Location = New System.Drawing.Point(683, 65)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(257, 314)
        Me.GroupBox18.TabIndex = 8
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Who Has Control of Relays?"
        '
        'btnProXRLiteQueryAll
        '
        Me.btnProXRLiteQueryAll.Location = New System.Drawing.Point(9, 250)
        Me.btnProXRLiteQueryAll.Name = "btnProXRLiteQueryAll"
        Me.btnProXRLiteQueryAll.Size = New System.Drawing.Size(231, 23)
        Me.btnProXRLiteQueryAll.TabIndex = 23
        Me.btnProXRLiteQueryAll.Text = "Who Controls All Relays?"
        Me.btnProXRLiteQueryAll.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR8
        '
        Me.btnProXRLiteQueryR8.Location = New System.Drawing.Point(9, 221)
        Me.btnProXRLiteQueryR8.Name = "btnProXRLiteQueryR8"
        Me.btnProXRLiteQueryR8.Size = New System.Drawing.Size(146, 23)
        Me.btnProXRLiteQueryR8.TabIndex = 22
        Me.btnProXRLiteQueryR8.Tag = "7"
        Me.btnProXRLiteQueryR8.Text = "Who Controls Relay 8"
        Me.btnProXRLiteQueryR8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR7
        '
        Me.btnProXRLiteQueryR7.Location = New System.Drawing.Point(9, 192)
        Me.btnProXRLiteQueryR7.Name = "btnProXRLiteQueryR7"
        Me.btnProXRLiteQueryR7.Size = New System.Drawing.Size(146, 23)
        Me.btnProXRLiteQueryR7.TabIndex = 21
        Me.btnProXRLiteQueryR7.Tag = "6"
        Me.btnProXRLiteQueryR7.Text = "Who Controls Relay 7"
        Me.btnProXRLiteQueryR7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR6
        '
        Me.btnProXRLiteQueryR6.Location = New System.Drawing.Point(9, 164)
        Me.btnProXRLiteQueryR6.Name = "btnProXRLiteQueryR6"
        Me.btnProXRLiteQueryR6.Size = New System.Drawing.Size(146, 23)
        Me.btnProXRLiteQueryR6.TabIndex = 20
        Me.btnProXRLiteQueryR6.Tag = "5"
        Me.btnProXRLiteQueryR6.Text = "Who Controls Relay 6"
        Me.btnProXRLiteQueryR6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR5
        '
        Me.btnProXRLiteQueryR5.Location = New System.Drawing.Point(9, 135)
        Me.btnProXRLiteQueryR5.Name = "btnProXRLiteQueryR5"
        Me.btnProXRLiteQueryR5.Size = New System.Drawing.Size(146, 23)
        Me.btnProXRLiteQueryR5.TabIndex = 19
        Me.btnProXRLiteQueryR5.Tag = "4"
        Me.btnProXRLiteQueryR5.Text = "Who Controls Relay 5"
        Me.btnProXRLiteQueryR5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR4
        '
        Me.btnProXRLiteQueryR4.Location = New System.Drawing.Point(9, 106)
        Me.btnProXRLiteQueryR4.Name = "btnProXRLiteQueryR4"
        Me.btnProXRLiteQueryR4.Size = New System.Drawing.Size(146, 23)
        Me.btnProXRLiteQueryR4.TabIndex = 18
        Me.btnProXRLiteQueryR4.Tag = "3"
        Me.btnProXRLiteQueryR4.Text = "Who Controls Relay 4"
        Me.btnProXRLiteQueryR4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR3
        '
        Me.btnProXRLiteQueryR3.Location = New System.Drawing.Point(9, 77)
        Me.btnProXRLiteQueryR3.Name = "btnProXRLiteQueryR3"
        Me.btnProXRLiteQueryR3.Size = New System.Drawing.Size(146, 23)
        Me.btnProXRLiteQueryR3.TabIndex = 17
        Me.btnProXRLiteQueryR3.Tag = "2"
        Me.btnProXRLiteQueryR3.Text = "Who Controls Relay 3"
        Me.btnProXRLiteQueryR3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteQueryR2
        '
        Me.btnProXRLiteQueryR2.Location = New System.Drawing.Point(9, 48)
        Me.btnProXRLiteQueryR2.Name = "btnProXRLiteQueryR2"
        Me.btnProXRLiteQueryR2.Size = New System.Drawing.Size(146, 23)
        Me.btnProXRLiteQueryR2.TabIndex = 16
        Me.btnProXRLiteQueryR2.Tag = "1"
        Me.btnProXRLiteQueryR2.Text = "Who Controls Relay 2"
        Me.btnProXRLiteQueryR2.UseVisualStyleBackColor = True
        '
        'lbProXRLiteControlR8
        '
        Me.lbProXRLiteControlR8.AutoSize = True
        Me.lbProXRLiteControlR8.Location = New System.Drawing.Point(159, 226)
        Me.lbProXRLiteControlR8.Name = "lbProXRLiteControlR8"
        Me.lbProXRLiteControlR8.Size = New System.Drawing.Size(68, 13)
        Me.lbProXRLiteControlR8.TabIndex = 15
        Me.lbProXRLiteControlR8.Tag = "7"
        Me.lbProXRLiteControlR8.Text = "COMPUTER"
        '
        'lbProXRLiteControlR7
        '
        Me.lbProXRLiteControlR7.AutoSize = True
        Me.lbProXRLiteControlR7.Location = New System.Drawing.Point(159, 197)
        Me.lbProXRLiteControlR7.Name = "lbProXRLiteControlR7"
        Me.lbProXRLiteControlR7.Size = New System.Drawing.Size(59, 13)
        Me.lbProXRLiteControlR7.TabIndex = 14
        Me.lbProXRLiteControlR7.Tag = "6"
        Me.lbProXRLiteControlR7.Text = "IXBELIO"
        '
        'lbProXRLiteControlR6
        '
        Me.lbProXRLiteControlR6.AutoSize = True
        Me.lbProXRLiteControlR6.Location = New System.Drawing.Point(159, 168)
        Me.lbProXRLiteControlR6.Name = "lbProXRLiteControlR6"
        Me.lbProXRLiteControlR6.Size = New System.Drawing.Size(68, 13)
        Me.lbProXRLiteControlR6.TabIndex = 13
        Me.lbProXRLiteControlR6.Tag = "5"
        Me.lbProXRLiteControlR6.Text = "COMPUTER"
        '
        'lbProXRLiteControlR5
        '
        Me.lbProXRLiteControlR5.AutoSize = True
        Me.lbProXRLiteControlR5.Location = New System.Drawing.Point(159, 140)
        Me.lbProXRLiteControlR5.Name = "lbProXRLiteControlR5"
        Me.lbProXRLiteControlR5.Size = New System.Drawing.Size(59, 13)
        Me.lbProXRLiteControlR5.TabIndex = 12
        Me.lbProXRLiteControlR5.Tag = "4"
        Me.lbProXRLiteControlR5.Text = "IXBELIO"
        '
        'lbProXRLiteControlR4
        '
        Me.lbProXRLiteControlR4.AutoSize = True
        Me.lbProXRLiteControlR4.Location = New System.Drawing.Point(159, 111)
        Me.lbProXRLiteControlR4.Name = "lbProXRLiteControlR4"
        Me.lbProXRLiteControlR4.Size = New System.Drawing.Size(59, 13)
        Me.lbProXRLiteControlR4.TabIndex = 11
        Me.lbProXRLiteControlR4.Tag = "3"
        Me.lbProXRLiteControlR4.Text = "IXBELIO"
        '
        'lbProXRLiteControlR3
        '
        Me.lbProXRLiteControlR3.AutoSize = True
        Me.lbProXRLiteControlR3.Location = New System.Drawing.Point(159, 82)
        Me.lbProXRLiteControlR3.Name = "lbProXRLiteControlR3"
        Me.lbProXRLiteControlR3.Size = New System.Drawing.Size(68, 13)
        Me.lbProXRLiteControlR3.TabIndex = 10
        Me.lbProXRLiteControlR3.Tag = "2"
        Me.lbProXRLiteControlR3.Text = "COMPUTER"
        '
        'lbProXRLiteControlR2
        '
        Me.lbProXRLiteControlR2.AutoSize = True
        Me.lbProXRLiteControlR2.Location = New System.Drawing.Point(159, 53)
        Me.lbProXRLiteControlR2.Name = "lbProXRLiteControlR2"
        Me.lbProXRLiteControlR2.Size = New System.Drawing.Size(59, 13)
        Me.lbProXRLiteControlR2.TabIndex = 9
        Me.lbProXRLiteControlR2.Tag = "1"
        Me.lbProXRLiteControlR2.Text = "IXBELIO"
        '
        'lbProXRLiteControlR1
        '
        Me.lbProXRLiteControlR1.AutoSize = True
        Me.lbProXRLiteControlR1.Location = New System.Drawing.Point(159, 24)
        Me.lbProXRLiteControlR1.Name = "lbProXRLiteControlR1"
        Me.lbProXRLiteControlR1.Size = New System.Drawing.Size(68, 13)
        Me.lbProXRLiteControlR1.TabIndex = 3
        Me.lbProXRLiteControlR1.Tag = "0"
        Me.lbProXRLiteControlR1.Text = "COMPUTER"
        '
        'btnProXRLiteQueryR1
        '
        Me.btnProXRLiteQueryR1.Location = New System.Drawing.Point(9, 19)
        Me.btnProXRLiteQueryR1.Name = "btnProXRLiteQueryR1"
        Me.btnProXRLiteQueryR1.Size = New System.Drawing.Size(146, 23)
        Me.btnProXRLiteQueryR1.TabIndex = 0
        Me.btnProXRLiteQueryR1.Tag = "0"
        Me.btnProXRLiteQueryR1.Text = "Who Controls Relay 1"
        Me.btnProXRLiteQueryR1.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR8)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR7)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR6)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR5)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR4)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR3)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR2)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadAllRelays)
        Me.GroupBox14.Controls.Add(Me.lbProXRLiteStatusR1)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadRelay8)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadRelay7)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadRelay6)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadRelay5)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadRelay4)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadRelay3)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadRelay2)
        Me.GroupBox14.Controls.Add(Me.btnProXRLiteReadRelay1)
        Me.GroupBox14.Location = New System.Drawing.Point(150, 65)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(173, 314)
        Me.GroupBox14.TabIndex = 7
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Read Status of Relays 1-8"
        '
        'lbProXRLiteStatusR8
        '
        Me.lbProXRLiteStatusR8.AutoSize = True
        Me.lbProXRLiteStatusR8.Location = New System.Drawing.Point(129, 226)
        Me.lbProXRLiteStatusR8.Name = "lbProXRLiteStatusR8"
        Me.lbProXRLiteStatusR8.Size = New System.Drawing.Size(27, 13)
        Me.lbProXRLiteStatusR8.TabIndex = 15
        Me.lbProXRLiteStatusR8.Tag = "7"
        Me.lbProXRLiteStatusR8.Text = "OFF"
        '
        'lbProXRLiteStatusR7
        '
        Me.lbProXRLiteStatusR7.AutoSize = True
        Me.lbProXRLiteStatusR7.Location = New System.Drawing.Point(129, 197)
        Me.lbProXRLiteStatusR7.Name = "lbProXRLiteStatusR7"
        Me.lbProXRLiteStatusR7.Size = New System.Drawing.Size(27, 13)
        Me.lbProXRLiteStatusR7.TabIndex = 14
        Me.lbProXRLiteStatusR7.Tag = "6"
        Me.lbProXRLiteStatusR7.Text = "OFF"
        '
        'lbProXRLiteStatusR6
        '
        Me.lbProXRLiteStatusR6.AutoSize = True
        Me.lbProXRLiteStatusR6.Location = New System.Drawing.Point(129, 168)
        Me.lbProXRLiteStatusR6.Name = "lbProXRLiteStatusR6"
        Me.lbProXRLiteStatusR6.Size = New System.Drawing.Size(27, 13)
        Me.lbProXRLiteStatusR6.TabIndex = 13
        Me.lbProXRLiteStatusR6.Tag = "5"
        Me.lbProXRLiteStatusR6.Text = "OFF"
        '
        'lbProXRLiteStatusR5
        '
        Me.lbProXRLiteStatusR5.AutoSize = True
        Me.lbProXRLiteStatusR5.Location = New System.Drawing.Point(129, 140)
        Me.lbProXRLiteStatusR5.Name = "lbProXRLiteStatusR5"
        Me.lbProXRLiteStatusR5.Size = New System.Drawing.Size(27, 13)
        Me.lbProXRLiteStatusR5.TabIndex = 12
        Me.lbProXRLiteStatusR5.Tag = "4"
        Me.lbProXRLiteStatusR5.Text = "OFF"
        '
        'lbProXRLiteStatusR4
        '
        Me.lbProXRLiteStatusR4.AutoSize = True
        Me.lbProXRLiteStatusR4.Location = New System.Drawing.Point(129, 111)
        Me.lbProXRLiteStatusR4.Name = "lbProXRLiteStatusR4"
        Me.lbProXRLiteStatusR4.Size = New System.Drawing.Size(27, 13)
        Me.lbProXRLiteStatusR4.TabIndex = 11
        Me.lbProXRLiteStatusR4.Tag = "3"
        Me.lbProXRLiteStatusR4.Text = "OFF"
        '
        'lbProXRLiteStatusR3
        '
        Me.lbProXRLiteStatusR3.AutoSize = True
        Me.lbProXRLiteStatusR3.Location = New System.Drawing.Point(129, 82)
        Me.lbProXRLiteStatusR3.Name = "lbProXRLiteStatusR3"
        Me.lbProXRLiteStatusR3.Size = New System.Drawing.Size(27, 13)
        Me.lbProXRLiteStatusR3.TabIndex = 10
        Me.lbProXRLiteStatusR3.Tag = "2"
        Me.lbProXRLiteStatusR3.Text = "OFF"
        '
        'lbProXRLiteStatusR2
        '
        Me.lbProXRLiteStatusR2.AutoSize = True
        Me.lbProXRLiteStatusR2.Location = New System.Drawing.Point(129, 53)
        Me.lbProXRLiteStatusR2.Name = "lbProXRLiteStatusR2"
        Me.lbProXRLiteStatusR2.Size = New System.Drawing.Size(27, 13)
        Me.lbProXRLiteStatusR2.TabIndex = 9
        Me.lbProXRLiteStatusR2.Tag = "1"
        Me.lbProXRLiteStatusR2.Text = "OFF"
        '
        'btnProXRLiteReadAllRelays
        '
        Me.btnProXRLiteReadAllRelays.Location = New System.Drawing.Point(9, 250)
        Me.btnProXRLiteReadAllRelays.Name = "btnProXRLiteReadAllRelays"
        Me.btnProXRLiteReadAllRelays.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadAllRelays.TabIndex = 8
        Me.btnProXRLiteReadAllRelays.Text = "Read Status of All Relays"
        Me.btnProXRLiteReadAllRelays.UseVisualStyleBackColor = True
        '
        'lbProXRLiteStatusR1
        '
        Me.lbProXRLiteStatusR1.AutoSize = True
        Me.lbProXRLiteStatusR1.Location = New System.Drawing.Point(129, 24)
        Me.lbProXRLiteStatusR1.Name = "lbProXRLiteStatusR1"
        Me.lbProXRLiteStatusR1.Size = New System.Drawing.Size(27, 13)
        Me.lbProXRLiteStatusR1.TabIndex = 3
        Me.lbProXRLiteStatusR1.Tag = "0"
        Me.lbProXRLiteStatusR1.Text = "OFF"
        '
        'btnProXRLiteReadRelay8
        '
        Me.btnProXRLiteReadRelay8.Location = New System.Drawing.Point(9, 221)
        Me.btnProXRLiteReadRelay8.Name = "btnProXRLiteReadRelay8"
        Me.btnProXRLiteReadRelay8.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadRelay8.TabIndex = 7
        Me.btnProXRLiteReadRelay8.Tag = "7"
        Me.btnProXRLiteReadRelay8.Text = "Read Relay 8 Status"
        Me.btnProXRLiteReadRelay8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteReadRelay7
        '
        Me.btnProXRLiteReadRelay7.Location = New System.Drawing.Point(9, 192)
        Me.btnProXRLiteReadRelay7.Name = "btnProXRLiteReadRelay7"
        Me.btnProXRLiteReadRelay7.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadRelay7.TabIndex = 6
        Me.btnProXRLiteReadRelay7.Tag = "6"
        Me.btnProXRLiteReadRelay7.Text = "Read Relay 7 Status"
        Me.btnProXRLiteReadRelay7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteReadRelay6
        '
        Me.btnProXRLiteReadRelay6.Location = New System.Drawing.Point(9, 164)
        Me.btnProXRLiteReadRelay6.Name = "btnProXRLiteReadRelay6"
        Me.btnProXRLiteReadRelay6.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadRelay6.TabIndex = 5
        Me.btnProXRLiteReadRelay6.Tag = "5"
        Me.btnProXRLiteReadRelay6.Text = "Read Relay 6 Status"
        Me.btnProXRLiteReadRelay6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteReadRelay5
        '
        Me.btnProXRLiteReadRelay5.Location = New System.Drawing.Point(9, 135)
        Me.btnProXRLiteReadRelay5.Name = "btnProXRLiteReadRelay5"
        Me.btnProXRLiteReadRelay5.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadRelay5.TabIndex = 4
        Me.btnProXRLiteReadRelay5.Tag = "4"
        Me.btnProXRLiteReadRelay5.Text = "Read Relay 5 Status"
        Me.btnProXRLiteReadRelay5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteReadRelay4
        '
        Me.btnProXRLiteReadRelay4.Location = New System.Drawing.Point(9, 106)
        Me.btnProXRLiteReadRelay4.Name = "btnProXRLiteReadRelay4"
        Me.btnProXRLiteReadRelay4.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadRelay4.TabIndex = 3
        Me.btnProXRLiteReadRelay4.Tag = "3"
        Me.btnProXRLiteReadRelay4.Text = "Read Relay 4 Status"
        Me.btnProXRLiteReadRelay4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteReadRelay3
        '
        Me.btnProXRLiteReadRelay3.Location = New System.Drawing.Point(9, 77)
        Me.btnProXRLiteReadRelay3.Name = "btnProXRLiteReadRelay3"
        Me.btnProXRLiteReadRelay3.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadRelay3.TabIndex = 2
        Me.btnProXRLiteReadRelay3.Tag = "2"
        Me.btnProXRLiteReadRelay3.Text = "Read Relay 3 Status"
        Me.btnProXRLiteReadRelay3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteReadRelay2
        '
        Me.btnProXRLiteReadRelay2.Location = New System.Drawing.Point(9, 48)
        Me.btnProXRLiteReadRelay2.Name = "btnProXRLiteReadRelay2"
        Me.btnProXRLiteReadRelay2.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadRelay2.TabIndex = 1
        Me.btnProXRLiteReadRelay2.Tag = "1"
        Me.btnProXRLiteReadRelay2.Text = "Read Relay 2 Status"
        Me.btnProXRLiteReadRelay2.UseVisualStyleBackColor = True
        '
        'btnProXRLiteReadRelay1
        '
        Me.btnProXRLiteReadRelay1.Location = New System.Drawing.Point(9, 19)
        Me.btnProXRLiteReadRelay1.Name = "btnProXRLiteReadRelay1"
        Me.btnProXRLiteReadRelay1.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteReadRelay1.TabIndex = 0
        Me.btnProXRLiteReadRelay1.Tag = "0"
        Me.btnProXRLiteReadRelay1.Text = "Read Relay 1 Status"
        Me.btnProXRLiteReadRelay1.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnOffAllRelays)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnOnAllRelays)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay8)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay7)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay6)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay5)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay4)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay3)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay2)
        Me.GroupBox13.Controls.Add(Me.btnProXRLiteTurnRelay1)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(132, 314)
        Me.GroupBox13.TabIndex = 6
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Control Relays 1-8"
        '
        'btnProXRLiteTurnOffAllRelays
        '
        Me.btnProXRLiteTurnOffAllRelays.Location = New System.Drawing.Point(9, 279)
        Me.btnProXRLiteTurnOffAllRelays.Name = "btnProXRLiteTurnOffAllRelays"
        Me.btnProXRLiteTurnOffAllRelays.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnOffAllRelays.TabIndex = 9
        Me.btnProXRLiteTurnOffAllRelays.Text = "Turn Off All Relays"
        Me.btnProXRLiteTurnOffAllRelays.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnOnAllRelays
        '
        Me.btnProXRLiteTurnOnAllRelays.Location = New System.Drawing.Point(9, 250)
        Me.btnProXRLiteTurnOnAllRelays.Name = "btnProXRLiteTurnOnAllRelays"
        Me.btnProXRLiteTurnOnAllRelays.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnOnAllRelays.TabIndex = 8
        Me.btnProXRLiteTurnOnAllRelays.Text = "Turn On All Relays"
        Me.btnProXRLiteTurnOnAllRelays.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay8
        '
        Me.btnProXRLiteTurnRelay8.Location = New System.Drawing.Point(9, 221)
        Me.btnProXRLiteTurnRelay8.Name = "btnProXRLiteTurnRelay8"
        Me.btnProXRLiteTurnRelay8.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay8.TabIndex = 7
        Me.btnProXRLiteTurnRelay8.Tag = "7"
        Me.btnProXRLiteTurnRelay8.Text = "Turn Relay 8 On"
        Me.btnProXRLiteTurnRelay8.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay7
        '
        Me.btnProXRLiteTurnRelay7.Location = New System.Drawing.Point(9, 192)
        Me.btnProXRLiteTurnRelay7.Name = "btnProXRLiteTurnRelay7"
        Me.btnProXRLiteTurnRelay7.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay7.TabIndex = 6
        Me.btnProXRLiteTurnRelay7.Tag = "6"
        Me.btnProXRLiteTurnRelay7.Text = "Turn Relay 7 On"
        Me.btnProXRLiteTurnRelay7.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay6
        '
        Me.btnProXRLiteTurnRelay6.Location = New System.Drawing.Point(9, 163)
        Me.btnProXRLiteTurnRelay6.Name = "btnProXRLiteTurnRelay6"
        Me.btnProXRLiteTurnRelay6.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay6.TabIndex = 5
        Me.btnProXRLiteTurnRelay6.Tag = "5"
        Me.btnProXRLiteTurnRelay6.Text = "Turn Relay 6 On"
        Me.btnProXRLiteTurnRelay6.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay5
        '
        Me.btnProXRLiteTurnRelay5.Location = New System.Drawing.Point(9, 135)
        Me.btnProXRLiteTurnRelay5.Name = "btnProXRLiteTurnRelay5"
        Me.btnProXRLiteTurnRelay5.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay5.TabIndex = 4
        Me.btnProXRLiteTurnRelay5.Tag = "4"
        Me.btnProXRLiteTurnRelay5.Text = "Turn Relay 5 On"
        Me.btnProXRLiteTurnRelay5.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay4
        '
        Me.btnProXRLiteTurnRelay4.Location = New System.Drawing.Point(9, 106)
        Me.btnProXRLiteTurnRelay4.Name = "btnProXRLiteTurnRelay4"
        Me.btnProXRLiteTurnRelay4.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay4.TabIndex = 3
        Me.btnProXRLiteTurnRelay4.Tag = "3"
        Me.btnProXRLiteTurnRelay4.Text = "Turn Relay 4 On"
        Me.btnProXRLiteTurnRelay4.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay3
        '
        Me.btnProXRLiteTurnRelay3.Location = New System.Drawing.Point(9, 77)
        Me.btnProXRLiteTurnRelay3.Name = "btnProXRLiteTurnRelay3"
        Me.btnProXRLiteTurnRelay3.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay3.TabIndex = 2
        Me.btnProXRLiteTurnRelay3.Tag = "2"
        Me.btnProXRLiteTurnRelay3.Text = "Turn Relay 3 On"
        Me.btnProXRLiteTurnRelay3.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay2
        '
        Me.btnProXRLiteTurnRelay2.Location = New System.Drawing.Point(9, 48)
        Me.btnProXRLiteTurnRelay2.Name = "btnProXRLiteTurnRelay2"
        Me.btnProXRLiteTurnRelay2.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay2.TabIndex = 1
        Me.btnProXRLiteTurnRelay2.Tag = "1"
        Me.btnProXRLiteTurnRelay2.Text = "Turn Relay 2 On"
        Me.btnProXRLiteTurnRelay2.UseVisualStyleBackColor = True
        '
        'btnProXRLiteTurnRelay1
        '
        Me.btnProXRLiteTurnRelay1.Location = New System.Drawing.Point(9, 19)
        Me.btnProXRLiteTurnRelay1.Name = "btnProXRLiteTurnRelay1"
        Me.btnProXRLiteTurnRelay1.Size = New System.Drawing.Size(114, 23)
        Me.btnProXRLiteTurnRelay1.TabIndex = 0
        Me.btnProXRLiteTurnRelay1.Tag = "0"
        Me.btnProXRLiteTurnRelay1.Text = "Turn Relay 1 On"
        Me.btnProXRLiteTurnRelay1.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.scrollSetBank)
        Me.GroupBox12.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(311, 47)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Send Commands to Relay Bank: 1"
        '
        'scrollSetBank
        '
        Me.scrollSetBank.LargeChange = 1
        Me.scrollSetBank.Location = New System.Drawing.Point(9, 18)
        Me.scrollSetBank.Maximum = 32
        Me.scrollSetBank.Name = "scrollSetBank"
        Me.scrollSetBank.Size = New System.Drawing.Size(295, 19)
        Me.scrollSetBank.TabIndex = 1
        Me.scrollSetBank.Value = 1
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
        Me.GroupBox23.Location = New System.Drawing.Point(12, 385)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(928, 106)
        Me.GroupBox23.TabIndex = 102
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
        Me.CMD_Description.Size = New System.Drawing.Size(841, 21)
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
        Me.CMD_Method.Size = New System.Drawing.Size(841, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(841, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(841, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 499)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(160, 13)
        Me.LinkLabel1.TabIndex = 458
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Ixbelio Series Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(877, 3)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 480
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmOverrideController
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 385)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Name = "frmOverrideController"
        Me.Text = "Ixbelio Enhanced Manual / Automatic Override Controller"
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProXRLiteDeviceControlAll As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlAll As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteDeviceControlR8 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlR8 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteDeviceControlR7 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlR7 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteDeviceControlR6 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlR6 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteDeviceControlR5 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlR5 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteDeviceControlR4 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlR4 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteDeviceControlR3 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlR3 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteDeviceControlR2 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlR2 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteDeviceControlR1 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteComputerControlR1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProXRLiteQueryAll As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteQueryR8 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteQueryR7 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteQueryR6 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteQueryR5 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteQueryR4 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteQueryR3 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteQueryR2 As System.Windows.Forms.Button
    Friend WithEvents lbProXRLiteControlR8 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteControlR7 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteControlR6 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteControlR5 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteControlR4 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteControlR3 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteControlR2 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteControlR1 As System.Windows.Forms.Label
    Friend WithEvents btnProXRLiteQueryR1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents lbProXRLiteStatusR8 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteStatusR7 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteStatusR6 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteStatusR5 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteStatusR4 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteStatusR3 As System.Windows.Forms.Label
    Friend WithEvents lbProXRLiteStatusR2 As System.Windows.Forms.Label
    Friend WithEvents btnProXRLiteReadAllRelays As System.Windows.Forms.Button
    Friend WithEvents lbProXRLiteStatusR1 As System.Windows.Forms.Label
    Friend WithEvents btnProXRLiteReadRelay8 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteReadRelay7 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteReadRelay6 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteReadRelay5 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteReadRelay4 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteReadRelay3 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteReadRelay2 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteReadRelay1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProXRLiteTurnOffAllRelays As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnOnAllRelays As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay8 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay7 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay6 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay5 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay4 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay3 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay2 As System.Windows.Forms.Button
    Friend WithEvents btnProXRLiteTurnRelay1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents scrollSetBank As System.Windows.Forms.HScrollBar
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
    Friend WithEvents MORE As System.Windows.Forms.Button
End Class
