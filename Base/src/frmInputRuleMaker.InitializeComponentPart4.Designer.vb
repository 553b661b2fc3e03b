Partial Class frmInputRuleMaker
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.GroupBox9.Location = New System.Drawing.Point(518, 151)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(500, 133)
        Me.GroupBox9.TabIndex = 513
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Analog Input 6 Limiter"
        '
        'ComboBox43
        '
        Me.ComboBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox43.Location = New System.Drawing.Point(327, 100)
        Me.ComboBox43.Name = "ComboBox43"
        Me.ComboBox43.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox43.TabIndex = 495
        Me.ComboBox43.Text = "Above Upper Limit Function"
        '
        'ComboBox44
        '
        Me.ComboBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox44.Location = New System.Drawing.Point(176, 100)
        Me.ComboBox44.Name = "ComboBox44"
        Me.ComboBox44.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox44.TabIndex = 494
        Me.ComboBox44.Text = "Dead Zone Limit Function"
        '
        'ComboBox45
        '
        Me.ComboBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox45.Location = New System.Drawing.Point(11, 101)
        Me.ComboBox45.Name = "ComboBox45"
        Me.ComboBox45.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox45.TabIndex = 493
        Me.ComboBox45.Text = "Below Lower Limit Function"
        '
        'AD6
        '
        Me.AD6.Location = New System.Drawing.Point(128, 21)
        Me.AD6.Maximum = 255
        Me.AD6.Name = "AD6"
        Me.AD6.Size = New System.Drawing.Size(270, 20)
        Me.AD6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD6.TabIndex = 0
        '
        'ADT6
        '
        Me.ADT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT6.Location = New System.Drawing.Point(404, 24)
        Me.ADT6.Name = "ADT6"
        Me.ADT6.Size = New System.Drawing.Size(83, 20)
        Me.ADT6.TabIndex = 271
        Me.ADT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox46
        '
        Me.ComboBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox46.Location = New System.Drawing.Point(11, 20)
        Me.ComboBox46.Name = "ComboBox46"
        Me.ComboBox46.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox46.TabIndex = 483
        Me.ComboBox46.Text = "Limiter is Inactive"
        '
        'ComboBox47
        '
        Me.ComboBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox47.Location = New System.Drawing.Point(11, 74)
        Me.ComboBox47.Name = "ComboBox47"
        Me.ComboBox47.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox47.TabIndex = 484
        Me.ComboBox47.Text = "Below Lower Limit Function"
        '
        'ComboBox48
        '
        Me.ComboBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox48.Location = New System.Drawing.Point(176, 73)
        Me.ComboBox48.Name = "ComboBox48"
        Me.ComboBox48.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox48.TabIndex = 485
        Me.ComboBox48.Text = "Dead Zone Limit Function"
        '
        'ComboBox49
        '
        Me.ComboBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox49.FormattingEnabled = True
        Me.ComboBox49.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox49.Location = New System.Drawing.Point(327, 74)
        Me.ComboBox49.Name = "ComboBox49"
        Me.ComboBox49.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox49.TabIndex = 486
        Me.ComboBox49.Text = "Above Upper Limit Function"
        '
        'TextBox25
        '
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(102, 48)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(68, 20)
        Me.TextBox25.TabIndex = 487
        Me.TextBox25.Text = "255"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(253, 48)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(69, 20)
        Me.TextBox26.TabIndex = 488
        Me.TextBox26.Text = "255-255"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(425, 48)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(62, 20)
        Me.TextBox27.TabIndex = 489
        Me.TextBox27.Text = "255"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(36, 49)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 15)
        Me.Label23.TabIndex = 490
        Me.Label23.Text = "Low Limit"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(348, 49)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 15)
        Me.Label24.TabIndex = 492
        Me.Label24.Text = "Upper Limit"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(179, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 15)
        Me.Label25.TabIndex = 491
        Me.Label25.Text = "Dead Zone"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox50)
        Me.GroupBox10.Controls.Add(Me.ComboBox51)
        Me.GroupBox10.Controls.Add(Me.ComboBox52)
        Me.GroupBox10.Controls.Add(Me.AD5)
        Me.GroupBox10.Controls.Add(Me.ADT5)
        Me.GroupBox10.Controls.Add(Me.ComboBox53)
        Me.GroupBox10.Controls.Add(Me.ComboBox54)
        Me.GroupBox10.Controls.Add(Me.ComboBox55)
        Me.GroupBox10.Controls.Add(Me.ComboBox56)
        Me.GroupBox10.Controls.Add(Me.TextBox29)
        Me.GroupBox10.Controls.Add(Me.TextBox30)
        Me.GroupBox10.Controls.Add(Me.TextBox31)
        Me.GroupBox10.Controls.Add(Me.Label26)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(518, 12)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(500, 133)
        Me.GroupBox10.TabIndex = 512
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Analog Input 5 Limiter"
        '
        'ComboBox50
        '
        Me.ComboBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox50.FormattingEnabled = True
        Me.ComboBox50.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox50.Location = New System.Drawing.Point(327, 100)
        Me.ComboBox50.Name = "ComboBox50"
        Me.ComboBox50.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox50.TabIndex = 495
        Me.ComboBox50.Text = "Above Upper Limit Function"
        '
        'ComboBox51
        '
        Me.ComboBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox51.FormattingEnabled = True
        Me.ComboBox51.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox51.Location = New System.Drawing.Point(176, 100)
        Me.ComboBox51.Name = "ComboBox51"
        Me.ComboBox51.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox51.TabIndex = 494
        Me.ComboBox51.Text = "Dead Zone Limit Function"
        '
        'ComboBox52
        '
        Me.ComboBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox52.FormattingEnabled = True
        Me.ComboBox52.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox52.Location = New System.Drawing.Point(11, 101)
        Me.ComboBox52.Name = "ComboBox52"
        Me.ComboBox52.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox52.TabIndex = 493
        Me.ComboBox52.Text = "Below Lower Limit Function"
        '
        'AD5
        '
        Me.AD5.Location = New System.Drawing.Point(128, 21)
        Me.AD5.Maximum = 255
        Me.AD5.Name = "AD5"
        Me.AD5.Size = New System.Drawing.Size(270, 20)
        Me.AD5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.AD5.TabIndex = 0
        '
        'ADT5
        '
        Me.ADT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADT5.Location = New System.Drawing.Point(404, 24)
        Me.ADT5.Name = "ADT5"
        Me.ADT5.Size = New System.Drawing.Size(83, 20)
        Me.ADT5.TabIndex = 271
        Me.ADT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBox53
        '
        Me.ComboBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox53.FormattingEnabled = True
        Me.ComboBox53.Items.AddRange(New Object() {"Limiter is Inactive", "Single Limit", "Dual Limit"})
        Me.ComboBox53.Location = New System.Drawing.Point(11, 20)
        Me.ComboBox53.Name = "ComboBox53"
        Me.ComboBox53.Size = New System.Drawing.Size(111, 21)
        Me.ComboBox53.TabIndex = 483
        Me.ComboBox53.Text = "Limiter is Inactive"
        '
        'ComboBox54
        '
        Me.ComboBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox54.FormattingEnabled = True
        Me.ComboBox54.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox54.Location = New System.Drawing.Point(11, 74)
        Me.ComboBox54.Name = "ComboBox54"
        Me.ComboBox54.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox54.TabIndex = 484
        Me.ComboBox54.Text = "Below Lower Limit Function"
        '
        'ComboBox55
        '
        Me.ComboBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox55.FormattingEnabled = True
        Me.ComboBox55.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox55.Location = New System.Drawing.Point(176, 73)
        Me.ComboBox55.Name = "ComboBox55"
        Me.ComboBox55.Size = New System.Drawing.Size(146, 21)
        Me.ComboBox55.TabIndex = 485
        Me.ComboBox55.Text = "Dead Zone Limit Function"
        '
        'ComboBox56
        '
        Me.ComboBox56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox56.FormattingEnabled = True
        Me.ComboBox56.Items.AddRange(New Object() {"No Function", "Activate Relay 1", "Activate Relay 2", "Activate Relay 3", "Activate Relay 4", "Activate Relay 5", "Activate Relay 6", "Activate Relay 7", "Activate Relay 8", "Activate Relay 9", "Activate Relay 10", "Activate Relay 11", "Activate Relay 12", "Activate Relay 13", "Activate Relay 14", "Activate Relay 15", "Activate Relay 16", "Activate Relay 17", "Activate Relay 18", "Activate Relay 19", "Activate Relay 20", "Activate Relay 21", "Activate Relay 22", "Activate Relay 23", "Activate Relay 24", "Activate Relay 25", "Activate Relay 26", "Activate Relay 27", "Activate Relay 28", "Activate Relay 29", "Activate Relay 30", "Activate Relay 31", "Activate Relay 32", "Deactivate Relay 1", "Deactivate Relay 2", "Deactivate Relay 3", "Deactivate Relay 4", "Deactivate Relay 5", "Deactivate Relay 6", "Deactivate Relay 7", "Deactivate Relay 8", "Deactivate Relay 9", "Deactivate Relay 10", "Deactivate Relay 11", "Deactivate Relay 12", "Deactivate Relay 13", "Deactivate Relay 14", "Deactivate Relay 15", "Deactivate Relay 16", "Deactivate Relay 17", "Deactivate Relay 18", "Deactivate Relay 19", "Deactivate Relay 20", "Deactivate Relay 21", "Deactivate Relay 22", "Deactivate Relay 23", "Deactivate Relay 24", "Deactivate Relay 25", "Deactivate Relay 26", "Deactivate Relay 27", "Deactivate Relay 28", "Deactivate Relay 29", "Deactivate Relay 30", "Deactivate Relay 31", "Deactivate Relay 32"})
        Me.ComboBox56.Location = New System.Drawing.Point(327, 74)
        Me.ComboBox56.Name = "ComboBox56"
        Me.ComboBox56.Size = New System.Drawing.Size(160, 21)
        Me.ComboBox56.TabIndex = 486
        Me.ComboBox56.Text = "Above Upper Limit Function"
        '
        'TextBox29
        '
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(102, 48)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(68, 20)
        Me.TextBox29.TabIndex = 487
        Me.TextBox29.Text = "255"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(253, 48)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(69, 20)
        Me.TextBox30.TabIndex = 488
        Me.TextBox30.Text = "255-255"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(425, 48)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(62, 20)
        Me.TextBox31.TabIndex = 489
        Me.TextBox31.Text = "255"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(36, 49)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 15)
        Me.Label26.TabIndex = 490
        Me.Label26.Text = "Low Limit"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(348, 49)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(71, 15)
        Me.Label27.TabIndex = 492
        Me.Label27.Text = "Upper Limit"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(179, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 15)
        Me.Label28.TabIndex = 491
        Me.Label28.Text = "Dead Zone"
        '
        'frmAD8Limits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1026, 602)
        Me.Controls.Add(Me.SaveLimiters)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.LoadLimiters)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Name = "frmAD8Limits"
        Me.Text = "AD8 Simple Limiters Control Panel"
        Me.Res.ResumeLayout(False)
        Me.Res.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
