<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm02Channel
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
        Me.SliderSelect = New System.Windows.Forms.GroupBox()
        Me.btnChangeMode = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Load5 = New System.Windows.Forms.Button()
        Me.Load4 = New System.Windows.Forms.Button()
        Me.Load3 = New System.Windows.Forms.Button()
        Me.Load2 = New System.Windows.Forms.Button()
        Me.Load1 = New System.Windows.Forms.Button()
        Me.Store5 = New System.Windows.Forms.Button()
        Me.Store4 = New System.Windows.Forms.Button()
        Me.Store3 = New System.Windows.Forms.Button()
        Me.Store2 = New System.Windows.Forms.Button()
        Me.Store1 = New System.Windows.Forms.Button()
        Me.SliderData5 = New System.Windows.Forms.RadioButton()
        Me.SliderData4 = New System.Windows.Forms.RadioButton()
        Me.SliderData3 = New System.Windows.Forms.RadioButton()
        Me.SliderData2 = New System.Windows.Forms.RadioButton()
        Me.SliderData1 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PWMM_ALL = New MySlider()
        Me.PWMM_2 = New MySlider()
        Me.PWMM_1 = New MySlider()
        Me.AllOn = New System.Windows.Forms.Button()
        Me.AllOff = New System.Windows.Forms.Button()
        Me.AllUp = New System.Windows.Forms.Button()
        Me.AllDown = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.CMD_Description = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CMD_Method = New System.Windows.Forms.TextBox()
        Me.CMD_Transmit = New System.Windows.Forms.TextBox()
        Me.CMD_Receive = New System.Windows.Forms.TextBox()
        Me.MORE = New System.Windows.Forms.Button()
        Me.SliderSelect.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'SliderSelect
        '
        Me.SliderSelect.Controls.Add(Me.btnChangeMode)
        Me.SliderSelect.Controls.Add(Me.Button1)
        Me.SliderSelect.Controls.Add(Me.Load5)
        Me.SliderSelect.Controls.Add(Me.Load4)
        Me.SliderSelect.Controls.Add(Me.Load3)
        Me.SliderSelect.Controls.Add(Me.Load2)
        Me.SliderSelect.Controls.Add(Me.Load1)
        Me.SliderSelect.Controls.Add(Me.Store5)
        Me.SliderSelect.Controls.Add(Me.Store4)
        Me.SliderSelect.Controls.Add(Me.Store3)
        Me.SliderSelect.Controls.Add(Me.Store2)
        Me.SliderSelect.Controls.Add(Me.Store1)
        Me.SliderSelect.Controls.Add(Me.SliderData5)
        Me.SliderSelect.Controls.Add(Me.SliderData4)
        Me.SliderSelect.Controls.Add(Me.SliderData3)
        Me.SliderSelect.Controls.Add(Me.SliderData2)
        Me.SliderSelect.Controls.Add(Me.SliderData1)
        Me.SliderSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SliderSelect.Location = New System.Drawing.Point(9, 91)
        Me.SliderSelect.Name = "SliderSelect"
        Me.SliderSelect.Size = New System.Drawing.Size(839, 155)
        Me.SliderSelect.TabIndex = 1
        Me.SliderSelect.TabStop = False
        Me.SliderSelect.Text = "Slider Function Controller"
        '
        'btnChangeMode
        '
        Me.btnChangeMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangeMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangeMode.Location = New System.Drawing.Point(693, 90)
        Me.btnChangeMode.Name = "btnChangeMode"
        Me.btnChangeMode.Size = New System.Drawing.Size(140, 26)
        Me.btnChangeMode.TabIndex = 120
        Me.btnChangeMode.Text = "Configuration Mode"
        Me.btnChangeMode.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(692, 122)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(141, 27)
        Me.Button1.TabIndex = 119
        Me.Button1.Text = "Reboot Controller"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Load5
        '
        Me.Load5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Load5.Location = New System.Drawing.Point(97, 129)
        Me.Load5.Name = "Load5"
        Me.Load5.Size = New System.Drawing.Size(84, 22)
        Me.Load5.TabIndex = 118
        Me.Load5.Text = "Load"
        Me.Load5.UseVisualStyleBackColor = True
        '
        'Load4
        '
        Me.Load4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Load4.Location = New System.Drawing.Point(97, 101)
        Me.Load4.Name = "Load4"
        Me.Load4.Size = New System.Drawing.Size(84, 22)
        Me.Load4.TabIndex = 117
        Me.Load4.Text = "Load"
        Me.Load4.UseVisualStyleBackColor = True
        '
        'Load3
        '
        Me.Load3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Load3.Location = New System.Drawing.Point(97, 73)
        Me.Load3.Name = "Load3"
        Me.Load3.Size = New System.Drawing.Size(84, 22)
        Me.Load3.TabIndex = 116
        Me.Load3.Text = "Load"
        Me.Load3.UseVisualStyleBackColor = True
        '
        'Load2
        '
        Me.Load2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Load2.Location = New System.Drawing.Point(97, 45)
        Me.Load2.Name = "Load2"
        Me.Load2.Size = New System.Drawing.Size(84, 22)
        Me.Load2.TabIndex = 115
        Me.Load2.Text = "Load"
        Me.Load2.UseVisualStyleBackColor = True
        '
        'Load1
        '
        Me.Load1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Load1.Location = New System.Drawing.Point(97, 17)
        Me.Load1.Name = "Load1"
        Me.Load1.Size = New System.Drawing.Size(84, 22)
        Me.Load1.TabIndex = 114
        Me.Load1.Text = "Load"
        Me.Load1.UseVisualStyleBackColor = True
        '
        'Store5
        '
        Me.Store5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Store5.Location = New System.Drawing.Point(7, 129)
        Me.Store5.Name = "Store5"
        Me.Store5.Size = New System.Drawing.Size(84, 22)
        Me.Store5.TabIndex = 113
        Me.Store5.Text = "Store"
        Me.Store5.UseVisualStyleBackColor = True
        '
        'Store4
        '
        Me.Store4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Store4.Location = New System.Drawing.Point(7, 101)
        Me.Store4.Name = "Store4"
        Me.Store4.Size = New System.Drawing.Size(84, 22)
        Me.Store4.TabIndex = 112
        Me.Store4.Text = "Store"
        Me.Store4.UseVisualStyleBackColor = True
        '
        'Store3
        '
        Me.Store3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Store3.Location = New System.Drawing.Point(7, 73)
        Me.Store3.Name = "Store3"
        Me.Store3.Size = New System.Drawing.Size(84, 22)
        Me.Store3.TabIndex = 111
        Me.Store3.Text = "Store"
        Me.Store3.UseVisualStyleBackColor = True
        '
        'Store2
        '
        Me.Store2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Store2.Location = New System.Drawing.Point(7, 45)
        Me.Store2.Name = "Store2"
        Me.Store2.Size = New System.Drawing.Size(84, 22)
        Me.Store2.TabIndex = 110
        Me.Store2.Text = "Store"
        Me.Store2.UseVisualStyleBackColor = True
        '
        'Store1
        '
        Me.Store1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Store1.Location = New System.Drawing.Point(7, 17)
        Me.Store1.Name = "Store1"
        Me.Store1.Size = New System.Drawing.Size(84, 22)
        Me.Store1.TabIndex = 109
        Me.Store1.Text = "Store"
        Me.Store1.UseVisualStyleBackColor = True
        '
        'SliderData5
        '
        Me.SliderData5.AutoSize = True
        Me.SliderData5.Location = New System.Drawing.Point(189, 129)
        Me.SliderData5.Name = "SliderData5"
        Me.SliderData5.Size = New System.Drawing.Size(488, 20)
        Me.SliderData5.TabIndex = 101
        Me.SliderData5.Text = "Buffer 5: Sliders Control the On and Off Time of Each Channel (Used for Effects)"
        Me.SliderData5.UseVisualStyleBackColor = True
        '
        'SliderData4
        '
        Me.SliderData4.AutoSize = True
        Me.SliderData4.Location = New System.Drawing.Point(189, 102)
        Me.SliderData4.Name = "SliderData4"
        Me.SliderData4.Size = New System.Drawing.Size(489, 20)
        Me.SliderData4.TabIndex = 3
        Me.SliderData4.Text = "Buffer 4: Sliders Control the Off Time of Each Channel (Used for Buffer 2 Effects" & _
            ")"
        Me.SliderData4.UseVisualStyleBackColor = True
        '
        'SliderData3
        '
        Me.SliderData3.AutoSize = True
        Me.SliderData3.Location = New System.Drawing.Point(189, 73)
        Me.SliderData3.Name = "SliderData3"
        Me.SliderData3.Size = New System.Drawing.Size(490, 20)
        Me.SliderData3.TabIndex = 2
        Me.SliderData3.Text = "Buffer 3: Sliders Control the On Time of Each Channel (Used for Buffer 2 Effects)"
        Me.SliderData3.UseVisualStyleBackColor = True
        '
        'SliderData2
        '
        Me.SliderData2.AutoSize = True
        Me.SliderData2.Location = New System.Drawing.Point(189, 46)
        Me.SliderData2.Name = "SliderData2"
        Me.SliderData2.Size = New System.Drawing.Size(599, 20)
        Me.SliderData2.TabIndex = 1
        Me.SliderData2.Text = "Buffer 2: Sliders Control the PWM Channel Value (Level will Migrate to New settin" & _
            "gs Automatically)"
        Me.SliderData2.UseVisualStyleBackColor = True
        '
        'SliderData1
        '
        Me.SliderData1.AutoSize = True
        Me.SliderData1.Location = New System.Drawing.Point(189, 19)
        Me.SliderData1.Name = "SliderData1"
        Me.SliderData1.Size = New System.Drawing.Size(524, 20)
        Me.SliderData1.TabIndex = 0
        Me.SliderData1.Text = "Buffer 1: Sliders Control the PWM Channel Directly (Used for  Instant Output Chang" & _
            "es)"
        Me.SliderData1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(673, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "PWM Buffer Level Low"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(673, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 13)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "PWM Buffer Level High"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label3.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(677, 58)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(172, 27)
        Me.Button8.TabIndex = 108
        Me.Button8.Text = "Device Parameters"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 13)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "PWM Buffer Level Low"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(526, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 13)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "PWM Buffer Level High"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PWMM_ALL
        '
        Me.PWMM_ALL.Id = 0
        Me.PWMM_ALL.Location = New System.Drawing.Point(12, 23)
        Me.PWMM_ALL.MaxValue = 254
        Me.PWMM_ALL.Name = "PWMM_ALL"
        Me.PWMM_ALL.Size = New System.Drawing.Size(659, 18)
        Me.PWMM_ALL.SliderName = "ALL"
        Me.PWMM_ALL.TabIndex = 101
        Me.PWMM_ALL.Value = 128
        '
        'PWMM_2
        '
        Me.PWMM_2.Id = 2
        Me.PWMM_2.Location = New System.Drawing.Point(12, 67)
        Me.PWMM_2.MaxValue = 254
        Me.PWMM_2.Name = "PWMM_2"
        Me.PWMM_2.Size = New System.Drawing.Size(659, 18)
        Me.PWMM_2.SliderName = "2"
        Me.PWMM_2.TabIndex = 68
        Me.PWMM_2.Value = 128
        '
        'PWMM_1
        '
        Me.PWMM_1.Id = 1
        Me.PWMM_1.Location = New System.Drawing.Point(12, 45)
        Me.PWMM_1.MaxValue = 254
        Me.PWMM_1.Name = "PWMM_1"
        Me.PWMM_1.Size = New System.Drawing.Size(659, 18)
        Me.PWMM_1.SliderName = "1"
        Me.PWMM_1.TabIndex = 67
        Me.PWMM_1.Value = 128
        '
        'AllOn
        '
        Me.AllOn.Location = New System.Drawing.Point(279, 252)
        Me.AllOn.Name = "AllOn"
        Me.AllOn.Size = New System.Drawing.Size(84, 23)
        Me.AllOn.TabIndex = 120
        Me.AllOn.Text = "All On"
        Me.AllOn.UseVisualStyleBackColor = True
        '
        'AllOff
        '
        Me.AllOff.Location = New System.Drawing.Point(189, 252)
        Me.AllOff.Name = "AllOff"
        Me.AllOff.Size = New System.Drawing.Size(84, 23)
        Me.AllOff.TabIndex = 119
        Me.AllOff.Text = "All Off"
        Me.AllOff.UseVisualStyleBackColor = True
        '
        'AllUp
        '
        Me.AllUp.Location = New System.Drawing.Point(99, 252)
        Me.AllUp.Name = "AllUp"
        Me.AllUp.Size = New System.Drawing.Size(84, 23)
        Me.AllUp.TabIndex = 118
        Me.AllUp.Text = "All Up"
        Me.AllUp.UseVisualStyleBackColor = True
        '
        'AllDown
        '
        Me.AllDown.Location = New System.Drawing.Point(9, 252)
        Me.AllDown.Name = "AllDown"
        Me.AllDown.Size = New System.Drawing.Size(84, 23)
        Me.AllDown.TabIndex = 117
        Me.AllDown.Text = "All Down"
        Me.AllDown.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(6, 390)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(155, 13)
        Me.LinkLabel1.TabIndex = 458
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Pulsar Series Quick Start Guide"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.CMD_Description)
        Me.GroupBox23.Controls.Add(Me.Label7)
        Me.GroupBox23.Controls.Add(Me.Label5)
        Me.GroupBox23.Controls.Add(Me.Label6)
        Me.GroupBox23.Controls.Add(Me.Label8)
        Me.GroupBox23.Controls.Add(Me.CMD_Method)
        Me.GroupBox23.Controls.Add(Me.CMD_Transmit)
        Me.GroupBox23.Controls.Add(Me.CMD_Receive)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 281)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(840, 106)
        Me.GroupBox23.TabIndex = 457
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
        Me.CMD_Description.Size = New System.Drawing.Size(752, 21)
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 15)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Description"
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 15)
        Me.Label8.TabIndex = 95
        Me.Label8.Text = "Transmit"
        '
        'CMD_Method
        '
        Me.CMD_Method.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Method.ForeColor = System.Drawing.Color.Blue
        Me.CMD_Method.Location = New System.Drawing.Point(81, 78)
        Me.CMD_Method.Multiline = True
        Me.CMD_Method.Name = "CMD_Method"
        Me.CMD_Method.Size = New System.Drawing.Size(752, 21)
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
        Me.CMD_Transmit.Size = New System.Drawing.Size(752, 21)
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
        Me.CMD_Receive.Size = New System.Drawing.Size(752, 21)
        Me.CMD_Receive.TabIndex = 97
        Me.CMD_Receive.Text = "Bytes Received from Controller"
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(785, 4)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 479
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frm02Channel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 282)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.AllOn)
        Me.Controls.Add(Me.AllOff)
        Me.Controls.Add(Me.AllUp)
        Me.Controls.Add(Me.AllDown)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PWMM_ALL)
        Me.Controls.Add(Me.PWMM_2)
        Me.Controls.Add(Me.PWMM_1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SliderSelect)
        Me.Name = "frm02Channel"
        Me.Text = "Pulsar Series 2-Channel Light Dimmer / PWM Controller"
        Me.SliderSelect.ResumeLayout(False)
        Me.SliderSelect.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SliderSelect As System.Windows.Forms.GroupBox
    Friend WithEvents SliderData2 As System.Windows.Forms.RadioButton
    Friend WithEvents SliderData1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PWMM_1 As MySlider
    Friend WithEvents PWMM_2 As MySlider
    Friend WithEvents SliderData4 As System.Windows.Forms.RadioButton
    Friend WithEvents SliderData3 As System.Windows.Forms.RadioButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PWMM_ALL As MySlider
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SliderData5 As System.Windows.Forms.RadioButton
    Friend WithEvents Load5 As System.Windows.Forms.Button
    Friend WithEvents Load4 As System.Windows.Forms.Button
    Friend WithEvents Load3 As System.Windows.Forms.Button
    Friend WithEvents Load2 As System.Windows.Forms.Button
    Friend WithEvents Load1 As System.Windows.Forms.Button
    Friend WithEvents Store5 As System.Windows.Forms.Button
    Friend WithEvents Store4 As System.Windows.Forms.Button
    Friend WithEvents Store3 As System.Windows.Forms.Button
    Friend WithEvents Store2 As System.Windows.Forms.Button
    Friend WithEvents Store1 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents AllOn As System.Windows.Forms.Button
    Friend WithEvents AllOff As System.Windows.Forms.Button
    Friend WithEvents AllUp As System.Windows.Forms.Button
    Friend WithEvents AllDown As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents btnChangeMode As System.Windows.Forms.Button
End Class
