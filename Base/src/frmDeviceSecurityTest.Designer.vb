<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeviceSecurityTest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeviceSecurityTest))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.AuKey8 = New System.Windows.Forms.TextBox()
        Me.AuKey7 = New System.Windows.Forms.TextBox()
        Me.AuKey6 = New System.Windows.Forms.TextBox()
        Me.AuKey5 = New System.Windows.Forms.TextBox()
        Me.AuKey4 = New System.Windows.Forms.TextBox()
        Me.AuKey3 = New System.Windows.Forms.TextBox()
        Me.AuKey2 = New System.Windows.Forms.TextBox()
        Me.AuKey1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PubKey8 = New System.Windows.Forms.TextBox()
        Me.PubKey7 = New System.Windows.Forms.TextBox()
        Me.PubKey6 = New System.Windows.Forms.TextBox()
        Me.PubKey5 = New System.Windows.Forms.TextBox()
        Me.FillDemo = New System.Windows.Forms.Button()
        Me.PubKey4 = New System.Windows.Forms.TextBox()
        Me.PubKey3 = New System.Windows.Forms.TextBox()
        Me.PubKey2 = New System.Windows.Forms.TextBox()
        Me.PubKey1 = New System.Windows.Forms.TextBox()
        Me.btnAuthenticate = New System.Windows.Forms.Button()
        Me.WrongKey = New System.Windows.Forms.Button()
        Me.btnCheckStatus = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HELP = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.AuKey8)
        Me.GroupBox4.Controls.Add(Me.AuKey7)
        Me.GroupBox4.Controls.Add(Me.AuKey6)
        Me.GroupBox4.Controls.Add(Me.AuKey5)
        Me.GroupBox4.Controls.Add(Me.AuKey4)
        Me.GroupBox4.Controls.Add(Me.AuKey3)
        Me.GroupBox4.Controls.Add(Me.AuKey2)
        Me.GroupBox4.Controls.Add(Me.AuKey1)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(13, 114)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(761, 62)
        Me.GroupBox4.TabIndex = 20
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Step 2:  Enter the Authentication Key that is Stored in this Controller"
        '
        'AuKey8
        '
        Me.AuKey8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey8.Location = New System.Drawing.Point(660, 21)
        Me.AuKey8.MaxLength = 3
        Me.AuKey8.Name = "AuKey8"
        Me.AuKey8.Size = New System.Drawing.Size(86, 41)
        Me.AuKey8.TabIndex = 18
        Me.AuKey8.Text = "92"
        Me.AuKey8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AuKey7
        '
        Me.AuKey7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey7.Location = New System.Drawing.Point(567, 21)
        Me.AuKey7.MaxLength = 3
        Me.AuKey7.Name = "AuKey7"
        Me.AuKey7.Size = New System.Drawing.Size(86, 41)
        Me.AuKey7.TabIndex = 17
        Me.AuKey7.Text = "243"
        Me.AuKey7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AuKey6
        '
        Me.AuKey6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey6.Location = New System.Drawing.Point(474, 21)
        Me.AuKey6.MaxLength = 3
        Me.AuKey6.Name = "AuKey6"
        Me.AuKey6.Size = New System.Drawing.Size(86, 41)
        Me.AuKey6.TabIndex = 16
        Me.AuKey6.Text = "117"
        Me.AuKey6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AuKey5
        '
        Me.AuKey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey5.Location = New System.Drawing.Point(380, 21)
        Me.AuKey5.MaxLength = 3
        Me.AuKey5.Name = "AuKey5"
        Me.AuKey5.Size = New System.Drawing.Size(86, 41)
        Me.AuKey5.TabIndex = 15
        Me.AuKey5.Text = "117"
        Me.AuKey5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AuKey4
        '
        Me.AuKey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey4.Location = New System.Drawing.Point(287, 21)
        Me.AuKey4.MaxLength = 3
        Me.AuKey4.Name = "AuKey4"
        Me.AuKey4.Size = New System.Drawing.Size(86, 41)
        Me.AuKey4.TabIndex = 14
        Me.AuKey4.Text = "241"
        Me.AuKey4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AuKey3
        '
        Me.AuKey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey3.Location = New System.Drawing.Point(194, 21)
        Me.AuKey3.MaxLength = 3
        Me.AuKey3.Name = "AuKey3"
        Me.AuKey3.Size = New System.Drawing.Size(86, 41)
        Me.AuKey3.TabIndex = 13
        Me.AuKey3.Text = "8"
        Me.AuKey3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AuKey2
        '
        Me.AuKey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey2.Location = New System.Drawing.Point(100, 21)
        Me.AuKey2.MaxLength = 3
        Me.AuKey2.Name = "AuKey2"
        Me.AuKey2.Size = New System.Drawing.Size(86, 41)
        Me.AuKey2.TabIndex = 12
        Me.AuKey2.Text = "77"
        Me.AuKey2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AuKey1
        '
        Me.AuKey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey1.Location = New System.Drawing.Point(14, 21)
        Me.AuKey1.MaxLength = 3
        Me.AuKey1.Name = "AuKey1"
        Me.AuKey1.Size = New System.Drawing.Size(79, 41)
        Me.AuKey1.TabIndex = 11
        Me.AuKey1.Text = "245"
        Me.AuKey1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PubKey8)
        Me.GroupBox1.Controls.Add(Me.PubKey7)
        Me.GroupBox1.Controls.Add(Me.PubKey6)
        Me.GroupBox1.Controls.Add(Me.PubKey5)
        Me.GroupBox1.Controls.Add(Me.FillDemo)
        Me.GroupBox1.Controls.Add(Me.PubKey4)
        Me.GroupBox1.Controls.Add(Me.PubKey3)
        Me.GroupBox1.Controls.Add(Me.PubKey2)
        Me.GroupBox1.Controls.Add(Me.PubKey1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(758, 74)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Step 1:  Enter the Public Key that is Stored in this Controller"
        '
        'PubKey8
        '
        Me.PubKey8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey8.Location = New System.Drawing.Point(660, 28)
        Me.PubKey8.MaxLength = 3
        Me.PubKey8.Name = "PubKey8"
        Me.PubKey8.Size = New System.Drawing.Size(86, 41)
        Me.PubKey8.TabIndex = 10
        Me.PubKey8.Text = "8"
        Me.PubKey8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey7
        '
        Me.PubKey7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey7.Location = New System.Drawing.Point(567, 28)
        Me.PubKey7.MaxLength = 3
        Me.PubKey7.Name = "PubKey7"
        Me.PubKey7.Size = New System.Drawing.Size(86, 41)
        Me.PubKey7.TabIndex = 8
        Me.PubKey7.Text = "7"
        Me.PubKey7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey6
        '
        Me.PubKey6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey6.Location = New System.Drawing.Point(474, 28)
        Me.PubKey6.MaxLength = 3
        Me.PubKey6.Name = "PubKey6"
        Me.PubKey6.Size = New System.Drawing.Size(86, 41)
        Me.PubKey6.TabIndex = 7
        Me.PubKey6.Text = "6"
        Me.PubKey6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey5
        '
        Me.PubKey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey5.Location = New System.Drawing.Point(380, 28)
        Me.PubKey5.MaxLength = 3
        Me.PubKey5.Name = "PubKey5"
        Me.PubKey5.Size = New System.Drawing.Size(86, 41)
        Me.PubKey5.TabIndex = 6
        Me.PubKey5.Text = "5"
        Me.PubKey5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FillDemo
        '
        Me.FillDemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FillDemo.Location = New System.Drawing.Point(501, -1)
        Me.FillDemo.Name = "FillDemo"
        Me.FillDemo.Size = New System.Drawing.Size(257, 25)
        Me.FillDemo.TabIndex = 31
        Me.FillDemo.Text = "Fill Entry Boxes with Demo Key"
        Me.FillDemo.UseVisualStyleBackColor = True
        '
        'PubKey4
        '
        Me.PubKey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey4.Location = New System.Drawing.Point(287, 28)
        Me.PubKey4.MaxLength = 3
        Me.PubKey4.Name = "PubKey4"
        Me.PubKey4.Size = New System.Drawing.Size(86, 41)
        Me.PubKey4.TabIndex = 5
        Me.PubKey4.Text = "4"
        Me.PubKey4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey3
        '
        Me.PubKey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey3.Location = New System.Drawing.Point(194, 28)
        Me.PubKey3.MaxLength = 3
        Me.PubKey3.Name = "PubKey3"
        Me.PubKey3.Size = New System.Drawing.Size(86, 41)
        Me.PubKey3.TabIndex = 4
        Me.PubKey3.Text = "3"
        Me.PubKey3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey2
        '
        Me.PubKey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey2.Location = New System.Drawing.Point(100, 28)
        Me.PubKey2.MaxLength = 3
        Me.PubKey2.Name = "PubKey2"
        Me.PubKey2.Size = New System.Drawing.Size(86, 41)
        Me.PubKey2.TabIndex = 3
        Me.PubKey2.Text = "2"
        Me.PubKey2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey1
        '
        Me.PubKey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey1.Location = New System.Drawing.Point(14, 28)
        Me.PubKey1.MaxLength = 3
        Me.PubKey1.Name = "PubKey1"
        Me.PubKey1.Size = New System.Drawing.Size(79, 41)
        Me.PubKey1.TabIndex = 2
        Me.PubKey1.Text = "1"
        Me.PubKey1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAuthenticate
        '
        Me.btnAuthenticate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuthenticate.Location = New System.Drawing.Point(9, 186)
        Me.btnAuthenticate.Name = "btnAuthenticate"
        Me.btnAuthenticate.Size = New System.Drawing.Size(240, 45)
        Me.btnAuthenticate.TabIndex = 22
        Me.btnAuthenticate.Text = "Authenticate using Key Above"
        Me.btnAuthenticate.UseVisualStyleBackColor = True
        '
        'WrongKey
        '
        Me.WrongKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WrongKey.Location = New System.Drawing.Point(9, 309)
        Me.WrongKey.Name = "WrongKey"
        Me.WrongKey.Size = New System.Drawing.Size(240, 45)
        Me.WrongKey.TabIndex = 23
        Me.WrongKey.Text = "Authenticate using an Incorrect Key with 24-Hour Lockdown"
        Me.WrongKey.UseVisualStyleBackColor = True
        '
        'btnCheckStatus
        '
        Me.btnCheckStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckStatus.Location = New System.Drawing.Point(9, 237)
        Me.btnCheckStatus.Name = "btnCheckStatus"
        Me.btnCheckStatus.Size = New System.Drawing.Size(240, 59)
        Me.btnCheckStatus.TabIndex = 24
        Me.btnCheckStatus.Text = "Check the Current Security Status"
        Me.btnCheckStatus.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(256, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(515, 55)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'HELP
        '
        Me.HELP.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.HELP.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HELP.Location = New System.Drawing.Point(251, 237)
        Me.HELP.Name = "HELP"
        Me.HELP.Size = New System.Drawing.Size(523, 59)
        Me.HELP.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 370)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(754, 39)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "Device Not Secured - Time Accelerated for Development"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 419)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(754, 69)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(519, 309)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(240, 45)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "Authenticate ONLY using an Incorrect Key with No Lockdown"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(254, 309)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(240, 45)
        Me.Button2.TabIndex = 33
        Me.Button2.Text = "Authenticate using an Incorrect Key with 1-Hour untill Lockdown"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 615)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(206, 17)
        Me.LinkLabel1.TabIndex = 469
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "AVA Security Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label10)
        Me.GroupBox23.Controls.Add(Me.Label11)
        Me.GroupBox23.Controls.Add(Me.Label12)
        Me.GroupBox23.Controls.Add(Me.Label13)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(9, 496)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(765, 116)
        Me.GroupBox23.TabIndex = 468
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(88, 20)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(666, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(26, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 18)
        Me.Label10.TabIndex = 100
        Me.Label10.Text = "Method"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(83, 18)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "Description"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(24, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 18)
        Me.Label12.TabIndex = 99
        Me.Label12.Text = "Receive"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 18)
        Me.Label13.TabIndex = 95
        Me.Label13.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(88, 89)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(666, 21)
        Me.CMD_Method.TabIndex = 98
        Me.CMD_Method.Text = "The NCD Component Library Method will be Displayed if Supported"
        '
        'CMD_Transmit
        '
        Me.CMD_Transmit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Transmit.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Transmit.Location = New System.Drawing.Point(88, 43)
        Me.CMD_Transmit.Multiline = True
        Me.CMD_Transmit.Name = "CMD_Transmit"
        Me.CMD_Transmit.Size = New System.Drawing.Size(666, 21)
        Me.CMD_Transmit.TabIndex = 96
        Me.CMD_Transmit.Text = "Bytes Transmitted to Controller"
        '
        'CMD_Receive
        '
        Me.CMD_Receive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Receive.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Receive.Location = New System.Drawing.Point(88, 66)
        Me.CMD_Receive.Multiline = True
        Me.CMD_Receive.Name = "CMD_Receive"
        Me.CMD_Receive.Size = New System.Drawing.Size(666, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MORE.Location = New System.Drawing.Point(702, 3)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(69, 25)
        Me.MORE.TabIndex = 475
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frmDeviceSecurityTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(783, 494)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HELP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCheckStatus)
        Me.Controls.Add(Me.WrongKey)
        Me.Controls.Add(Me.btnAuthenticate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmDeviceSecurityTest"
        Me.Text = "Test Security Settings"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PubKey8 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey7 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey6 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey5 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey4 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey3 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey2 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey1 As System.Windows.Forms.TextBox
    Friend WithEvents btnAuthenticate As System.Windows.Forms.Button
    Friend WithEvents WrongKey As System.Windows.Forms.Button
    Friend WithEvents btnCheckStatus As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HELP As System.Windows.Forms.Label
    Friend WithEvents AuKey8 As System.Windows.Forms.TextBox
    Friend WithEvents AuKey7 As System.Windows.Forms.TextBox
    Friend WithEvents AuKey6 As System.Windows.Forms.TextBox
    Friend WithEvents AuKey5 As System.Windows.Forms.TextBox
    Friend WithEvents AuKey4 As System.Windows.Forms.TextBox
    Friend WithEvents AuKey3 As System.Windows.Forms.TextBox
    Friend WithEvents AuKey2 As System.Windows.Forms.TextBox
    Friend WithEvents AuKey1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FillDemo As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
End Class
