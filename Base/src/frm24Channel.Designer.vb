<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm24Channel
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
        Me.FastFX = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PWMM_ALL = New Base.MySlider()
        Me.PWMM_24 = New Base.MySlider()
        Me.PWMM_23 = New Base.MySlider()
        Me.PWMM_22 = New Base.MySlider()
        Me.PWMM_21 = New Base.MySlider()
        Me.PWMM_20 = New Base.MySlider()
        Me.PWMM_19 = New Base.MySlider()
        Me.PWMM_18 = New Base.MySlider()
        Me.PWMM_17 = New Base.MySlider()
        Me.PWMM_16 = New Base.MySlider()
        Me.PWMM_15 = New Base.MySlider()
        Me.PWMM_14 = New Base.MySlider()
        Me.PWMM_13 = New Base.MySlider()
        Me.PWMM_12 = New Base.MySlider()
        Me.PWMM_11 = New Base.MySlider()
        Me.PWMM_10 = New Base.MySlider()
        Me.PWMM_9 = New Base.MySlider()
        Me.PWMM_8 = New Base.MySlider()
        Me.PWMM_7 = New Base.MySlider()
        Me.PWMM_6 = New Base.MySlider()
        Me.PWMM_5 = New Base.MySlider()
        Me.PWMM_4 = New Base.MySlider()
        Me.PWMM_3 = New Base.MySlider()
        Me.PWMM_2 = New Base.MySlider()
        Me.PWMM_1 = New Base.MySlider()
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
        Me.SliderSelect.Location = New System.Drawing.Point(9, 311)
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
        Me.btnChangeMode.TabIndex = 121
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
        Me.SliderData4.Text = "Buffer 4: Sliders Control the Off Time of Each Channel (Used for Buffer 2 Effects)"
        Me.SliderData4.UseVisualStyleBackColor = True
        '
        'SliderData3
        '
        Me.SliderData3.AutoSize = True
        Me.SliderData3.Location = New System.Drawing.Point(189, 73)
        Me.SliderData3.Name = "SliderData3"
        Me.SliderData3.Size = New System.Drawing.Size(490, 20)
        Me.SliderData3.TabIndex = 2
        Me.SliderData3.Text = "Buffer 3: Sliders Control the On Time of Each Channel (Used for Buffer 2 Effects)" & _
    ""
        Me.SliderData3.UseVisualStyleBackColor = True
        '
        'SliderData2
        '
        Me.SliderData2.AutoSize = True
        Me.SliderData2.Location = New System.Drawing.Point(189, 46)
        Me.SliderData2.Name = "SliderData2"
        Me.SliderData2.Size = New System.Drawing.Size(599, 20)
        Me.SliderData2.TabIndex = 1
        Me.SliderData2.Text = "Buffer 2: Sliders Control the PWM Channel Value (Level will Migrate to New setting" & _
    "s Automatically)"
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
        Me.Label1.Location = New System.Drawing.Point(335, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "PWM Buffer Level Low"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(535, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 13)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "PWM Buffer Level High"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(670, 278)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(172, 27)
        Me.Button8.TabIndex = 108
        Me.Button8.Text = "Device Parameters"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'FastFX
        '
        Me.FastFX.Location = New System.Drawing.Point(670, 245)
        Me.FastFX.Name = "FastFX"
        Me.FastFX.Size = New System.Drawing.Size(172, 27)
        Me.FastFX.TabIndex = 101
        Me.FastFX.Text = "Fast FX"
        Me.FastFX.UseVisualStyleBackColor = True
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
        Me.Label4.Location = New System.Drawing.Point(210, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 13)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "PWM Buffer Level High"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PWMM_ALL
        '
        Me.PWMM_ALL.Id = 0
        Me.PWMM_ALL.Location = New System.Drawing.Point(12, 25)
        Me.PWMM_ALL.MaxValue = 254
        Me.PWMM_ALL.Name = "PWMM_ALL"
        Me.PWMM_ALL.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_ALL.SliderName = "ALL"
        Me.PWMM_ALL.TabIndex = 101
        Me.PWMM_ALL.Value = 128
        '
        'PWMM_24
        '
        Me.PWMM_24.Id = 24
        Me.PWMM_24.Location = New System.Drawing.Point(338, 289)
        Me.PWMM_24.MaxValue = 254
        Me.PWMM_24.Name = "PWMM_24"
        Me.PWMM_24.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_24.SliderName = "24"
        Me.PWMM_24.TabIndex = 91
        Me.PWMM_24.Value = 128
        '
        'PWMM_23
        '
        Me.PWMM_23.Id = 23
        Me.PWMM_23.Location = New System.Drawing.Point(338, 267)
        Me.PWMM_23.MaxValue = 254
        Me.PWMM_23.Name = "PWMM_23"
        Me.PWMM_23.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_23.SliderName = "23"
        Me.PWMM_23.TabIndex = 90
        Me.PWMM_23.Value = 128
        '
        'PWMM_22
        '
        Me.PWMM_22.Id = 22
        Me.PWMM_22.Location = New System.Drawing.Point(338, 245)
        Me.PWMM_22.MaxValue = 254
        Me.PWMM_22.Name = "PWMM_22"
        Me.PWMM_22.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_22.SliderName = "22"
        Me.PWMM_22.TabIndex = 89
        Me.PWMM_22.Value = 128
        '
        'PWMM_21
        '
        Me.PWMM_21.Id = 21
        Me.PWMM_21.Location = New System.Drawing.Point(338, 223)
        Me.PWMM_21.MaxValue = 254
        Me.PWMM_21.Name = "PWMM_21"
        Me.PWMM_21.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_21.SliderName = "21"
        Me.PWMM_21.TabIndex = 88
        Me.PWMM_21.Value = 128
        '
        'PWMM_20
        '
        Me.PWMM_20.Id = 20
        Me.PWMM_20.Location = New System.Drawing.Point(338, 201)
        Me.PWMM_20.MaxValue = 254
        Me.PWMM_20.Name = "PWMM_20"
        Me.PWMM_20.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_20.SliderName = "20"
        Me.PWMM_20.TabIndex = 87
        Me.PWMM_20.Value = 128
        '
        'PWMM_19
        '
        Me.PWMM_19.Id = 19
        Me.PWMM_19.Location = New System.Drawing.Point(338, 179)
        Me.PWMM_19.MaxValue = 254
        Me.PWMM_19.Name = "PWMM_19"
        Me.PWMM_19.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_19.SliderName = "19"
        Me.PWMM_19.TabIndex = 86
        Me.PWMM_19.Value = 128
        '
        'PWMM_18
        '
        Me.PWMM_18.Id = 18
        Me.PWMM_18.Location = New System.Drawing.Point(338, 157)
        Me.PWMM_18.MaxValue = 254
        Me.PWMM_18.Name = "PWMM_18"
        Me.PWMM_18.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_18.SliderName = "18"
        Me.PWMM_18.TabIndex = 85
        Me.PWMM_18.Value = 128
        '
        'PWMM_17
        '
        Me.PWMM_17.Id = 17
        Me.PWMM_17.Location = New System.Drawing.Point(338, 135)
        Me.PWMM_17.MaxValue = 254
        Me.PWMM_17.Name = "PWMM_17"
        Me.PWMM_17.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_17.SliderName = "17"
        Me.PWMM_17.TabIndex = 84
        Me.PWMM_17.Value = 128
        '
        'PWMM_16
        '
        Me.PWMM_16.Id = 16
        Me.PWMM_16.Location = New System.Drawing.Point(338, 113)
        Me.PWMM_16.MaxValue = 254
        Me.PWMM_16.Name = "PWMM_16"
        Me.PWMM_16.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_16.SliderName = "16"
        Me.PWMM_16.TabIndex = 83
        Me.PWMM_16.Value = 128
        '
        'PWMM_15
        '
        Me.PWMM_15.Id = 15
        Me.PWMM_15.Location = New System.Drawing.Point(338, 91)
        Me.PWMM_15.MaxValue = 254
        Me.PWMM_15.Name = "PWMM_15"
        Me.PWMM_15.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_15.SliderName = "15"
        Me.PWMM_15.TabIndex = 81
        Me.PWMM_15.Value = 128
        '
        'PWMM_14
        '
        Me.PWMM_14.Id = 14
        Me.PWMM_14.Location = New System.Drawing.Point(338, 69)
        Me.PWMM_14.MaxValue = 254
        Me.PWMM_14.Name = "PWMM_14"
        Me.PWMM_14.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_14.SliderName = "14"
        Me.PWMM_14.TabIndex = 80
        Me.PWMM_14.Value = 128
        '
        'PWMM_13
        '
        Me.PWMM_13.Id = 13
        Me.PWMM_13.Location = New System.Drawing.Point(338, 47)
        Me.PWMM_13.MaxValue = 254
        Me.PWMM_13.Name = "PWMM_13"
        Me.PWMM_13.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_13.SliderName = "13"
        Me.PWMM_13.TabIndex = 79
        Me.PWMM_13.Value = 128
        '
        'PWMM_12
        '
        Me.PWMM_12.Id = 12
        Me.PWMM_12.Location = New System.Drawing.Point(12, 289)
        Me.PWMM_12.MaxValue = 254
        Me.PWMM_12.Name = "PWMM_12"
        Me.PWMM_12.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_12.SliderName = "12"
        Me.PWMM_12.TabIndex = 78
        Me.PWMM_12.Value = 128
        '
        'PWMM_11
        '
        Me.PWMM_11.Id = 11
        Me.PWMM_11.Location = New System.Drawing.Point(12, 267)
        Me.PWMM_11.MaxValue = 254
        Me.PWMM_11.Name = "PWMM_11"
        Me.PWMM_11.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_11.SliderName = "11"
        Me.PWMM_11.TabIndex = 77
        Me.PWMM_11.Value = 128
        '
        'PWMM_10
        '
        Me.PWMM_10.Id = 10
        Me.PWMM_10.Location = New System.Drawing.Point(12, 245)
        Me.PWMM_10.MaxValue = 254
        Me.PWMM_10.Name = "PWMM_10"
        Me.PWMM_10.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_10.SliderName = "10"
        Me.PWMM_10.TabIndex = 76
        Me.PWMM_10.Value = 128
        '
        'PWMM_9
        '
        Me.PWMM_9.Id = 9
        Me.PWMM_9.Location = New System.Drawing.Point(12, 223)
        Me.PWMM_9.MaxValue = 254
        Me.PWMM_9.Name = "PWMM_9"
        Me.PWMM_9.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_9.SliderName = "9"
        Me.PWMM_9.TabIndex = 75
        Me.PWMM_9.Value = 128
        '
        'PWMM_8
        '
        Me.PWMM_8.Id = 8
        Me.PWMM_8.Location = New System.Drawing.Point(12, 201)
        Me.PWMM_8.MaxValue = 254
        Me.PWMM_8.Name = "PWMM_8"
        Me.PWMM_8.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_8.SliderName = "8"
        Me.PWMM_8.TabIndex = 74
        Me.PWMM_8.Value = 128
        '
        'PWMM_7
        '
        Me.PWMM_7.Id = 7
        Me.PWMM_7.Location = New System.Drawing.Point(12, 179)
        Me.PWMM_7.MaxValue = 254
        Me.PWMM_7.Name = "PWMM_7"
        Me.PWMM_7.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_7.SliderName = "7"
        Me.PWMM_7.TabIndex = 73
        Me.PWMM_7.Value = 128
        '
        'PWMM_6
        '
        Me.PWMM_6.Id = 6
        Me.PWMM_6.Location = New System.Drawing.Point(12, 157)
        Me.PWMM_6.MaxValue = 254
        Me.PWMM_6.Name = "PWMM_6"
        Me.PWMM_6.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_6.SliderName = "6"
        Me.PWMM_6.TabIndex = 72
        Me.PWMM_6.Value = 128
        '
        'PWMM_5
        '
        Me.PWMM_5.Id = 5
        Me.PWMM_5.Location = New System.Drawing.Point(12, 135)
        Me.PWMM_5.MaxValue = 254
        Me.PWMM_5.Name = "PWMM_5"
        Me.PWMM_5.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_5.SliderName = "5"
        Me.PWMM_5.TabIndex = 71
        Me.PWMM_5.Value = 128
        '
        'PWMM_4
        '
        Me.PWMM_4.Id = 4
        Me.PWMM_4.Location = New System.Drawing.Point(12, 113)
        Me.PWMM_4.MaxValue = 254
        Me.PWMM_4.Name = "PWMM_4"
        Me.PWMM_4.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_4.SliderName = "4"
        Me.PWMM_4.TabIndex = 70
        Me.PWMM_4.Value = 128
        '
        'PWMM_3
        '
        Me.PWMM_3.Id = 3
        Me.PWMM_3.Location = New System.Drawing.Point(12, 91)
        Me.PWMM_3.MaxValue = 254
        Me.PWMM_3.Name = "PWMM_3"
        Me.PWMM_3.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_3.SliderName = "3"
        Me.PWMM_3.TabIndex = 69
        Me.PWMM_3.Value = 128
        '
        'PWMM_2
        '
        Me.PWMM_2.Id = 2
        Me.PWMM_2.Location = New System.Drawing.Point(12, 69)
        Me.PWMM_2.MaxValue = 254
        Me.PWMM_2.Name = "PWMM_2"
        Me.PWMM_2.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_2.SliderName = "2"
        Me.PWMM_2.TabIndex = 68
        Me.PWMM_2.Value = 128
        '
        'PWMM_1
        '
        Me.PWMM_1.Id = 1
        Me.PWMM_1.Location = New System.Drawing.Point(12, 47)
        Me.PWMM_1.MaxValue = 254
        Me.PWMM_1.Name = "PWMM_1"
        Me.PWMM_1.Size = New System.Drawing.Size(317, 16)
        Me.PWMM_1.SliderName = "1"
        Me.PWMM_1.TabIndex = 67
        Me.PWMM_1.Value = 128
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(7, 581)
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
        Me.GroupBox23.Location = New System.Drawing.Point(9, 472)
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
        Me.MORE.Location = New System.Drawing.Point(786, 4)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 479
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'frm24Channel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(854, 471)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PWMM_ALL)
        Me.Controls.Add(Me.FastFX)
        Me.Controls.Add(Me.PWMM_24)
        Me.Controls.Add(Me.PWMM_23)
        Me.Controls.Add(Me.PWMM_22)
        Me.Controls.Add(Me.PWMM_21)
        Me.Controls.Add(Me.PWMM_20)
        Me.Controls.Add(Me.PWMM_19)
        Me.Controls.Add(Me.PWMM_18)
        Me.Controls.Add(Me.PWMM_17)
        Me.Controls.Add(Me.PWMM_16)
        Me.Controls.Add(Me.PWMM_15)
        Me.Controls.Add(Me.PWMM_14)
        Me.Controls.Add(Me.PWMM_13)
        Me.Controls.Add(Me.PWMM_12)
        Me.Controls.Add(Me.PWMM_11)
        Me.Controls.Add(Me.PWMM_10)
        Me.Controls.Add(Me.PWMM_9)
        Me.Controls.Add(Me.PWMM_8)
        Me.Controls.Add(Me.PWMM_7)
        Me.Controls.Add(Me.PWMM_6)
        Me.Controls.Add(Me.PWMM_5)
        Me.Controls.Add(Me.PWMM_4)
        Me.Controls.Add(Me.PWMM_3)
        Me.Controls.Add(Me.PWMM_2)
        Me.Controls.Add(Me.PWMM_1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SliderSelect)
        Me.Name = "frm24Channel"
        Me.Text = "Pulsar Series 24-Channel Light Dimmer / PWM Controller"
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
    Friend WithEvents PWMM_3 As MySlider
    Friend WithEvents PWMM_4 As MySlider
    Friend WithEvents PWMM_5 As MySlider
    Friend WithEvents SliderData4 As System.Windows.Forms.RadioButton
    Friend WithEvents SliderData3 As System.Windows.Forms.RadioButton
    Friend WithEvents PWMM_10 As MySlider
    Friend WithEvents PWMM_9 As MySlider
    Friend WithEvents PWMM_8 As MySlider
    Friend WithEvents PWMM_7 As MySlider
    Friend WithEvents PWMM_6 As MySlider
    Friend WithEvents PWMM_15 As MySlider
    Friend WithEvents PWMM_14 As MySlider
    Friend WithEvents PWMM_13 As MySlider
    Friend WithEvents PWMM_12 As MySlider
    Friend WithEvents PWMM_11 As MySlider
    Friend WithEvents PWMM_24 As MySlider
    Friend WithEvents PWMM_23 As MySlider
    Friend WithEvents PWMM_22 As MySlider
    Friend WithEvents PWMM_21 As MySlider
    Friend WithEvents PWMM_20 As MySlider
    Friend WithEvents PWMM_19 As MySlider
    Friend WithEvents PWMM_18 As MySlider
    Friend WithEvents PWMM_17 As MySlider
    Friend WithEvents PWMM_16 As MySlider
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents FastFX As System.Windows.Forms.Button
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
