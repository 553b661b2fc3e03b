Partial Class frmInputRuleMaker
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'ComboBox28
        '
        Me.ComboBox28.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox28.Location = New System.Drawing.Point(327, 74)
        Me.ComboBox28.Name = "ComboBox28"
        Me.ComboBox28.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox28.TabIndex = 486
        Me.ComboBox28.Text = "Above Upper Limit Function"
        '
        'TextBox13
        '
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(102, 48)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(68, 20)
        Me.TextBox13.TabIndex = 487
        Me.TextBox13.Text = "255"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(253, 48)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(69, 20)
        Me.TextBox14.TabIndex = 488
        Me.TextBox14.Text = "255-255"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(425, 48)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(62, 20)
        Me.TextBox15.TabIndex = 489
        Me.TextBox15.Text = "255"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(36, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 15)
        Me.Label7.TabIndex = 490
        Me.Label7.Text = "Low Limit"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(348, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 15)
        Me.Label8.TabIndex = 492
        Me.Label8.Text = "Upper Limit"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(179, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 15)
        Me.Label12.TabIndex = 491
        Me.Label12.Text = "Dead Zone"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox29)
        Me.GroupBox7.Controls.Add(Me.ComboBox30)
        Me.GroupBox7.Controls.Add(Me.ComboBox31)
        Me.GroupBox7.Controls.Add(Me.AD8)
        Me.GroupBox7.Controls.Add(Me.ADT8)
        Me.GroupBox7.Controls.Add(Me.ComboBox32)
        Me.GroupBox7.Controls.Add(Me.ComboBox33)
        Me.GroupBox7.Controls.Add(Me.ComboBox34)
        Me.GroupBox7.Controls.Add(Me.ComboBox35)
        Me.GroupBox7.Controls.Add(Me.TextBox17)
        Me.GroupBox7.Controls.Add(Me.TextBox18)
        Me.GroupBox7.Controls.Add(Me.TextBox19)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(518, 429)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(500, 133)
        Me.GroupBox7.TabIndex = 515
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Analog Input 8 Limiter"
        '
        'ComboBox29
        '
        Me.ComboBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox29.Location = New System.Drawing.Point(327, 100)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox29.TabIndex = 495
        Me.ComboBox29.Text = "Above Upper Limit Function"
        '
        'ComboBox30
        '
        Me.ComboBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox30.Location = New System.Drawing.Point(176, 100)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox30.TabIndex = 494
        Me.ComboBox30.Text = "Dead Zone Limit Function"
        '
        'ComboBox31
        '
        Me.ComboBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox31.Location = New System.Drawing.Point(11, 101)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox31.TabIndex = 493
        Me.ComboBox31.Text = "Below Lower Limit Function"
        '
        'AD8
        '
        Me.AD8.Location = New System.Drawing.Point(128, 21)
        Me.AD8.Maximum = 255
        Me.AD8.Name = "AD8"
        Me.AD8.Size = New System.Drawing.Size(270, 20)
        Me.AD8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD8.TabIndex = 0
        '
        'ADT8
        '
        Me.ADT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT8.Location = New System.Drawing.Point(404, 24)
        Me.ADT8.Name = "ADT8"
        Me.ADT8.Size = New System.Drawing.Size(83, 20)
        Me.ADT8.TabIndex = 271
        Me.ADT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox32
        '
        Me.ComboBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox32.FormattingEnabled = True
        Me.ComboBox32.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox32.Location = New System.Drawing.Point(11, 20)
        Me.ComboBox32.Name = "ComboBox32"
        Me.ComboBox32.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox32.TabIndex = 483
        Me.ComboBox32.Text = "Limiter is Inactive"
        '
        'ComboBox33
        '
        Me.ComboBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox33.FormattingEnabled = True
        Me.ComboBox33.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox33.Location = New System.Drawing.Point(11, 74)
        Me.ComboBox33.Name = "ComboBox33"
        Me.ComboBox33.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox33.TabIndex = 484
        Me.ComboBox33.Text = "Below Lower Limit Function"
        '
        'ComboBox34
        '
        Me.ComboBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox34.FormattingEnabled = True
        Me.ComboBox34.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox34.Location = New System.Drawing.Point(176, 73)
        Me.ComboBox34.Name = "ComboBox34"
        Me.ComboBox34.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox34.TabIndex = 485
        Me.ComboBox34.Text = "Dead Zone Limit Function"
        '
        'ComboBox35
        '
        Me.ComboBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox35.FormattingEnabled = True
        Me.ComboBox35.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox35.Location = New System.Drawing.Point(327, 74)
        Me.ComboBox35.Name = "ComboBox35"
        Me.ComboBox35.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox35.TabIndex = 486
        Me.ComboBox35.Text = "Above Upper Limit Function"
        '
        'TextBox17
        '
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(102, 48)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(68, 20)
        Me.TextBox17.TabIndex = 487
        Me.TextBox17.Text = "255"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(253, 48)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(69, 20)
        Me.TextBox18.TabIndex = 488
        Me.TextBox18.Text = "255-255"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(425, 48)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(62, 20)
        Me.TextBox19.TabIndex = 489
        Me.TextBox19.Text = "255"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(36, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 15)
        Me.Label13.TabIndex = 490
        Me.Label13.Text = "Low Limit"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(348, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(71, 15)
        Me.Label14.TabIndex = 492
        Me.Label14.Text = "Upper Limit"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(179, 49)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(68, 15)
        Me.Label19.TabIndex = 491
        Me.Label19.Text = "Dead Zone"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ComboBox36)
        Me.GroupBox8.Controls.Add(Me.ComboBox37)
        Me.GroupBox8.Controls.Add(Me.ComboBox38)
        Me.GroupBox8.Controls.Add(Me.AD7)
        Me.GroupBox8.Controls.Add(Me.ADT7)
        Me.GroupBox8.Controls.Add(Me.ComboBox39)
        Me.GroupBox8.Controls.Add(Me.ComboBox40)
        Me.GroupBox8.Controls.Add(Me.ComboBox41)
        Me.GroupBox8.Controls.Add(Me.ComboBox42)
        Me.GroupBox8.Controls.Add(Me.TextBox21)
        Me.GroupBox8.Controls.Add(Me.TextBox22)
        Me.GroupBox8.Controls.Add(Me.TextBox23)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(518, 290)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(500, 133)
        Me.GroupBox8.TabIndex = 514
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Analog Input 7 Limiter"
        '
        'ComboBox36
        '
        Me.ComboBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox36.FormattingEnabled = True
        Me.ComboBox36.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox36.Location = New System.Drawing.Point(327, 100)
        Me.ComboBox36.Name = "ComboBox36"
        Me.ComboBox36.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox36.TabIndex = 495
        Me.ComboBox36.Text = "Above Upper Limit Function"
        '
        'ComboBox37
        '
        Me.ComboBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox37.Location = New System.Drawing.Point(176, 100)
        Me.ComboBox37.Name = "ComboBox37"
        Me.ComboBox37.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox37.TabIndex = 494
        Me.ComboBox37.Text = "Dead Zone Limit Function"
        '
        'ComboBox38
        '
        Me.ComboBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox38.Location = New System.Drawing.Point(11, 101)
        Me.ComboBox38.Name = "ComboBox38"
        Me.ComboBox38.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox38.TabIndex = 493
        Me.ComboBox38.Text = "Below Lower Limit Function"
        '
        'AD7
        '
        Me.AD7.Location = New System.Drawing.Point(128, 21)
        Me.AD7.Maximum = 255
        Me.AD7.Name = "AD7"
        Me.AD7.Size = New System.Drawing.Size(270, 20)
        Me.AD7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD7.TabIndex = 0
        '
        'ADT7
        '
        Me.ADT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT7.Location = New System.Drawing.Point(404, 24)
        Me.ADT7.Name = "ADT7"
        Me.ADT7.Size = New System.Drawing.Size(83, 20)
        Me.ADT7.TabIndex = 271
        Me.ADT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox39
        '
        Me.ComboBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox39.Location = New System.Drawing.Point(11, 20)
        Me.ComboBox39.Name = "ComboBox39"
        Me.ComboBox39.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox39.TabIndex = 483
        Me.ComboBox39.Text = "Limiter is Inactive"
        '
        'ComboBox40
        '
        Me.ComboBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox40.Location = New System.Drawing.Point(11, 74)
        Me.ComboBox40.Name = "ComboBox40"
        Me.ComboBox40.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox40.TabIndex = 484
        Me.ComboBox40.Text = "Below Lower Limit Function"
        '
        'ComboBox41
        '
        Me.ComboBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox41.Location = New System.Drawing.Point(176, 73)
        Me.ComboBox41.Name = "ComboBox41"
        Me.ComboBox41.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox41.TabIndex = 485
        Me.ComboBox41.Text = "Dead Zone Limit Function"
        '
        'ComboBox42
        '
        Me.ComboBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox42.Location = New System.Drawing.Point(327, 74)
        Me.ComboBox42.Name = "ComboBox42"
        Me.ComboBox42.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox42.TabIndex = 486
        Me.ComboBox42.Text = "Above Upper Limit Function"
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(102, 48)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(68, 20)
        Me.TextBox21.TabIndex = 487
        Me.TextBox21.Text = "255"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(253, 48)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(69, 20)
        Me.TextBox22.TabIndex = 488
        Me.TextBox22.Text = "255-255"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(425, 48)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(62, 20)
        Me.TextBox23.TabIndex = 489
        Me.TextBox23.Text = "255"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(36, 49)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 15)
        Me.Label20.TabIndex = 490
        Me.Label20.Text = "Low Limit"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(348, 49)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(71, 15)
        Me.Label21.TabIndex = 492
        Me.Label21.Text = "Upper Limit"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(179, 49)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 15)
        Me.Label22.TabIndex = 491
        Me.Label22.Text = "Dead Zone"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ComboBox43)
        Me.GroupBox9.Controls.Add(Me.ComboBox44)
        Me.GroupBox9.Controls.Add(Me.ComboBox45)
        Me.GroupBox9.Controls.Add(Me.AD6)
        Me.GroupBox9.Controls.Add(Me.ADT6)
        Me.GroupBox9.Controls.Add(Me.ComboBox46)
        Me.GroupBox9.Controls.Add(Me.ComboBox47)
        Me.GroupBox9.Controls.Add(Me.ComboBox48)
        Me.GroupBox9.Controls.Add(Me.ComboBox49)
        Me.GroupBox9.Controls.Add(Me.TextBox25)
        Me.GroupBox9.Controls.Add(Me.TextBox26)
        Me.GroupBox9.Controls.Add(Me.TextBox27)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.Label24)
        Me.GroupBox9.Controls.Add(Me.Label25)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
