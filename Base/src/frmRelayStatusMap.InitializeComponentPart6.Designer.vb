Partial Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.GroupBox6.Size = New System.Drawing.Size(200, 348)
        Me.GroupBox6.TabIndex = 1135
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Fusion Status"
        '
        'RSSI_Text
        '
        Me.RSSI_Text.BackColor = System.Drawing.Color.White
        Me.RSSI_Text.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RSSI_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RSSI_Text.Location = New System.Drawing.Point(160, 326)
        Me.RSSI_Text.Name = "RSSI_Text"
        Me.RSSI_Text.Size = New System.Drawing.Size(35, 16)
        Me.RSSI_Text.TabIndex = 1138
        Me.RSSI_Text.Tag = "1"
        Me.RSSI_Text.Text = "255"
        Me.RSSI_Text.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(5, 306)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(165, 19)
        Me.Label27.TabIndex = 1137
        Me.Label27.Text = "Remote Access Signal Strength:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RSSI
        '
        Me.RSSI.Location = New System.Drawing.Point(5, 326)
        Me.RSSI.Maximum = 255
        Me.RSSI.Name = "RSSI"
        Me.RSSI.Size = New System.Drawing.Size(152, 17)
        Me.RSSI.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.RSSI.TabIndex = 1136
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(46, 267)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(51, 29)
        Me.Label47.TabIndex = 1035
        Me.Label47.Text = "API Only"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(46, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 29)
        Me.Label11.TabIndex = 1021
        Me.Label11.Text = "E3C Enabled"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Flag8
        '
        Me.Flag8.BackColor = System.Drawing.Color.White
        Me.Flag8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Flag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag8.Location = New System.Drawing.Point(16, 267)
        Me.Flag8.Name = "Flag8"
        Me.Flag8.Size = New System.Drawing.Size(23, 29)
        Me.Flag8.TabIndex = 1034
        Me.Flag8.Tag = "1"
        Me.Flag8.Text = "0"
        Me.Flag8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Flag1
        '
        Me.Flag1.BackColor = System.Drawing.Color.White
        Me.Flag1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Flag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag1.Location = New System.Drawing.Point(16, 23)
        Me.Flag1.Name = "Flag1"
        Me.Flag1.Size = New System.Drawing.Size(23, 29)
        Me.Flag1.TabIndex = 988
        Me.Flag1.Tag = "1"
        Me.Flag1.Text = "0"
        Me.Flag1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Flag2
        '
        Me.Flag2.BackColor = System.Drawing.Color.White
        Me.Flag2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Flag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag2.Location = New System.Drawing.Point(16, 58)
        Me.Flag2.Name = "Flag2"
        Me.Flag2.Size = New System.Drawing.Size(23, 29)
        Me.Flag2.TabIndex = 1022
        Me.Flag2.Tag = "1"
        Me.Flag2.Text = "0"
        Me.Flag2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(46, 232)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(149, 29)
        Me.Label88.TabIndex = 1033
        Me.Label88.Text = "Hardware Power-Up Mode"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(46, 58)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(111, 29)
        Me.Label15.TabIndex = 1023
        Me.Label15.Text = "Ixbelio Enabled"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(46, 93)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(76, 29)
        Me.Label23.TabIndex = 1025
        Me.Label23.Text = "Holiday Mode"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Flag7
        '
        Me.Flag7.BackColor = System.Drawing.Color.White
        Me.Flag7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Flag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag7.Location = New System.Drawing.Point(16, 232)
        Me.Flag7.Name = "Flag7"
        Me.Flag7.Size = New System.Drawing.Size(23, 29)
        Me.Flag7.TabIndex = 1032
        Me.Flag7.Tag = "1"
        Me.Flag7.Text = "0"
        Me.Flag7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Flag3
        '
        Me.Flag3.BackColor = System.Drawing.Color.White
        Me.Flag3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Flag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag3.Location = New System.Drawing.Point(16, 93)
        Me.Flag3.Name = "Flag3"
        Me.Flag3.Size = New System.Drawing.Size(23, 29)
        Me.Flag3.TabIndex = 1024
        Me.Flag3.Tag = "1"
        Me.Flag3.Text = "0"
        Me.Flag3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Flag4
        '
        Me.Flag4.BackColor = System.Drawing.Color.White
        Me.Flag4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Flag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag4.Location = New System.Drawing.Point(16, 128)
        Me.Flag4.Name = "Flag4"
        Me.Flag4.Size = New System.Drawing.Size(23, 29)
        Me.Flag4.TabIndex = 1026
        Me.Flag4.Tag = "1"
        Me.Flag4.Text = "0"
        Me.Flag4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(46, 128)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(111, 29)
        Me.Label39.TabIndex = 1027
        Me.Label39.Text = "Reactor Enabled"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(46, 198)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(149, 29)
        Me.Label19.TabIndex = 1031
        Me.Label19.Text = "Remote Access Capable"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(46, 162)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(136, 29)
        Me.Label31.TabIndex = 1029
        Me.Label31.Text = "Remote Access Enabled"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Flag5
        '
        Me.Flag5.BackColor = System.Drawing.Color.White
        Me.Flag5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Flag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag5.Location = New System.Drawing.Point(16, 162)
        Me.Flag5.Name = "Flag5"
        Me.Flag5.Size = New System.Drawing.Size(23, 29)
        Me.Flag5.TabIndex = 1028
        Me.Flag5.Tag = "1"
        Me.Flag5.Text = "0"
        Me.Flag5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Flag6
        '
        Me.Flag6.BackColor = System.Drawing.Color.White
        Me.Flag6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Flag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag6.Location = New System.Drawing.Point(16, 197)
        Me.Flag6.Name = "Flag6"
        Me.Flag6.Size = New System.Drawing.Size(23, 29)
        Me.Flag6.TabIndex = 1030
        Me.Flag6.Tag = "1"
        Me.Flag6.Text = "0"
        Me.Flag6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmRelayStatusMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 635)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.MaskOR_Off)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OverrideController)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.IxbelioOn)
        Me.Controls.Add(Me.MaskAND_Off)
        Me.Controls.Add(Me.MaskAND_On)
        Me.Controls.Add(Me.MaskOR_On)
        Me.Controls.Add(Me.ReactorOn)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ProXROn)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.IxbelioControlled)
        Me.Controls.Add(Me.ProXRControlled)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ReactorControlled)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRelayStatusMap"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Relay Status and Usage Map"
        Me.GiveControl.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
