<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCMR8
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
        Me.components = New System.ComponentModel.Container
        Me.Raw1 = New System.Windows.Forms.TextBox
        Me.Polarity1 = New System.Windows.Forms.TextBox
        Me.Amps1 = New System.Windows.Forms.TextBox
        Me.PB1 = New System.Windows.Forms.ProgressBar
        Me.Relay1 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Raw2 = New System.Windows.Forms.TextBox
        Me.Polarity2 = New System.Windows.Forms.TextBox
        Me.Amps2 = New System.Windows.Forms.TextBox
        Me.PB2 = New System.Windows.Forms.ProgressBar
        Me.Relay2 = New System.Windows.Forms.Button
        Me.Raw3 = New System.Windows.Forms.TextBox
        Me.Polarity3 = New System.Windows.Forms.TextBox
        Me.Amps3 = New System.Windows.Forms.TextBox
        Me.PB3 = New System.Windows.Forms.ProgressBar
        Me.Relay3 = New System.Windows.Forms.Button
        Me.Raw4 = New System.Windows.Forms.TextBox
        Me.Polarity4 = New System.Windows.Forms.TextBox
        Me.Amps4 = New System.Windows.Forms.TextBox
        Me.PB4 = New System.Windows.Forms.ProgressBar
        Me.Relay4 = New System.Windows.Forms.Button
        Me.Raw5 = New System.Windows.Forms.TextBox
        Me.Polarity5 = New System.Windows.Forms.TextBox
        Me.Amps5 = New System.Windows.Forms.TextBox
        Me.PB5 = New System.Windows.Forms.ProgressBar
        Me.Relay5 = New System.Windows.Forms.Button
        Me.Raw6 = New System.Windows.Forms.TextBox
        Me.Polarity6 = New System.Windows.Forms.TextBox
        Me.Amps6 = New System.Windows.Forms.TextBox
        Me.PB6 = New System.Windows.Forms.ProgressBar
        Me.Relay6 = New System.Windows.Forms.Button
        Me.Raw7 = New System.Windows.Forms.TextBox
        Me.Polarity7 = New System.Windows.Forms.TextBox
        Me.Amps7 = New System.Windows.Forms.TextBox
        Me.PB7 = New System.Windows.Forms.ProgressBar
        Me.Relay7 = New System.Windows.Forms.Button
        Me.Raw8 = New System.Windows.Forms.TextBox
        Me.Polarity8 = New System.Windows.Forms.TextBox
        Me.Amps8 = New System.Windows.Forms.TextBox
        Me.PB8 = New System.Windows.Forms.ProgressBar
        Me.Relay8 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CurrentSensor = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.CTune1 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.CTune2 = New System.Windows.Forms.NumericUpDown
        Me.CTune4 = New System.Windows.Forms.NumericUpDown
        Me.CTune3 = New System.Windows.Forms.NumericUpDown
        Me.CTune6 = New System.Windows.Forms.NumericUpDown
        Me.CTune5 = New System.Windows.Forms.NumericUpDown
        Me.CTune8 = New System.Windows.Forms.NumericUpDown
        Me.CTune7 = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        CType(Me.CTune1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTune2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTune4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTune3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTune6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTune5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTune8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTune7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Raw1
        '
        Me.Raw1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raw1.Location = New System.Drawing.Point(358, 56)
        Me.Raw1.Name = "Raw1"
        Me.Raw1.Size = New System.Drawing.Size(84, 22)
        Me.Raw1.TabIndex = 63
        Me.Raw1.Text = "----"
        Me.Raw1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Polarity1
        '
        Me.Polarity1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polarity1.Location = New System.Drawing.Point(566, 56)
        Me.Polarity1.Name = "Polarity1"
        Me.Polarity1.Size = New System.Drawing.Size(61, 22)
        Me.Polarity1.TabIndex = 60
        Me.Polarity1.Text = "----"
        Me.Polarity1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amps1
        '
        Me.Amps1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amps1.Location = New System.Drawing.Point(448, 56)
        Me.Amps1.Name = "Amps1"
        Me.Amps1.Size = New System.Drawing.Size(112, 22)
        Me.Amps1.TabIndex = 59
        Me.Amps1.Text = "----"
        '
        'PB1
        '
        Me.PB1.Location = New System.Drawing.Point(149, 53)
        Me.PB1.Maximum = 255
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(203, 27)
        Me.PB1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB1.TabIndex = 58
        '
        'Relay1
        '
        Me.Relay1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay1.Location = New System.Drawing.Point(81, 50)
        Me.Relay1.Name = "Relay1"
        Me.Relay1.Size = New System.Drawing.Size(62, 30)
        Me.Relay1.TabIndex = 0
        Me.Relay1.Text = "OFF"
        Me.Relay1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(445, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 28)
        Me.Label2.TabIndex = 73
        Me.Label2.Text = "Estimated Current:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(566, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 33)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Estimated Polarity:"
        '
        'Raw2
        '
        Me.Raw2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raw2.Location = New System.Drawing.Point(358, 102)
        Me.Raw2.Name = "Raw2"
        Me.Raw2.Size = New System.Drawing.Size(84, 22)
        Me.Raw2.TabIndex = 64
        Me.Raw2.Text = "----"
        Me.Raw2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Polarity2
        '
        Me.Polarity2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polarity2.Location = New System.Drawing.Point(566, 102)
        Me.Polarity2.Name = "Polarity2"
        Me.Polarity2.Size = New System.Drawing.Size(61, 22)
        Me.Polarity2.TabIndex = 60
        Me.Polarity2.Text = "----"
        Me.Polarity2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amps2
        '
        Me.Amps2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amps2.Location = New System.Drawing.Point(448, 102)
        Me.Amps2.Name = "Amps2"
        Me.Amps2.Size = New System.Drawing.Size(112, 22)
        Me.Amps2.TabIndex = 59
        Me.Amps2.Text = "----"
        '
        'PB2
        '
        Me.PB2.Location = New System.Drawing.Point(149, 99)
        Me.PB2.Maximum = 255
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(203, 27)
        Me.PB2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB2.TabIndex = 58
        '
        'Relay2
        '
        Me.Relay2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay2.Location = New System.Drawing.Point(81, 96)
        Me.Relay2.Name = "Relay2"
        Me.Relay2.Size = New System.Drawing.Size(62, 30)
        Me.Relay2.TabIndex = 0
        Me.Relay2.Text = "OFF"
        Me.Relay2.UseVisualStyleBackColor = True
        '
        'Raw3
        '
        Me.Raw3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raw3.Location = New System.Drawing.Point(358, 149)
        Me.Raw3.Name = "Raw3"
        Me.Raw3.Size = New System.Drawing.Size(84, 22)
        Me.Raw3.TabIndex = 64
        Me.Raw3.Text = "----"
        Me.Raw3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Polarity3
        '
        Me.Polarity3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polarity3.Location = New System.Drawing.Point(566, 149)
        Me.Polarity3.Name = "Polarity3"
        Me.Polarity3.Size = New System.Drawing.Size(61, 22)
        Me.Polarity3.TabIndex = 60
        Me.Polarity3.Text = "----"
        Me.Polarity3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amps3
        '
        Me.Amps3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amps3.Location = New System.Drawing.Point(448, 148)
        Me.Amps3.Name = "Amps3"
        Me.Amps3.Size = New System.Drawing.Size(112, 22)
        Me.Amps3.TabIndex = 59
        Me.Amps3.Text = "----"
        '
        'PB3
        '
        Me.PB3.Location = New System.Drawing.Point(149, 146)
        Me.PB3.Maximum = 255
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(203, 27)
        Me.PB3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB3.TabIndex = 58
        '
        'Relay3
        '
        Me.Relay3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay3.Location = New System.Drawing.Point(81, 143)
        Me.Relay3.Name = "Relay3"
        Me.Relay3.Size = New System.Drawing.Size(62, 30)
        Me.Relay3.TabIndex = 0
        Me.Relay3.Text = "OFF"
        Me.Relay3.UseVisualStyleBackColor = True
        '
        'Raw4
        '
        Me.Raw4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raw4.Location = New System.Drawing.Point(358, 195)
        Me.Raw4.Name = "Raw4"
        Me.Raw4.Size = New System.Drawing.Size(84, 22)
        Me.Raw4.TabIndex = 64
        Me.Raw4.Text = "----"
        Me.Raw4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Polarity4
        '
        Me.Polarity4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polarity4.Location = New System.Drawing.Point(566, 195)
        Me.Polarity4.Name = "Polarity4"
        Me.Polarity4.Size = New System.Drawing.Size(61, 22)
        Me.Polarity4.TabIndex = 60
        Me.Polarity4.Text = "----"
        Me.Polarity4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amps4
        '
        Me.Amps4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amps4.Location = New System.Drawing.Point(448, 195)
        Me.Amps4.Name = "Amps4"
        Me.Amps4.Size = New System.Drawing.Size(112, 22)
        Me.Amps4.TabIndex = 59
        Me.Amps4.Text = "----"
        '
        'PB4
        '
        Me.PB4.Location = New System.Drawing.Point(149, 192)
        Me.PB4.Maximum = 255
        Me.PB4.Name = "PB4"
        Me.PB4.Size = New System.Drawing.Size(203, 27)
        Me.PB4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB4.TabIndex = 58
        '
        'Relay4
        '
        Me.Relay4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay4.Location = New System.Drawing.Point(81, 189)
        Me.Relay4.Name = "Relay4"
        Me.Relay4.Size = New System.Drawing.Size(62, 30)
        Me.Relay4.TabIndex = 0
        Me.Relay4.Text = "OFF"
        Me.Relay4.UseVisualStyleBackColor = True
        '
        'Raw5
        '
        Me.Raw5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raw5.Location = New System.Drawing.Point(358, 240)
        Me.Raw5.Name = "Raw5"
        Me.Raw5.Size = New System.Drawing.Size(84, 22)
        Me.Raw5.TabIndex = 64
        Me.Raw5.Text = "----"
        Me.Raw5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Polarity5
        '
        Me.Polarity5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polarity5.Location = New System.Drawing.Point(566, 240)
        Me.Polarity5.Name = "Polarity5"
        Me.Polarity5.Size = New System.Drawing.Size(61, 22)
        Me.Polarity5.TabIndex = 60
        Me.Polarity5.Text = "----"
        Me.Polarity5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amps5
        '
        Me.Amps5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amps5.Location = New System.Drawing.Point(448, 240)
        Me.Amps5.Name = "Amps5"
        Me.Amps5.Size = New System.Drawing.Size(112, 22)
        Me.Amps5.TabIndex = 59
        Me.Amps5.Text = "----"
        '
        'PB5
        '
        Me.PB5.Location = New System.Drawing.Point(149, 237)
        Me.PB5.Maximum = 255
        Me.PB5.Name = "PB5"
        Me.PB5.Size = New System.Drawing.Size(203, 27)
        Me.PB5.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB5.TabIndex = 58
        '
        'Relay5
        '
        Me.Relay5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay5.Location = New System.Drawing.Point(81, 234)
        Me.Relay5.Name = "Relay5"
        Me.Relay5.Size = New System.Drawing.Size(62, 30)
        Me.Relay5.TabIndex = 0
        Me.Relay5.Text = "OFF"
        Me.Relay5.UseVisualStyleBackColor = True
        '
        'Raw6
        '
        Me.Raw6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raw6.Location = New System.Drawing.Point(358, 286)
        Me.Raw6.Name = "Raw6"
        Me.Raw6.Size = New System.Drawing.Size(84, 22)
        Me.Raw6.TabIndex = 64
        Me.Raw6.Text = "----"
        Me.Raw6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Polarity6
        '
        Me.Polarity6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polarity6.Location = New System.Drawing.Point(566, 288)
        Me.Polarity6.Name = "Polarity6"
        Me.Polarity6.Size = New System.Drawing.Size(61, 22)
        Me.Polarity6.TabIndex = 60
        Me.Polarity6.Text = "----"
        Me.Polarity6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amps6
        '
        Me.Amps6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amps6.Location = New System.Drawing.Point(448, 286)
        Me.Amps6.Name = "Amps6"
        Me.Amps6.Size = New System.Drawing.Size(112, 22)
        Me.Amps6.TabIndex = 59
        Me.Amps6.Text = "----"
        '
        'PB6
        '
        Me.PB6.Location = New System.Drawing.Point(149, 285)
        Me.PB6.Maximum = 255
        Me.PB6.Name = "PB6"
        Me.PB6.Size = New System.Drawing.Size(203, 27)
        Me.PB6.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB6.TabIndex = 58
        '
        'Relay6
        '
        Me.Relay6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay6.Location = New System.Drawing.Point(81, 282)
        Me.Relay6.Name = "Relay6"
        Me.Relay6.Size = New System.Drawing.Size(62, 30)
        Me.Relay6.TabIndex = 0
        Me.Relay6.Text = "OFF"
        Me.Relay6.UseVisualStyleBackColor = True
        '
        'Raw7
        '
        Me.Raw7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raw7.Location = New System.Drawing.Point(358, 333)
        Me.Raw7.Name = "Raw7"
        Me.Raw7.Size = New System.Drawing.Size(84, 22)
        Me.Raw7.TabIndex = 64
        Me.Raw7.Text = "----"
        Me.Raw7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Polarity7
        '
        Me.Polarity7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polarity7.Location = New System.Drawing.Point(566, 333)
        Me.Polarity7.Name = "Polarity7"
        Me.Polarity7.Size = New System.Drawing.Size(61, 22)
        Me.Polarity7.TabIndex = 60
        Me.Polarity7.Text = "----"
        Me.Polarity7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amps7
        '
        Me.Amps7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amps7.Location = New System.Drawing.Point(448, 333)
        Me.Amps7.Name = "Amps7"
        Me.Amps7.Size = New System.Drawing.Size(112, 22)
        Me.Amps7.TabIndex = 59
        Me.Amps7.Text = "----"
        '
        'PB7
        '
        Me.PB7.Location = New System.Drawing.Point(149, 328)
        Me.PB7.Maximum = 255
        Me.PB7.Name = "PB7"
        Me.PB7.Size = New System.Drawing.Size(203, 27)
        Me.PB7.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB7.TabIndex = 58
        '
        'Relay7
        '
        Me.Relay7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay7.Location = New System.Drawing.Point(81, 325)
        Me.Relay7.Name = "Relay7"
        Me.Relay7.Size = New System.Drawing.Size(62, 30)
        Me.Relay7.TabIndex = 0
        Me.Relay7.Text = "OFF"
        Me.Relay7.UseVisualStyleBackColor = True
        '
        'Raw8
        '
        Me.Raw8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Raw8.Location = New System.Drawing.Point(358, 377)
        Me.Raw8.Name = "Raw8"
        Me.Raw8.Size = New System.Drawing.Size(84, 22)
        Me.Raw8.TabIndex = 64
        Me.Raw8.Text = "----"
        Me.Raw8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Polarity8
        '
        Me.Polarity8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Polarity8.Location = New System.Drawing.Point(566, 377)
        Me.Polarity8.Name = "Polarity8"
        Me.Polarity8.Size = New System.Drawing.Size(61, 22)
        Me.Polarity8.TabIndex = 60
        Me.Polarity8.Text = "----"
        Me.Polarity8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Amps8
        '
        Me.Amps8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Amps8.Location = New System.Drawing.Point(448, 377)
        Me.Amps8.Name = "Amps8"
        Me.Amps8.Size = New System.Drawing.Size(112, 22)
        Me.Amps8.TabIndex = 59
        Me.Amps8.Text = "----"
        '
        'PB8
        '
        Me.PB8.Location = New System.Drawing.Point(149, 374)
        Me.PB8.Maximum = 255
        Me.PB8.Name = "PB8"
        Me.PB8.Size = New System.Drawing.Size(203, 27)
        Me.PB8.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB8.TabIndex = 58
        '
        'Relay8
        '
        Me.Relay8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Relay8.Location = New System.Drawing.Point(81, 371)
        Me.Relay8.Name = "Relay8"
        Me.Relay8.Size = New System.Drawing.Size(62, 30)
        Me.Relay8.TabIndex = 0
        Me.Relay8.Text = "OFF"
        Me.Relay8.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'CurrentSensor
        '
        Me.CurrentSensor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentSensor.Location = New System.Drawing.Point(80, 22)
        Me.CurrentSensor.Name = "CurrentSensor"
        Me.CurrentSensor.Size = New System.Drawing.Size(272, 22)
        Me.CurrentSensor.TabIndex = 60
        Me.CurrentSensor.Text = "----"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 21)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "Sensitivity:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(355, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 21)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "Raw:"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 21)
        Me.Label7.TabIndex = 92
        Me.Label7.Text = "Relay 1"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 21)
        Me.Label8.TabIndex = 93
        Me.Label8.Text = "Relay 2"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 196)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 21)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "Relay 4"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 21)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "Relay 3"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 380)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 21)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "Relay 8"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(12, 334)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 21)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "Relay 7"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(12, 287)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 21)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Relay 6"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(12, 241)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 21)
        Me.Label14.TabIndex = 96
        Me.Label14.Text = "Relay 5"
        '
        'CTune1
        '
        Me.CTune1.Location = New System.Drawing.Point(633, 58)
        Me.CTune1.Maximum = New Decimal(New Integer() {135, 0, 0, 0})
        Me.CTune1.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CTune1.Name = "CTune1"
        Me.CTune1.Size = New System.Drawing.Size(48, 20)
        Me.CTune1.TabIndex = 100
        Me.CTune1.Tag = "1"
        Me.CTune1.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(633, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 31)
        Me.Label15.TabIndex = 101
        Me.Label15.Text = "Channel Tuning:"
        '
        'CTune2
        '
        Me.CTune2.Location = New System.Drawing.Point(633, 104)
        Me.CTune2.Maximum = New Decimal(New Integer() {135, 0, 0, 0})
        Me.CTune2.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CTune2.Name = "CTune2"
        Me.CTune2.Size = New System.Drawing.Size(48, 20)
        Me.CTune2.TabIndex = 102
        Me.CTune2.Tag = "2"
        Me.CTune2.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'CTune4
        '
        Me.CTune4.Location = New System.Drawing.Point(633, 197)
        Me.CTune4.Maximum = New Decimal(New Integer() {135, 0, 0, 0})
        Me.CTune4.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CTune4.Name = "CTune4"
        Me.CTune4.Size = New System.Drawing.Size(48, 20)
        Me.CTune4.TabIndex = 104
        Me.CTune4.Tag = "4"
        Me.CTune4.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'CTune3
        '
        Me.CTune3.Location = New System.Drawing.Point(633, 150)
        Me.CTune3.Maximum = New Decimal(New Integer() {135, 0, 0, 0})
        Me.CTune3.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CTune3.Name = "CTune3"
        Me.CTune3.Size = New System.Drawing.Size(48, 20)
        Me.CTune3.TabIndex = 103
        Me.CTune3.Tag = "3"
        Me.CTune3.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'CTune6
        '
        Me.CTune6.Location = New System.Drawing.Point(633, 289)
        Me.CTune6.Maximum = New Decimal(New Integer() {135, 0, 0, 0})
        Me.CTune6.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CTune6.Name = "CTune6"
        Me.CTune6.Size = New System.Drawing.Size(48, 20)
        Me.CTune6.TabIndex = 106
        Me.CTune6.Tag = "6"
        Me.CTune6.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'CTune5
        '
        Me.CTune5.Location = New System.Drawing.Point(633, 242)
        Me.CTune5.Maximum = New Decimal(New Integer() {135, 0, 0, 0})
        Me.CTune5.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CTune5.Name = "CTune5"
        Me.CTune5.Size = New System.Drawing.Size(48, 20)
        Me.CTune5.TabIndex = 105
        Me.CTune5.Tag = "5"
        Me.CTune5.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'CTune8
        '
        Me.CTune8.Location = New System.Drawing.Point(633, 379)
        Me.CTune8.Maximum = New Decimal(New Integer() {135, 0, 0, 0})
        Me.CTune8.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CTune8.Name = "CTune8"
        Me.CTune8.Size = New System.Drawing.Size(48, 20)
        Me.CTune8.TabIndex = 108
        Me.CTune8.Tag = "8"
        Me.CTune8.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'CTune7
        '
        Me.CTune7.Location = New System.Drawing.Point(633, 335)
        Me.CTune7.Maximum = New Decimal(New Integer() {135, 0, 0, 0})
        Me.CTune7.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.CTune7.Name = "CTune7"
        Me.CTune7.Size = New System.Drawing.Size(48, 20)
        Me.CTune7.TabIndex = 107
        Me.CTune7.Tag = "7"
        Me.CTune7.Value = New Decimal(New Integer() {127, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(12, 419)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(669, 16)
        Me.Label16.TabIndex = 109
        Me.Label16.Text = "NOTE:  Estimated values are shown by this control panel.  Not for use as a curren" & _
            "t measurement device."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 435)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(669, 16)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "NOTE:  Use Reactor functions to Set Current Limits"
        '
        'frmCMR8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 458)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.CTune8)
        Me.Controls.Add(Me.CTune7)
        Me.Controls.Add(Me.CTune6)
        Me.Controls.Add(Me.CTune5)
        Me.Controls.Add(Me.CTune4)
        Me.Controls.Add(Me.CTune3)
        Me.Controls.Add(Me.CTune2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.CTune1)
        Me.Controls.Add(Me.CurrentSensor)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Raw8)
        Me.Controls.Add(Me.Raw7)
        Me.Controls.Add(Me.Raw6)
        Me.Controls.Add(Me.Polarity8)
        Me.Controls.Add(Me.Amps8)
        Me.Controls.Add(Me.Raw5)
        Me.Controls.Add(Me.PB8)
        Me.Controls.Add(Me.Polarity7)
        Me.Controls.Add(Me.Relay8)
        Me.Controls.Add(Me.Amps7)
        Me.Controls.Add(Me.Raw4)
        Me.Controls.Add(Me.PB7)
        Me.Controls.Add(Me.Relay7)
        Me.Controls.Add(Me.Polarity6)
        Me.Controls.Add(Me.Amps6)
        Me.Controls.Add(Me.PB6)
        Me.Controls.Add(Me.Raw3)
        Me.Controls.Add(Me.Relay6)
        Me.Controls.Add(Me.Polarity5)
        Me.Controls.Add(Me.Amps5)
        Me.Controls.Add(Me.PB5)
        Me.Controls.Add(Me.Raw2)
        Me.Controls.Add(Me.Relay5)
        Me.Controls.Add(Me.Polarity4)
        Me.Controls.Add(Me.Amps4)
        Me.Controls.Add(Me.PB4)
        Me.Controls.Add(Me.Raw1)
        Me.Controls.Add(Me.Relay4)
        Me.Controls.Add(Me.Polarity3)
        Me.Controls.Add(Me.Amps3)
        Me.Controls.Add(Me.PB3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Relay3)
        Me.Controls.Add(Me.Polarity2)
        Me.Controls.Add(Me.Amps2)
        Me.Controls.Add(Me.PB2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Relay2)
        Me.Controls.Add(Me.Polarity1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Amps1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Relay1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Name = "frmCMR8"
        Me.Text = "8-Channel Current Monitoring Control Panel"
        CType(Me.CTune1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTune2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTune4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTune3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTune6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTune5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTune8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTune7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Relay1 As System.Windows.Forms.Button
    Friend WithEvents Polarity1 As System.Windows.Forms.TextBox
    Friend WithEvents Amps1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Polarity2 As System.Windows.Forms.TextBox
    Friend WithEvents Amps2 As System.Windows.Forms.TextBox
    Friend WithEvents PB2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Relay2 As System.Windows.Forms.Button
    Friend WithEvents Polarity3 As System.Windows.Forms.TextBox
    Friend WithEvents Amps3 As System.Windows.Forms.TextBox
    Friend WithEvents PB3 As System.Windows.Forms.ProgressBar
    Friend WithEvents Relay3 As System.Windows.Forms.Button
    Friend WithEvents Polarity4 As System.Windows.Forms.TextBox
    Friend WithEvents Amps4 As System.Windows.Forms.TextBox
    Friend WithEvents PB4 As System.Windows.Forms.ProgressBar
    Friend WithEvents Relay4 As System.Windows.Forms.Button
    Friend WithEvents Polarity5 As System.Windows.Forms.TextBox
    Friend WithEvents Amps5 As System.Windows.Forms.TextBox
    Friend WithEvents PB5 As System.Windows.Forms.ProgressBar
    Friend WithEvents Relay5 As System.Windows.Forms.Button
    Friend WithEvents Polarity6 As System.Windows.Forms.TextBox
    Friend WithEvents Amps6 As System.Windows.Forms.TextBox
    Friend WithEvents PB6 As System.Windows.Forms.ProgressBar
    Friend WithEvents Relay6 As System.Windows.Forms.Button
    Friend WithEvents Polarity7 As System.Windows.Forms.TextBox
    Friend WithEvents Amps7 As System.Windows.Forms.TextBox
    Friend WithEvents PB7 As System.Windows.Forms.ProgressBar
    Friend WithEvents Relay7 As System.Windows.Forms.Button
    Friend WithEvents Polarity8 As System.Windows.Forms.TextBox
    Friend WithEvents Amps8 As System.Windows.Forms.TextBox
    Friend WithEvents PB8 As System.Windows.Forms.ProgressBar
    Friend WithEvents Relay8 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Raw1 As System.Windows.Forms.TextBox
    Friend WithEvents Raw2 As System.Windows.Forms.TextBox
    Friend WithEvents Raw3 As System.Windows.Forms.TextBox
    Friend WithEvents Raw4 As System.Windows.Forms.TextBox
    Friend WithEvents Raw5 As System.Windows.Forms.TextBox
    Friend WithEvents Raw6 As System.Windows.Forms.TextBox
    Friend WithEvents Raw7 As System.Windows.Forms.TextBox
    Friend WithEvents Raw8 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentSensor As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CTune1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CTune2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CTune4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CTune3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CTune6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CTune5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CTune8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CTune7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
