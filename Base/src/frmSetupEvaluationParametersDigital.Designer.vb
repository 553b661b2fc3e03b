<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupEvaluationParametersDigital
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Source = New System.Windows.Forms.TextBox() With {.Name = "Source", .Location = New System.Drawing.Point(12, 12), .Width = 570, .ReadOnly = True}
        Me.GroupBox2 = New System.Windows.Forms.GroupBox() With {.Name = "GroupBox2", .Location = New System.Drawing.Point(12, 40), .Size = New System.Drawing.Size(180, 45), .Text = "Evaluator"}
        Me.EvalON = New System.Windows.Forms.RadioButton() With {.Name = "EvalON", .Location = New System.Drawing.Point(10, 18), .Width = 70, .Text = "On"}
        Me.EvalOFF = New System.Windows.Forms.RadioButton() With {.Name = "EvalOFF", .Location = New System.Drawing.Point(90, 18), .Width = 70, .Text = "Off"}
        Me.GroupBox1 = New System.Windows.Forms.GroupBox() With {.Name = "GroupBox1", .Location = New System.Drawing.Point(200, 40), .Size = New System.Drawing.Size(382, 45), .Text = "Interpretation Method"}
        Me.InterpretationMethod = New System.Windows.Forms.ComboBox() With {.Name = "InterpretationMethod", .Location = New System.Drawing.Point(8, 17), .Width = 366}
        Me.Label9 = New System.Windows.Forms.Label() With {.Name = "Label9", .Location = New System.Drawing.Point(12, 96), .AutoSize = True, .Text = "Value"}
        Me.TextBox1 = New System.Windows.Forms.TextBox() With {.Name = "TextBox1", .Location = New System.Drawing.Point(60, 92), .Width = 60, .ReadOnly = True}
        Me.Sets = New System.Windows.Forms.GroupBox() With {.Name = "Sets", .Location = New System.Drawing.Point(12, 120), .Size = New System.Drawing.Size(570, 250), .Text = "Events"}
        Me.Label18 = New System.Windows.Forms.Label() With {.Name = "Label18", .Location = New System.Drawing.Point(8, 20), .AutoSize = True, .Text = "General Events"}
        Me.GEA1 = New System.Windows.Forms.ComboBox() With {.Name = "GEA1", .Location = New System.Drawing.Point(8, 40), .Width = 250}
        Me.GEA2 = New System.Windows.Forms.ComboBox() With {.Name = "GEA2", .Location = New System.Drawing.Point(8, 67), .Width = 250}
        Me.GEA3 = New System.Windows.Forms.ComboBox() With {.Name = "GEA3", .Location = New System.Drawing.Point(8, 94), .Width = 250}
        Me.GEA4 = New System.Windows.Forms.ComboBox() With {.Name = "GEA4", .Location = New System.Drawing.Point(8, 121), .Width = 250}
        Me.Label1 = New System.Windows.Forms.Label() With {.Name = "Label1", .Location = New System.Drawing.Point(280, 20), .AutoSize = True, .Text = "Bit 0 On"}
        Me.B0L = New System.Windows.Forms.Label() With {.Name = "B0L", .Location = New System.Drawing.Point(335, 20), .AutoSize = True, .Text = "0"}
        Me.EventBG1_ON_B0 = New System.Windows.Forms.ComboBox() With {.Name = "EventBG1_ON_B0", .Location = New System.Drawing.Point(355, 17), .Width = 205}
        Me.Label2 = New System.Windows.Forms.Label() With {.Name = "Label2", .Location = New System.Drawing.Point(280, 47), .AutoSize = True, .Text = "Bit 1 On"}
        Me.B1L = New System.Windows.Forms.Label() With {.Name = "B1L", .Location = New System.Drawing.Point(335, 47), .AutoSize = True, .Text = "0"}
        Me.EventBG1_ON_B1 = New System.Windows.Forms.ComboBox() With {.Name = "EventBG1_ON_B1", .Location = New System.Drawing.Point(355, 44), .Width = 205}
        Me.Label3 = New System.Windows.Forms.Label() With {.Name = "Label3", .Location = New System.Drawing.Point(280, 74), .AutoSize = True, .Text = "Bit 2 On"}
        Me.B2L = New System.Windows.Forms.Label() With {.Name = "B2L", .Location = New System.Drawing.Point(335, 74), .AutoSize = True, .Text = "0"}
        Me.EventBG1_ON_B2 = New System.Windows.Forms.ComboBox() With {.Name = "EventBG1_ON_B2", .Location = New System.Drawing.Point(355, 71), .Width = 205}
        Me.Label4 = New System.Windows.Forms.Label() With {.Name = "Label4", .Location = New System.Drawing.Point(280, 101), .AutoSize = True, .Text = "Bit 3 On"}
        Me.B3L = New System.Windows.Forms.Label() With {.Name = "B3L", .Location = New System.Drawing.Point(335, 101), .AutoSize = True, .Text = "0"}
        Me.EventBG1_ON_B3 = New System.Windows.Forms.ComboBox() With {.Name = "EventBG1_ON_B3", .Location = New System.Drawing.Point(355, 98), .Width = 205}
        Me.Label5 = New System.Windows.Forms.Label() With {.Name = "Label5", .Location = New System.Drawing.Point(280, 128), .AutoSize = True, .Text = "Bit 4 On"}
        Me.B4L = New System.Windows.Forms.Label() With {.Name = "B4L", .Location = New System.Drawing.Point(335, 128), .AutoSize = True, .Text = "0"}
        Me.EventBG1_ON_B4 = New System.Windows.Forms.ComboBox() With {.Name = "EventBG1_ON_B4", .Location = New System.Drawing.Point(355, 125), .Width = 205}
        Me.Label6 = New System.Windows.Forms.Label() With {.Name = "Label6", .Location = New System.Drawing.Point(280, 155), .AutoSize = True, .Text = "Bit 5 On"}
        Me.B5L = New System.Windows.Forms.Label() With {.Name = "B5L", .Location = New System.Drawing.Point(335, 155), .AutoSize = True, .Text = "0"}
        Me.EventBG1_ON_B5 = New System.Windows.Forms.ComboBox() With {.Name = "EventBG1_ON_B5", .Location = New System.Drawing.Point(355, 152), .Width = 205}
        Me.Label7 = New System.Windows.Forms.Label() With {.Name = "Label7", .Location = New System.Drawing.Point(280, 182), .AutoSize = True, .Text = "Bit 6 On"}
        Me.B6L = New System.Windows.Forms.Label() With {.Name = "B6L", .Location = New System.Drawing.Point(335, 182), .AutoSize = True, .Text = "0"}
        Me.EventBG1_ON_B6 = New System.Windows.Forms.ComboBox() With {.Name = "EventBG1_ON_B6", .Location = New System.Drawing.Point(355, 179), .Width = 205}
        Me.Label8 = New System.Windows.Forms.Label() With {.Name = "Label8", .Location = New System.Drawing.Point(280, 209), .AutoSize = True, .Text = "Bit 7 On"}
        Me.B7L = New System.Windows.Forms.Label() With {.Name = "B7L", .Location = New System.Drawing.Point(335, 209), .AutoSize = True, .Text = "0"}
        Me.EventBG1_ON_B7 = New System.Windows.Forms.ComboBox() With {.Name = "EventBG1_ON_B7", .Location = New System.Drawing.Point(355, 206), .Width = 205}
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components) With {.Interval = 500}
        Me.InterpretationMethod.Items.AddRange(New Object() {"8-Bit Analog with Data Smoothing", "16-Bit Analog MSB/LSB with Data Smoothing", "16-Bit Analog LSB/MSB with Data Smoothing", "8-Bit Analog with NO Data Smoothing (Real Time)", "16-Bit Analog MSB/LSB with NO Data Smoothing (Real Time)", "16-Bit Analog LSB/MSB with NO Data Smoothing (Real Time)", "8-Bit Digital", "8-Bit Digital Reverse Bit Order", "16-Bit Analog MSB/LSB with NO Smoothing Exclude 0 (SONAR)", "16-Bit Analog MSB/LSB with Smoothing Exclude 0 (SONAR)", "8-Bit Digital Using Byte 1 of Sensor Result Value", "8-Bit Digital Using Byte 2 of Sensor Result Value", "8-Bit Digital Using Byte 3 of Sensor Result Value", "8-Bit Digital Using Byte 4 of Sensor Result Value", "8-Bit Analog Using Byte 1 of Sensor Result Value", "8-Bit Analog Using Byte 2 of Sensor Result Value", "8-Bit Analog Using Byte 3 of Sensor Result Value", "8-Bit Analog Using Byte 4 of Sensor Result Value"})
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.EvalON, Me.EvalOFF})
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.InterpretationMethod})
        Me.Sets.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label18, Me.GEA1, Me.GEA2, Me.GEA3, Me.GEA4, Me.Label1, Me.B0L, Me.EventBG1_ON_B0, Me.Label2, Me.B1L, Me.EventBG1_ON_B1, Me.Label3, Me.B2L, Me.EventBG1_ON_B2, Me.Label4, Me.B3L, Me.EventBG1_ON_B3, Me.Label5, Me.B4L, Me.EventBG1_ON_B4, Me.Label6, Me.B5L, Me.EventBG1_ON_B5, Me.Label7, Me.B6L, Me.EventBG1_ON_B6, Me.Label8, Me.B7L, Me.EventBG1_ON_B7})
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Source, Me.GroupBox2, Me.GroupBox1, Me.Label9, Me.TextBox1, Me.Sets})
        Me.ClientSize = New System.Drawing.Size(594, 382)
        Me.Name = "frmSetupEvaluationParametersDigital"
        Me.Text = "Fusion Reactor: Setup Evaluation Parameters: (Evaluate Digital Sensor Data)"
    End Sub
    Friend WithEvents Source As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EvalON As System.Windows.Forms.RadioButton
    Friend WithEvents EvalOFF As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents InterpretationMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Sets As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GEA1 As System.Windows.Forms.ComboBox
    Friend WithEvents GEA2 As System.Windows.Forms.ComboBox
    Friend WithEvents GEA3 As System.Windows.Forms.ComboBox
    Friend WithEvents GEA4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents B0L As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B0 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents B1L As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents B2L As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents B3L As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents B4L As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents B5L As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents B6L As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents B7L As System.Windows.Forms.Label
    Friend WithEvents EventBG1_ON_B7 As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
