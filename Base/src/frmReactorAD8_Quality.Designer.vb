<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReactorAD8_Quality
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
        Me.AD1 = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ADT1 = New System.Windows.Forms.TextBox()
        Me.ADT2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AD2 = New System.Windows.Forms.ProgressBar()
        Me.ADT3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AD3 = New System.Windows.Forms.ProgressBar()
        Me.ADT4 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AD4 = New System.Windows.Forms.ProgressBar()
        Me.ADT8 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.AD8 = New System.Windows.Forms.ProgressBar()
        Me.ADT7 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AD7 = New System.Windows.Forms.ProgressBar()
        Me.ADT6 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AD6 = New System.Windows.Forms.ProgressBar()
        Me.ADT5 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.AD5 = New System.Windows.Forms.ProgressBar()
        Me.Res = New System.Windows.Forms.GroupBox()
        Me.BIT10 = New System.Windows.Forms.RadioButton()
        Me.BIT8 = New System.Windows.Forms.RadioButton()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.btnReadOneInput = New System.Windows.Forms.Button()
        Me.btnRead8 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Res.SuspendLayout()
        Me.SuspendLayout()
        '
        'AD1
        '
        Me.AD1.Location = New System.Drawing.Point(36, 77)
        Me.AD1.Maximum = 255
        Me.AD1.Name = "AD1"
        Me.AD1.Size = New System.Drawing.Size(340, 20)
        Me.AD1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 222
        Me.Label1.Text = "1"
        '
        'ADT1
        '
        Me.ADT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT1.Location = New System.Drawing.Point(382, 77)
        Me.ADT1.Name = "ADT1"
        Me.ADT1.Size = New System.Drawing.Size(83, 20)
        Me.ADT1.TabIndex = 271
        Me.ADT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ADT2
        '
        Me.ADT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT2.Location = New System.Drawing.Point(382, 103)
        Me.ADT2.Name = "ADT2"
        Me.ADT2.Size = New System.Drawing.Size(83, 20)
        Me.ADT2.TabIndex = 274
        Me.ADT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 273
        Me.Label2.Text = "2"
        '
        'AD2
        '
        Me.AD2.Location = New System.Drawing.Point(36, 103)
        Me.AD2.Maximum = 255
        Me.AD2.Name = "AD2"
        Me.AD2.Size = New System.Drawing.Size(340, 20)
        Me.AD2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD2.TabIndex = 272
        '
        'ADT3
        '
        Me.ADT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT3.Location = New System.Drawing.Point(382, 129)
        Me.ADT3.Name = "ADT3"
        Me.ADT3.Size = New System.Drawing.Size(83, 20)
        Me.ADT3.TabIndex = 277
        Me.ADT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 276
        Me.Label3.Text = "3"
        '
        'AD3
        '
        Me.AD3.Location = New System.Drawing.Point(36, 129)
        Me.AD3.Maximum = 255
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(340, 20)
        Me.AD3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD3.TabIndex = 275
        '
        'ADT4
        '
        Me.ADT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT4.Location = New System.Drawing.Point(382, 155)
        Me.ADT4.Name = "ADT4"
        Me.ADT4.Size = New System.Drawing.Size(83, 20)
        Me.ADT4.TabIndex = 280
        Me.ADT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 279
        Me.Label4.Text = "4"
        '
        'AD4
        '
        Me.AD4.Location = New System.Drawing.Point(36, 155)
        Me.AD4.Maximum = 255
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(340, 20)
        Me.AD4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD4.TabIndex = 278
        '
        'ADT8
        '
        Me.ADT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT8.Location = New System.Drawing.Point(382, 259)
        Me.ADT8.Name = "ADT8"
        Me.ADT8.Size = New System.Drawing.Size(83, 20)
        Me.ADT8.TabIndex = 292
        Me.ADT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(17, 262)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 291
        Me.Label5.Text = "8"
        '
        'AD8
        '
        Me.AD8.Location = New System.Drawing.Point(36, 259)
        Me.AD8.Maximum = 255
        Me.AD8.Name = "AD8"
        Me.AD8.Size = New System.Drawing.Size(340, 20)
        Me.AD8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD8.TabIndex = 290
        '
        'ADT7
        '
        Me.ADT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT7.Location = New System.Drawing.Point(382, 233)
        Me.ADT7.Name = "ADT7"
        Me.ADT7.Size = New System.Drawing.Size(83, 20)
        Me.ADT7.TabIndex = 289
        Me.ADT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 236)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 288
        Me.Label6.Text = "7"
        '
        'AD7
        '
        Me.AD7.Location = New System.Drawing.Point(36, 233)
        Me.AD7.Maximum = 255
        Me.AD7.Name = "AD7"
        Me.AD7.Size = New System.Drawing.Size(340, 20)
        Me.AD7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD7.TabIndex = 287
        '
        'ADT6
        '
        Me.ADT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT6.Location = New System.Drawing.Point(382, 207)
        Me.ADT6.Name = "ADT6"
        Me.ADT6.Size = New System.Drawing.Size(83, 20)
        Me.ADT6.TabIndex = 286
        Me.ADT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 285
        Me.Label7.Text = "6"
        '
        'AD6
        '
        Me.AD6.Location = New System.Drawing.Point(36, 207)
        Me.AD6.Maximum = 255
        Me.AD6.Name = "AD6"
        Me.AD6.Size = New System.Drawing.Size(340, 20)
        Me.AD6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD6.TabIndex = 284
        '
        'ADT5
        '
        Me.ADT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT5.Location = New System.Drawing.Point(382, 181)
        Me.ADT5.Name = "ADT5"
        Me.ADT5.Size = New System.Drawing.Size(83, 20)
        Me.ADT5.TabIndex = 283
        Me.ADT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 184)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 282
        Me.Label8.Text = "5"
        '
        'AD5
        '
        Me.AD5.Location = New System.Drawing.Point(36, 181)
        Me.AD5.Maximum = 255
        Me.AD5.Name = "AD5"
        Me.AD5.Size = New System.Drawing.Size(340, 20)
        Me.AD5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD5.TabIndex = 281
        '
        'Res
        '
        Me.Res.Controls.Add(Me.BIT10)
        Me.Res.Controls.Add(Me.BIT8)
        Me.Res.Controls.Add(Me.chkLoop)
        Me.Res.Location = New System.Drawing.Point(374, 438)
        Me.Res.Name = "Res"
        Me.Res.Size = New System.Drawing.Size(164, 47)
        Me.Res.TabIndex = 417
        Me.Res.TabStop = False
        Me.Res.Text = "Resolution:"
        '
        'BIT10
        '
        Me.BIT10.AutoSize = True
        Me.BIT10.Location = New System.Drawing.Point(50, 19)
        Me.BIT10.Name = "BIT10"
        Me.BIT10.Size = New System.Drawing.Size(52, 17)
        Me.BIT10.TabIndex = 419
        Me.BIT10.TabStop = True
        Me.BIT10.Text = "10-Bit"
        Me.BIT10.UseVisualStyleBackColor = True
        '
        'BIT8
        '
        Me.BIT8.AutoSize = True
        Me.BIT8.Checked = True
        Me.BIT8.Location = New System.Drawing.Point(7, 19)
        Me.BIT8.Name = "BIT8"
        Me.BIT8.Size = New System.Drawing.Size(46, 17)
        Me.BIT8.TabIndex = 418
        Me.BIT8.TabStop = True
        Me.BIT8.Text = "8-Bit"
        Me.BIT8.UseVisualStyleBackColor = True
        '
        'chkLoop
        '
        Me.chkLoop.AutoSize = True
        Me.chkLoop.Location = New System.Drawing.Point(108, 19)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.Size = New System.Drawing.Size(50, 17)
        Me.chkLoop.TabIndex = 421
        Me.chkLoop.Text = "Loop"
        Me.chkLoop.UseVisualStyleBackColor = True
        '
        'btnReadOneInput
        '
        Me.btnReadOneInput.Location = New System.Drawing.Point(12, 449)
        Me.btnReadOneInput.Name = "btnReadOneInput"
        Me.btnReadOneInput.Size = New System.Drawing.Size(170, 25)
        Me.btnReadOneInput.TabIndex = 419
        Me.btnReadOneInput.Text = "Read One Input at a Time"
        Me.btnReadOneInput.UseVisualStyleBackColor = True
        '
        'btnRead8
        '
        Me.btnRead8.Location = New System.Drawing.Point(188, 449)
        Me.btnRead8.Name = "btnRead8"
        Me.btnRead8.Size = New System.Drawing.Size(170, 25)
        Me.btnRead8.TabIndex = 420
        Me.btnRead8.Text = "Read 8 Inputs at a Time"
        Me.btnRead8.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(584, 283)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 422
        Me.Button1.Text = "Read"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(584, 310)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 423
        Me.Button2.Text = "Read"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(584, 336)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 424
        Me.Button3.Text = "Read"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(584, 362)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 425
        Me.Button4.Text = "Read"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(584, 388)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 426
        Me.Button5.Text = "Read"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(584, 414)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 427
        Me.Button6.Text = "Read"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(584, 440)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 428
        Me.Button7.Text = "Read"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(584, 466)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 429
        Me.Button8.Text = "Read"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(471, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 23)
        Me.Label9.TabIndex = 433
        Me.Label9.Text = "FAIL"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(471, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 23)
        Me.Label11.TabIndex = 431
        Me.Label11.Text = "FAIL"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(242, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(223, 13)
        Me.Label12.TabIndex = 430
        Me.Label12.Text = "Set Pull Up/Down Jumper to DOWN Position:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(262, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(203, 13)
        Me.Label10.TabIndex = 434
        Me.Label10.Text = "Set Pull Up/Down Jumper to UP Position:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(471, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 23)
        Me.Label13.TabIndex = 435
        Me.Label13.Text = "FAIL"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(471, 103)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 23)
        Me.Label14.TabIndex = 436
        Me.Label14.Text = "FAIL"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(471, 129)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 23)
        Me.Label15.TabIndex = 437
        Me.Label15.Text = "FAIL"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(471, 155)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 23)
        Me.Label16.TabIndex = 438
        Me.Label16.Text = "FAIL"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(471, 181)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 23)
        Me.Label17.TabIndex = 439
        Me.Label17.Text = "FAIL"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(471, 207)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 23)
        Me.Label18.TabIndex = 440
        Me.Label18.Text = "FAIL"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(471, 233)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(61, 23)
        Me.Label19.TabIndex = 441
        Me.Label19.Text = "FAIL"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(471, 259)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 23)
        Me.Label20.TabIndex = 442
        Me.Label20.Text = "FAIL"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(12, 292)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(520, 49)
        Me.Label21.TabIndex = 443
        Me.Label21.Text = "CANNOT TEST INDIVIDUAL INPUTS WITH PULL UP/DOWN JUMPER IN THE DOWN POSITION"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'frmReactorAD8_Quality
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(543, 354)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnRead8)
        Me.Controls.Add(Me.btnReadOneInput)
        Me.Controls.Add(Me.Res)
        Me.Controls.Add(Me.ADT8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.AD8)
        Me.Controls.Add(Me.ADT7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.AD7)
        Me.Controls.Add(Me.ADT6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.AD6)
        Me.Controls.Add(Me.ADT5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.AD5)
        Me.Controls.Add(Me.ADT4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.AD4)
        Me.Controls.Add(Me.ADT3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.AD3)
        Me.Controls.Add(Me.ADT2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AD2)
        Me.Controls.Add(Me.ADT1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.AD1)
        Me.Name = "frmReactorAD8_Quality"
        Me.Text = "Reactor Input Quality Control and Diagnostics Interface Panel"
        Me.Res.ResumeLayout(False)
        Me.Res.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AD1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ADT1 As System.Windows.Forms.TextBox
    Friend WithEvents ADT2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AD2 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT3 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents AD3 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT4 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AD4 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT8 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AD8 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT7 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AD7 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents AD6 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents AD5 As System.Windows.Forms.ProgressBar
    Friend WithEvents Res As System.Windows.Forms.GroupBox
    Friend WithEvents BIT10 As System.Windows.Forms.RadioButton
    Friend WithEvents BIT8 As System.Windows.Forms.RadioButton
    Friend WithEvents btnReadOneInput As System.Windows.Forms.Button
    Friend WithEvents btnRead8 As System.Windows.Forms.Button
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
