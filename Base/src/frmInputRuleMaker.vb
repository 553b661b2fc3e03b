Imports StartCommOp



Partial Public Class frmInputRuleMaker
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        '
        'ComboBox12
        '
        Me.ComboBox12.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox12.Location = New System.Drawing.Point(11, 74)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox12.TabIndex = 484
        Me.ComboBox12.Text = "Below Lower Limit Function"
        '
        'ComboBox13
        '
        Me.ComboBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox13.Location = New System.Drawing.Point(176, 73)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox13.TabIndex = 485
        Me.ComboBox13.Text = "Dead Zone Limit Function"
        '
        'ComboBox14
        '
        Me.ComboBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox14.Location = New System.Drawing.Point(327, 74)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox14.TabIndex = 486
        Me.ComboBox14.Text = "Above Upper Limit Function"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(102, 48)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(68, 20)
        Me.TextBox5.TabIndex = 487
        Me.TextBox5.Text = "255"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(253, 48)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(69, 20)
        Me.TextBox6.TabIndex = 488
        Me.TextBox6.Text = "255-255"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(425, 48)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(62, 20)
        Me.TextBox7.TabIndex = 489
        Me.TextBox7.Text = "255"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 490
        Me.Label1.Text = "Low Limit"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(348, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 15)
        Me.Label2.TabIndex = 492
        Me.Label2.Text = "Upper Limit"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(179, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 15)
        Me.Label3.TabIndex = 491
        Me.Label3.Text = "Dead Zone"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox15)
        Me.GroupBox3.Controls.Add(Me.ComboBox16)
        Me.GroupBox3.Controls.Add(Me.ComboBox17)
        Me.GroupBox3.Controls.Add(Me.AD3)
        Me.GroupBox3.Controls.Add(Me.ADT3)
        Me.GroupBox3.Controls.Add(Me.ComboBox18)
        Me.GroupBox3.Controls.Add(Me.ComboBox19)
        Me.GroupBox3.Controls.Add(Me.ComboBox20)
        Me.GroupBox3.Controls.Add(Me.ComboBox21)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 290)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(500, 133)
        Me.GroupBox3.TabIndex = 510
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Analog Input 3 Limiter"
        '
        'ComboBox15
        '
        Me.ComboBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox15.Location = New System.Drawing.Point(327, 100)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox15.TabIndex = 495
        Me.ComboBox15.Text = "Above Upper Limit Function"
        '
        'ComboBox16
        '
        Me.ComboBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox16.Location = New System.Drawing.Point(176, 100)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox16.TabIndex = 494
        Me.ComboBox16.Text = "Dead Zone Limit Function"
        '
        'ComboBox17
        '
        Me.ComboBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox17.Location = New System.Drawing.Point(11, 101)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox17.TabIndex = 493
        Me.ComboBox17.Text = "Below Lower Limit Function"
        '
        'AD3
        '
        Me.AD3.Location = New System.Drawing.Point(128, 21)
        Me.AD3.Maximum = 255
        Me.AD3.Name = "AD3"
        Me.AD3.Size = New System.Drawing.Size(270, 20)
        Me.AD3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD3.TabIndex = 0
        '
        'ADT3
        '
        Me.ADT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT3.Location = New System.Drawing.Point(404, 24)
        Me.ADT3.Name = "ADT3"
        Me.ADT3.Size = New System.Drawing.Size(83, 20)
        Me.ADT3.TabIndex = 271
        Me.ADT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox18
        '
        Me.ComboBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox18.Location = New System.Drawing.Point(11, 20)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox18.TabIndex = 483
        Me.ComboBox18.Text = "Limiter is Inactive"
        '
        'ComboBox19
        '
        Me.ComboBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox19.Location = New System.Drawing.Point(11, 74)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox19.TabIndex = 484
        Me.ComboBox19.Text = "Below Lower Limit Function"
        '
        'ComboBox20
        '
        Me.ComboBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox20.Location = New System.Drawing.Point(176, 73)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox20.TabIndex = 485
        Me.ComboBox20.Text = "Dead Zone Limit Function"
        '
        'ComboBox21
        '
        Me.ComboBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox21.Location = New System.Drawing.Point(327, 74)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox21.TabIndex = 486
        Me.ComboBox21.Text = "Above Upper Limit Function"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(102, 48)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(68, 20)
        Me.TextBox9.TabIndex = 487
        Me.TextBox9.Text = "255"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(253, 48)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(69, 20)
        Me.TextBox10.TabIndex = 488
        Me.TextBox10.Text = "255-255"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(425, 48)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(62, 20)
        Me.TextBox11.TabIndex = 489
        Me.TextBox11.Text = "255"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 15)
        Me.Label4.TabIndex = 490
        Me.Label4.Text = "Low Limit"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(348, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 15)
        Me.Label5.TabIndex = 492
        Me.Label5.Text = "Upper Limit"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(179, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 15)
        Me.Label6.TabIndex = 491
        Me.Label6.Text = "Dead Zone"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox22)
        Me.GroupBox4.Controls.Add(Me.ComboBox23)
        Me.GroupBox4.Controls.Add(Me.ComboBox24)
        Me.GroupBox4.Controls.Add(Me.AD4)
        Me.GroupBox4.Controls.Add(Me.ADT4)
        Me.GroupBox4.Controls.Add(Me.ComboBox25)
        Me.GroupBox4.Controls.Add(Me.ComboBox26)
        Me.GroupBox4.Controls.Add(Me.ComboBox27)
        Me.GroupBox4.Controls.Add(Me.ComboBox28)
        Me.GroupBox4.Controls.Add(Me.TextBox13)
        Me.GroupBox4.Controls.Add(Me.TextBox14)
        Me.GroupBox4.Controls.Add(Me.TextBox15)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 429)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(500, 133)
        Me.GroupBox4.TabIndex = 511
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Analog Input 4 Limiter"
        '
        'ComboBox22
        '
        Me.ComboBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox22.Location = New System.Drawing.Point(327, 100)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox22.TabIndex = 495
        Me.ComboBox22.Text = "Above Upper Limit Function"
        '
        'ComboBox23
        '
        Me.ComboBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox23.Location = New System.Drawing.Point(176, 100)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox23.TabIndex = 494
        Me.ComboBox23.Text = "Dead Zone Limit Function"
        '
        'ComboBox24
        '
        Me.ComboBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox24.Location = New System.Drawing.Point(11, 101)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox24.TabIndex = 493
        Me.ComboBox24.Text = "Below Lower Limit Function"
        '
        'AD4
        '
        Me.AD4.Location = New System.Drawing.Point(128, 21)
        Me.AD4.Maximum = 255
        Me.AD4.Name = "AD4"
        Me.AD4.Size = New System.Drawing.Size(270, 20)
        Me.AD4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD4.TabIndex = 0
        '
        'ADT4
        '
        Me.ADT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT4.Location = New System.Drawing.Point(404, 24)
        Me.ADT4.Name = "ADT4"
        Me.ADT4.Size = New System.Drawing.Size(83, 20)
        Me.ADT4.TabIndex = 271
        Me.ADT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox25
        '
        Me.ComboBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox25.Location = New System.Drawing.Point(11, 20)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox25.TabIndex = 483
        Me.ComboBox25.Text = "Limiter is Inactive"
        '
        'ComboBox26
        '
        Me.ComboBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox26.Location = New System.Drawing.Point(11, 74)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox26.TabIndex = 484
        Me.ComboBox26.Text = "Below Lower Limit Function"
        '
        'ComboBox27
        '
        Me.ComboBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox27.Location = New System.Drawing.Point(176, 73)
        Me.ComboBox27.Name = "ComboBox27"
        Me.ComboBox27.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox27.TabIndex = 485
        Me.ComboBox27.Text = "Dead Zone Limit Function"
        '
        'ComboBox28
        '
        Me.ComboBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox28.FormattingEnabled = True

    End Sub
End Class
