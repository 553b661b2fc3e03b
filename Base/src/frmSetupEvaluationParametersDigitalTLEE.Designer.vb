Partial Class frmSetupEvaluationParametersDigitalTLEE

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel() With {.Location = New System.Drawing.Point(12, 8), .AutoSize = True, .Text = "Quick Start Guide"}
        Me.Source = New System.Windows.Forms.TextBox() With {.Location = New System.Drawing.Point(12, 28), .Width = 560, .ReadOnly = True}
        Me.GroupBox2 = New System.Windows.Forms.GroupBox() With {.Location = New System.Drawing.Point(12, 56), .Size = New System.Drawing.Size(180, 45), .Text = "Evaluator"}
        Me.EvalON = New System.Windows.Forms.RadioButton() With {.Location = New System.Drawing.Point(10, 18), .Width = 70, .Text = "On"}
        Me.EvalOFF = New System.Windows.Forms.RadioButton() With {.Location = New System.Drawing.Point(90, 18), .Width = 70, .Text = "Off"}
        Me.GroupBox1 = New System.Windows.Forms.GroupBox() With {.Location = New System.Drawing.Point(200, 56), .Size = New System.Drawing.Size(380, 45), .Text = "Interpretation Method"}
        Me.InterpretationMethod = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(8, 17), .Width = 364}
        Me.GroupBox3 = New System.Windows.Forms.GroupBox() With {.Location = New System.Drawing.Point(590, 56), .Size = New System.Drawing.Size(200, 45), .Text = "Translator"}
        Me.Translator = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(8, 17), .Width = 184}
        Me.Label12 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(12, 128), .AutoSize = True, .Text = "Value"}
        Me.TextBox1 = New System.Windows.Forms.TextBox() With {.Location = New System.Drawing.Point(60, 125), .Width = 50, .ReadOnly = True}
        Me.B7 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(130, 128), .AutoSize = True, .Text = "Bits"}
        Me.Label1 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(170, 108), .AutoSize = True, .Text = "7"}
        Me.B7L = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(170, 128), .AutoSize = True, .Text = "0"}
        Me.Label2 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(190, 108), .AutoSize = True, .Text = "6"}
        Me.B6L = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(190, 128), .AutoSize = True, .Text = "0"}
        Me.Label3 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(210, 108), .AutoSize = True, .Text = "5"}
        Me.B5L = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(210, 128), .AutoSize = True, .Text = "0"}
        Me.Label4 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(230, 108), .AutoSize = True, .Text = "4"}
        Me.B4L = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(230, 128), .AutoSize = True, .Text = "0"}
        Me.Label5 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(250, 108), .AutoSize = True, .Text = "3"}
        Me.B3L = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(250, 128), .AutoSize = True, .Text = "0"}
        Me.Label6 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(270, 108), .AutoSize = True, .Text = "2"}
        Me.B2L = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(270, 128), .AutoSize = True, .Text = "0"}
        Me.Label7 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(290, 108), .AutoSize = True, .Text = "1"}
        Me.B1L = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(290, 128), .AutoSize = True, .Text = "0"}
        Me.Label8 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(310, 108), .AutoSize = True, .Text = "0"}
        Me.B0L = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(310, 128), .AutoSize = True, .Text = "0"}
        Me.Sets = New System.Windows.Forms.GroupBox() With {.Location = New System.Drawing.Point(12, 150), .Size = New System.Drawing.Size(480, 150), .Text = "General and Match Events"}
        Me.Label18 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 20), .AutoSize = True, .Text = "General Events"}
        Me.Label28 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(230, 20), .AutoSize = True, .Text = "Match Value"}
        Me.Label29 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(350, 20), .AutoSize = True, .Text = "Event on Match"}
        Me.GEA1 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(8, 40), .Width = 210}
        Me.MatchValue1 = New System.Windows.Forms.NumericUpDown() With {.Location = New System.Drawing.Point(230, 40), .Width = 50, .Maximum = 255}
        Me.Bin1 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(285, 43), .AutoSize = True, .Text = "00000000"}
        Me.GEB1 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(350, 40), .Width = 120}
        Me.GEA2 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(8, 67), .Width = 210}
        Me.MatchValue2 = New System.Windows.Forms.NumericUpDown() With {.Location = New System.Drawing.Point(230, 67), .Width = 50, .Maximum = 255}
        Me.Bin2 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(285, 70), .AutoSize = True, .Text = "00000000"}
        Me.GEB2 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(350, 67), .Width = 120}
        Me.GEA3 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(8, 94), .Width = 210}
        Me.MatchValue3 = New System.Windows.Forms.NumericUpDown() With {.Location = New System.Drawing.Point(230, 94), .Width = 50, .Maximum = 255}
        Me.Bin3 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(285, 97), .AutoSize = True, .Text = "00000000"}
        Me.GEB3 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(350, 94), .Width = 120}
        Me.GEA4 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(8, 121), .Width = 210}
        Me.MatchValue4 = New System.Windows.Forms.NumericUpDown() With {.Location = New System.Drawing.Point(230, 121), .Width = 50, .Maximum = 255}
        Me.Bin4 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(285, 124), .AutoSize = True, .Text = "00000000"}
        Me.GEB4 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(350, 121), .Width = 120}
        Me.Sets2 = New System.Windows.Forms.GroupBox() With {.Location = New System.Drawing.Point(500, 150), .Size = New System.Drawing.Size(480, 265), .Text = "Bit Group 1"}
        Me.Label10 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(60, 20), .AutoSize = True, .Text = "Events When the Bit Turns ON"}
        Me.Label11 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(270, 20), .AutoSize = True, .Text = "Events When the Bit Turns OFF"}
        Me.Label26 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 43), .AutoSize = True, .Text = "Bit 0"}
        Me.EventBG1_ON_B0 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 40), .Width = 200}
        Me.EventBG1_OFF_B0 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 40), .Width = 200}
        Me.Label25 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 70), .AutoSize = True, .Text = "Bit 1"}
        Me.EventBG1_ON_B1 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 67), .Width = 200}
        Me.EventBG1_OFF_B1 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 67), .Width = 200}
        Me.Label24 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 97), .AutoSize = True, .Text = "Bit 2"}
        Me.EventBG1_ON_B2 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 94), .Width = 200}
        Me.EventBG1_OFF_B2 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 94), .Width = 200}
        Me.Label23 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 124), .AutoSize = True, .Text = "Bit 3"}
        Me.EventBG1_ON_B3 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 121), .Width = 200}
        Me.EventBG1_OFF_B3 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 121), .Width = 200}
        Me.Label22 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 151), .AutoSize = True, .Text = "Bit 4"}
        Me.EventBG1_ON_B4 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 148), .Width = 200}
        Me.EventBG1_OFF_B4 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 148), .Width = 200}
        Me.Label21 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 178), .AutoSize = True, .Text = "Bit 5"}
        Me.EventBG1_ON_B5 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 175), .Width = 200}
        Me.EventBG1_OFF_B5 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 175), .Width = 200}
        Me.Label20 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 205), .AutoSize = True, .Text = "Bit 6"}
        Me.EventBG1_ON_B6 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 202), .Width = 200}
        Me.EventBG1_OFF_B6 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 202), .Width = 200}
        Me.Label19 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 232), .AutoSize = True, .Text = "Bit 7"}
        Me.EventBG1_ON_B7 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 229), .Width = 200}
        Me.EventBG1_OFF_B7 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 229), .Width = 200}
        Me.Sets3 = New System.Windows.Forms.GroupBox() With {.Location = New System.Drawing.Point(12, 310), .Size = New System.Drawing.Size(480, 265), .Text = "Bit Group 2"}
        Me.Label13 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(60, 20), .AutoSize = True, .Text = "Events When the Bit Turns ON"}
        Me.Label14 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(270, 20), .AutoSize = True, .Text = "Events When the Bit Turns OFF"}
        Me.Label30 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 43), .AutoSize = True, .Text = "Bit 0"}
        Me.EventBG2_ON_B0 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 40), .Width = 200}
        Me.EventBG2_OFF_B0 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 40), .Width = 200}
        Me.Label31 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 70), .AutoSize = True, .Text = "Bit 1"}
        Me.EventBG2_ON_B1 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 67), .Width = 200}
        Me.EventBG2_OFF_B1 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 67), .Width = 200}
        Me.Label32 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 97), .AutoSize = True, .Text = "Bit 2"}
        Me.EventBG2_ON_B2 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 94), .Width = 200}
        Me.EventBG2_OFF_B2 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 94), .Width = 200}
        Me.Label33 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 124), .AutoSize = True, .Text = "Bit 3"}
        Me.EventBG2_ON_B3 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 121), .Width = 200}
        Me.EventBG2_OFF_B3 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 121), .Width = 200}
        Me.Label34 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 151), .AutoSize = True, .Text = "Bit 4"}
        Me.EventBG2_ON_B4 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 148), .Width = 200}
        Me.EventBG2_OFF_B4 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 148), .Width = 200}
        Me.Label36 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 178), .AutoSize = True, .Text = "Bit 5"}
        Me.EventBG2_ON_B5 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 175), .Width = 200}
        Me.EventBG2_OFF_B5 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 175), .Width = 200}
        Me.Label38 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 205), .AutoSize = True, .Text = "Bit 6"}
        Me.EventBG2_ON_B6 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 202), .Width = 200}
        Me.EventBG2_OFF_B6 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 202), .Width = 200}
        Me.Label40 = New System.Windows.Forms.Label() With {.Location = New System.Drawing.Point(8, 232), .AutoSize = True, .Text = "Bit 7"}
        Me.EventBG2_ON_B7 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(60, 229), .Width = 200}
        Me.EventBG2_OFF_B7 = New System.Windows.Forms.ComboBox() With {.Location = New System.Drawing.Point(270, 229), .Width = 200}
        Me.Label9 = New System.Windows.Forms.Label() 
        Me.Label15 = New System.Windows.Forms.Label() 
        Me.Label16 = New System.Windows.Forms.Label() 
        Me.Label17 = New System.Windows.Forms.Label() 
        Me.Label27 = New System.Windows.Forms.Label() 
        Me.Label35 = New System.Windows.Forms.Label() 
        Me.Label37 = New System.Windows.Forms.Label() 
        Me.Label39 = New System.Windows.Forms.Label() 
        Me.Label41 = New System.Windows.Forms.Label() 
        Me.Label42 = New System.Windows.Forms.Label() 
        Me.Label43 = New System.Windows.Forms.Label() 
        Me.Label44 = New System.Windows.Forms.Label() 
        Me.Label45 = New System.Windows.Forms.Label() 
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components) With {.Interval = 500}
        Me.InterpretationMethod.Items.AddRange(New Object() {"8-Bit Analog with Data Smoothing", "16-Bit Analog MSB/LSB with Data Smoothing", "16-Bit Analog LSB/MSB with Data Smoothing", "8-Bit Analog with NO Data Smoothing (Real Time)", "16-Bit Analog MSB/LSB with NO Data Smoothing (Real Time)", "16-Bit Analog LSB/MSB with NO Data Smoothing (Real Time)", "8-Bit Digital", "8-Bit Digital Reverse Bit Order", "16-Bit Analog MSB/LSB with NO Smoothing Exclude 0 (SONAR)", "16-Bit Analog MSB/LSB with Smoothing Exclude 0 (SONAR)", "8-Bit Digital Using Byte 1 of Sensor Result Value", "8-Bit Digital Using Byte 2 of Sensor Result Value", "8-Bit Digital Using Byte 3 of Sensor Result Value", "8-Bit Digital Using Byte 4 of Sensor Result Value", "8-Bit Analog Using Byte 1 of Sensor Result Value", "8-Bit Analog Using Byte 2 of Sensor Result Value", "8-Bit Analog Using Byte 3 of Sensor Result Value", "8-Bit Analog Using Byte 4 of Sensor Result Value"})
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.EvalON, Me.EvalOFF})
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.InterpretationMethod})
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Translator})
        Me.Sets.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label18, Me.Label28, Me.Label29, Me.GEA1, Me.MatchValue1, Me.Bin1, Me.GEB1, Me.GEA2, Me.MatchValue2, Me.Bin2, Me.GEB2, Me.GEA3, Me.MatchValue3, Me.Bin3, Me.GEB3, Me.GEA4, Me.MatchValue4, Me.Bin4, Me.GEB4})
        Me.Sets2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.Label11, Me.Label26, Me.EventBG1_ON_B0, Me.EventBG1_OFF_B0, Me.Label25, Me.EventBG1_ON_B1, Me.EventBG1_OFF_B1, Me.Label24, Me.EventBG1_ON_B2, Me.EventBG1_OFF_B2, Me.Label23, Me.EventBG1_ON_B3, Me.EventBG1_OFF_B3, Me.Label22, Me.EventBG1_ON_B4, Me.EventBG1_OFF_B4, Me.Label21, Me.EventBG1_ON_B5, Me.EventBG1_OFF_B5, Me.Label20, Me.EventBG1_ON_B6, Me.EventBG1_OFF_B6, Me.Label19, Me.EventBG1_ON_B7, Me.EventBG1_OFF_B7})
        Me.Sets3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label13, Me.Label14, Me.Label30, Me.EventBG2_ON_B0, Me.EventBG2_OFF_B0, Me.Label31, Me.EventBG2_ON_B1, Me.EventBG2_OFF_B1, Me.Label32, Me.EventBG2_ON_B2, Me.EventBG2_OFF_B2, Me.Label33, Me.EventBG2_ON_B3, Me.EventBG2_OFF_B3, Me.Label34, Me.EventBG2_ON_B4, Me.EventBG2_OFF_B4, Me.Label36, Me.EventBG2_ON_B5, Me.EventBG2_OFF_B5, Me.Label38, Me.EventBG2_ON_B6, Me.EventBG2_OFF_B6, Me.Label40, Me.EventBG2_ON_B7, Me.EventBG2_OFF_B7})
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LinkLabel1, Me.Source, Me.GroupBox2, Me.GroupBox1, Me.GroupBox3, Me.Label12, Me.TextBox1, Me.B7, Me.Label1, Me.B7L, Me.Label2, Me.B6L, Me.Label3, Me.B5L, Me.Label4, Me.B4L, Me.Label5, Me.B3L, Me.Label6, Me.B2L, Me.Label7, Me.B1L, Me.Label8, Me.B0L, Me.Sets, Me.Sets2, Me.Sets3})
        Me.ClientSize = New System.Drawing.Size(992, 587)
        Me.Name = "frmSetupEvaluationParametersDigitalTLEE"
        Me.Text = "Fusion Reactor: Setup Evaluation Parameters: (Evaluate Digital Sensor Data)"
    End Sub

End Class
