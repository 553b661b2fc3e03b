<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSONAR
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
        Me.Distance1 = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CM1 = New System.Windows.Forms.TextBox()
        Me.CM2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Distance2 = New System.Windows.Forms.ProgressBar()
        Me.CM3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Distance3 = New System.Windows.Forms.ProgressBar()
        Me.CM4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Distance4 = New System.Windows.Forms.ProgressBar()
        Me.CM8 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Distance8 = New System.Windows.Forms.ProgressBar()
        Me.CM7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Distance7 = New System.Windows.Forms.ProgressBar()
        Me.CM6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Distance6 = New System.Windows.Forms.ProgressBar()
        Me.CM5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Distance5 = New System.Windows.Forms.ProgressBar()
        Me.btnRead8 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MORE = New System.Windows.Forms.Button()
        Me.RAW8 = New System.Windows.Forms.TextBox()
        Me.RAW7 = New System.Windows.Forms.TextBox()
        Me.RAW6 = New System.Windows.Forms.TextBox()
        Me.RAW5 = New System.Windows.Forms.TextBox()
        Me.RAW4 = New System.Windows.Forms.TextBox()
        Me.RAW3 = New System.Windows.Forms.TextBox()
        Me.RAW2 = New System.Windows.Forms.TextBox()
        Me.RAW1 = New System.Windows.Forms.TextBox()
        Me.FT8 = New System.Windows.Forms.TextBox()
        Me.FT7 = New System.Windows.Forms.TextBox()
        Me.FT6 = New System.Windows.Forms.TextBox()
        Me.FT5 = New System.Windows.Forms.TextBox()
        Me.FT4 = New System.Windows.Forms.TextBox()
        Me.FT3 = New System.Windows.Forms.TextBox()
        Me.FT2 = New System.Windows.Forms.TextBox()
        Me.FT1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.Second4 = New System.Windows.Forms.Button()
        Me.First4 = New System.Windows.Forms.Button()
        Me.OOR = New System.Windows.Forms.Label()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'Distance1
        '
        Me.Distance1.Location = New System.Drawing.Point(31, 31)
        Me.Distance1.Maximum = 255
        Me.Distance1.Name = "Distance1"
        Me.Distance1.Size = New System.Drawing.Size(473, 20)
        Me.Distance1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Distance1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(12, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "1"
        '
        'CM1
        '
        Me.CM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM1.Location = New System.Drawing.Point(653, 34)
        Me.CM1.Name = "CM1"
        Me.CM1.Size = New System.Drawing.Size(63, 20)
        Me.CM1.TabIndex = 271
        Me.CM1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CM2
        '
        Me.CM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM2.Location = New System.Drawing.Point(653, 58)
        Me.CM2.Name = "CM2"
        Me.CM2.Size = New System.Drawing.Size(63, 20)
        Me.CM2.TabIndex = 274
        Me.CM2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 273
        Me.Label2.Text = "2"
        '
        'Distance2
        '
        Me.Distance2.Location = New System.Drawing.Point(31, 57)
        Me.Distance2.Maximum = 255
        Me.Distance2.Name = "Distance2"
        Me.Distance2.Size = New System.Drawing.Size(473, 20)
        Me.Distance2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Distance2.TabIndex = 272
        '
        'CM3
        '
        Me.CM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM3.Location = New System.Drawing.Point(653, 84)
        Me.CM3.Name = "CM3"
        Me.CM3.Size = New System.Drawing.Size(63, 20)
        Me.CM3.TabIndex = 277
        Me.CM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 276
        Me.Label3.Text = "3"
        '
        'Distance3
        '
        Me.Distance3.Location = New System.Drawing.Point(31, 83)
        Me.Distance3.Maximum = 255
        Me.Distance3.Name = "Distance3"
        Me.Distance3.Size = New System.Drawing.Size(473, 20)
        Me.Distance3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Distance3.TabIndex = 275
        '
        'CM4
        '
        Me.CM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM4.Location = New System.Drawing.Point(653, 110)
        Me.CM4.Name = "CM4"
        Me.CM4.Size = New System.Drawing.Size(63, 20)
        Me.CM4.TabIndex = 280
        Me.CM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 279
        Me.Label4.Text = "4"
        '
        'Distance4
        '
        Me.Distance4.Location = New System.Drawing.Point(31, 109)
        Me.Distance4.Maximum = 255
        Me.Distance4.Name = "Distance4"
        Me.Distance4.Size = New System.Drawing.Size(473, 20)
        Me.Distance4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Distance4.TabIndex = 278
        '
        'CM8
        '
        Me.CM8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM8.Location = New System.Drawing.Point(653, 214)
        Me.CM8.Name = "CM8"
        Me.CM8.Size = New System.Drawing.Size(63, 20)
        Me.CM8.TabIndex = 292
        Me.CM8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 216)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 291
        Me.Label5.Text = "8"
        '
        'Distance8
        '
        Me.Distance8.Location = New System.Drawing.Point(31, 213)
        Me.Distance8.Maximum = 255
        Me.Distance8.Name = "Distance8"
        Me.Distance8.Size = New System.Drawing.Size(473, 20)
        Me.Distance8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Distance8.TabIndex = 290
        '
        'CM7
        '
        Me.CM7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM7.Location = New System.Drawing.Point(653, 188)
        Me.CM7.Name = "CM7"
        Me.CM7.Size = New System.Drawing.Size(63, 20)
        Me.CM7.TabIndex = 289
        Me.CM7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 190)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 288
        Me.Label6.Text = "7"
        '
        'Distance7
        '
        Me.Distance7.Location = New System.Drawing.Point(31, 187)
        Me.Distance7.Maximum = 255
        Me.Distance7.Name = "Distance7"
        Me.Distance7.Size = New System.Drawing.Size(473, 20)
        Me.Distance7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Distance7.TabIndex = 287
        '
        'CM6
        '
        Me.CM6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM6.Location = New System.Drawing.Point(653, 162)
        Me.CM6.Name = "CM6"
        Me.CM6.Size = New System.Drawing.Size(63, 20)
        Me.CM6.TabIndex = 286
        Me.CM6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 285
        Me.Label7.Text = "6"
        '
        'Distance6
        '
        Me.Distance6.Location = New System.Drawing.Point(31, 161)
        Me.Distance6.Maximum = 255
        Me.Distance6.Name = "Distance6"
        Me.Distance6.Size = New System.Drawing.Size(473, 20)
        Me.Distance6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Distance6.TabIndex = 284
        '
        'CM5
        '
        Me.CM5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CM5.Location = New System.Drawing.Point(653, 136)
        Me.CM5.Name = "CM5"
        Me.CM5.Size = New System.Drawing.Size(63, 20)
        Me.CM5.TabIndex = 283
        Me.CM5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 282
        Me.Label8.Text = "5"
        '
        'Distance5
        '
        Me.Distance5.Location = New System.Drawing.Point(31, 135)
        Me.Distance5.Maximum = 255
        Me.Distance5.Name = "Distance5"
        Me.Distance5.Size = New System.Drawing.Size(473, 20)
        Me.Distance5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.Distance5.TabIndex = 281
        '
        'btnRead8
        '
        Me.btnRead8.Location = New System.Drawing.Point(593, 241)
        Me.btnRead8.Name = "btnRead8"
        Me.btnRead8.Size = New System.Drawing.Size(206, 25)
        Me.btnRead8.TabIndex = 420
        Me.btnRead8.Text = "Read All Sonar Sensors at One Time"
        Me.btnRead8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(723, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 422
        Me.Button1.Text = "Read"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(723, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 423
        Me.Button2.Text = "Read"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(723, 81)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 424
        Me.Button3.Text = "Read"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(723, 107)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 425
        Me.Button4.Text = "Read"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(723, 133)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 426
        Me.Button5.Text = "Read"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(723, 159)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 427
        Me.Button6.Text = "Read"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(723, 185)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 428
        Me.Button7.Text = "Read"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(723, 211)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 429
        Me.Button8.Text = "Read"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Button9)
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label15)
        Me.GroupBox23.Controls.Add(Me.Label16)
        Me.GroupBox23.Controls.Add(Me.Label17)
        Me.GroupBox23.Controls.Add(Me.Label18)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(15, 272)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(783, 105)
        Me.GroupBox23.TabIndex = 458
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Communication Details:"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(202, -30)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(94, 25)
        Me.Button9.TabIndex = 504
        Me.Button9.Text = "Read All Sonar Sensors at One Time"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'CMD_Description
        '
        Me.CMD_Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Description.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Description.Location = New System.Drawing.Point(81, 15)
        Me.CMD_Description.Multiline = True
        Me.CMD_Description.Name = "CMD_Description"
        Me.CMD_Description.Size = New System.Drawing.Size(696, 21)
        Me.CMD_Description.TabIndex = 94
        Me.CMD_Description.Text = "Command Decription"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(26, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 15)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "Method"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 15)
        Me.Label16.TabIndex = 93
        Me.Label16.Text = "Description"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(24, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 15)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "Receive"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(20, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 15)
        Me.Label18.TabIndex = 95
        Me.Label18.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(696, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(696, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(696, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 380)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(175, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Ultrasonic Quick Start Guide"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(735, 2)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'RAW8
        '
        Me.RAW8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW8.Location = New System.Drawing.Point(512, 213)
        Me.RAW8.Name = "RAW8"
        Me.RAW8.Size = New System.Drawing.Size(63, 20)
        Me.RAW8.TabIndex = 490
        Me.RAW8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW7
        '
        Me.RAW7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW7.Location = New System.Drawing.Point(512, 187)
        Me.RAW7.Name = "RAW7"
        Me.RAW7.Size = New System.Drawing.Size(63, 20)
        Me.RAW7.TabIndex = 489
        Me.RAW7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW6
        '
        Me.RAW6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW6.Location = New System.Drawing.Point(512, 161)
        Me.RAW6.Name = "RAW6"
        Me.RAW6.Size = New System.Drawing.Size(63, 20)
        Me.RAW6.TabIndex = 488
        Me.RAW6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW5
        '
        Me.RAW5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW5.Location = New System.Drawing.Point(512, 135)
        Me.RAW5.Name = "RAW5"
        Me.RAW5.Size = New System.Drawing.Size(63, 20)
        Me.RAW5.TabIndex = 487
        Me.RAW5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW4
        '
        Me.RAW4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW4.Location = New System.Drawing.Point(512, 109)
        Me.RAW4.Name = "RAW4"
        Me.RAW4.Size = New System.Drawing.Size(63, 20)
        Me.RAW4.TabIndex = 486
        Me.RAW4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW3
        '
        Me.RAW3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW3.Location = New System.Drawing.Point(512, 83)
        Me.RAW3.Name = "RAW3"
        Me.RAW3.Size = New System.Drawing.Size(63, 20)
        Me.RAW3.TabIndex = 485
        Me.RAW3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW2
        '
        Me.RAW2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW2.Location = New System.Drawing.Point(512, 57)
        Me.RAW2.Name = "RAW2"
        Me.RAW2.Size = New System.Drawing.Size(63, 20)
        Me.RAW2.TabIndex = 484
        Me.RAW2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RAW1
        '
        Me.RAW1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RAW1.Location = New System.Drawing.Point(512, 31)
        Me.RAW1.Name = "RAW1"
        Me.RAW1.Size = New System.Drawing.Size(63, 20)
        Me.RAW1.TabIndex = 483
        Me.RAW1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FT8
        '
        Me.FT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FT8.Location = New System.Drawing.Point(581, 212)
        Me.FT8.Name = "FT8"
        Me.FT8.Size = New System.Drawing.Size(63, 20)
        Me.FT8.TabIndex = 498
        Me.FT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FT7
        '
        Me.FT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FT7.Location = New System.Drawing.Point(581, 186)
        Me.FT7.Name = "FT7"
        Me.FT7.Size = New System.Drawing.Size(63, 20)
        Me.FT7.TabIndex = 497
        Me.FT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FT6
        '
        Me.FT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FT6.Location = New System.Drawing.Point(581, 160)
        Me.FT6.Name = "FT6"
        Me.FT6.Size = New System.Drawing.Size(63, 20)
        Me.FT6.TabIndex = 496
        Me.FT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FT5
        '
        Me.FT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FT5.Location = New System.Drawing.Point(581, 134)
        Me.FT5.Name = "FT5"
        Me.FT5.Size = New System.Drawing.Size(63, 20)
        Me.FT5.TabIndex = 495
        Me.FT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FT4
        '
        Me.FT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FT4.Location = New System.Drawing.Point(581, 108)
        Me.FT4.Name = "FT4"
        Me.FT4.Size = New System.Drawing.Size(63, 20)
        Me.FT4.TabIndex = 494
        Me.FT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FT3
        '
        Me.FT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FT3.Location = New System.Drawing.Point(581, 82)
        Me.FT3.Name = "FT3"
        Me.FT3.Size = New System.Drawing.Size(63, 20)
        Me.FT3.TabIndex = 493
        Me.FT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FT2
        '
        Me.FT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FT2.Location = New System.Drawing.Point(581, 56)
        Me.FT2.Name = "FT2"
        Me.FT2.Size = New System.Drawing.Size(63, 20)
        Me.FT2.TabIndex = 492
        Me.FT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FT1
        '
        Me.FT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FT1.Location = New System.Drawing.Point(581, 29)
        Me.FT1.Name = "FT1"
        Me.FT1.Size = New System.Drawing.Size(63, 20)
        Me.FT1.TabIndex = 491
        Me.FT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(509, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 499
        Me.Label9.Text = "Raw Value"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(598, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(28, 13)
        Me.Label10.TabIndex = 500
        Me.Label10.Text = "Feet"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(650, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 13)
        Me.Label11.TabIndex = 501
        Me.Label11.Text = "Centimeters"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 13)
        Me.Label12.TabIndex = 502
        Me.Label12.Text = "Ultrasonic Channel:"
        '
        'chkLoop
        '
        Me.chkLoop.Location = New System.Drawing.Point(121, 241)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.Size = New System.Drawing.Size(189, 25)
        Me.chkLoop.TabIndex = 503
        Me.chkLoop.Text = "Read Constantly Until Unchecked"
        Me.chkLoop.UseVisualStyleBackColor = True
        '
        'Second4
        '
        Me.Second4.Location = New System.Drawing.Point(455, 241)
        Me.Second4.Name = "Second4"
        Me.Second4.Size = New System.Drawing.Size(132, 25)
        Me.Second4.TabIndex = 504
        Me.Second4.Text = "Read Second 4 Sensors"
        Me.Second4.UseVisualStyleBackColor = True
        '
        'First4
        '
        Me.First4.Location = New System.Drawing.Point(317, 241)
        Me.First4.Name = "First4"
        Me.First4.Size = New System.Drawing.Size(132, 25)
        Me.First4.TabIndex = 505
        Me.First4.Text = "Read First 4 Sensors"
        Me.First4.UseVisualStyleBackColor = True
        '
        'OOR
        '
        Me.OOR.BackColor = System.Drawing.Color.Red
        Me.OOR.Location = New System.Drawing.Point(12, 245)
        Me.OOR.Name = "OOR"
        Me.OOR.Size = New System.Drawing.Size(78, 14)
        Me.OOR.TabIndex = 506
        Me.OOR.Text = "Out of Range"
        Me.OOR.Visible = False
        '
        'frmSONAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 273)
        Me.Controls.Add(Me.OOR)
        Me.Controls.Add(Me.First4)
        Me.Controls.Add(Me.Second4)
        Me.Controls.Add(Me.chkLoop)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.FT8)
        Me.Controls.Add(Me.FT7)
        Me.Controls.Add(Me.FT6)
        Me.Controls.Add(Me.FT5)
        Me.Controls.Add(Me.FT4)
        Me.Controls.Add(Me.FT3)
        Me.Controls.Add(Me.FT2)
        Me.Controls.Add(Me.FT1)
        Me.Controls.Add(Me.RAW8)
        Me.Controls.Add(Me.RAW7)
        Me.Controls.Add(Me.RAW6)
        Me.Controls.Add(Me.RAW5)
        Me.Controls.Add(Me.RAW4)
        Me.Controls.Add(Me.RAW3)
        Me.Controls.Add(Me.RAW2)
        Me.Controls.Add(Me.RAW1)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnRead8)
        Me.Controls.Add(Me.CM8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Distance8)
        Me.Controls.Add(Me.CM7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Distance7)
        Me.Controls.Add(Me.CM6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Distance6)
        Me.Controls.Add(Me.CM5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Distance5)
        Me.Controls.Add(Me.CM4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Distance4)
        Me.Controls.Add(Me.CM3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Distance3)
        Me.Controls.Add(Me.CM2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Distance2)
        Me.Controls.Add(Me.CM1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Distance1)
        Me.Name = "frmSONAR"
        Me.Text = "Ultrasonic Distance Measurement"
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Distance1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CM1 As System.Windows.Forms.TextBox
    Friend WithEvents CM2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Distance2 As System.Windows.Forms.ProgressBar
    Friend WithEvents CM3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Distance3 As System.Windows.Forms.ProgressBar
    Friend WithEvents CM4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Distance4 As System.Windows.Forms.ProgressBar
    Friend WithEvents CM8 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Distance8 As System.Windows.Forms.ProgressBar
    Friend WithEvents CM7 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Distance7 As System.Windows.Forms.ProgressBar
    Friend WithEvents CM6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Distance6 As System.Windows.Forms.ProgressBar
    Friend WithEvents CM5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Distance5 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnRead8 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents RAW8 As System.Windows.Forms.TextBox
    Friend WithEvents RAW7 As System.Windows.Forms.TextBox
    Friend WithEvents RAW6 As System.Windows.Forms.TextBox
    Friend WithEvents RAW5 As System.Windows.Forms.TextBox
    Friend WithEvents RAW4 As System.Windows.Forms.TextBox
    Friend WithEvents RAW3 As System.Windows.Forms.TextBox
    Friend WithEvents RAW2 As System.Windows.Forms.TextBox
    Friend WithEvents RAW1 As System.Windows.Forms.TextBox
    Friend WithEvents FT8 As System.Windows.Forms.TextBox
    Friend WithEvents FT7 As System.Windows.Forms.TextBox
    Friend WithEvents FT6 As System.Windows.Forms.TextBox
    Friend WithEvents FT5 As System.Windows.Forms.TextBox
    Friend WithEvents FT4 As System.Windows.Forms.TextBox
    Friend WithEvents FT3 As System.Windows.Forms.TextBox
    Friend WithEvents FT2 As System.Windows.Forms.TextBox
    Friend WithEvents FT1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Second4 As System.Windows.Forms.Button
    Friend WithEvents First4 As System.Windows.Forms.Button
    Friend WithEvents OOR As System.Windows.Forms.Label
End Class
