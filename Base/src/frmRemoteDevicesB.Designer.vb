<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRemoteDevicesB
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRemoteDevicesB))
        Me.MORE = New System.Windows.Forms.Button()
        Me.L16 = New System.Windows.Forms.Label()
        Me.L15 = New System.Windows.Forms.Label()
        Me.L14 = New System.Windows.Forms.Label()
        Me.L13 = New System.Windows.Forms.Label()
        Me.L12 = New System.Windows.Forms.Label()
        Me.L11 = New System.Windows.Forms.Label()
        Me.L10 = New System.Windows.Forms.Label()
        Me.L9 = New System.Windows.Forms.Label()
        Me.L8 = New System.Windows.Forms.Label()
        Me.L7 = New System.Windows.Forms.Label()
        Me.L6 = New System.Windows.Forms.Label()
        Me.L5 = New System.Windows.Forms.Label()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.SN1 = New System.Windows.Forms.TextBox()
        Me.SN2 = New System.Windows.Forms.TextBox()
        Me.SN3 = New System.Windows.Forms.TextBox()
        Me.SN4 = New System.Windows.Forms.TextBox()
        Me.SN5 = New System.Windows.Forms.TextBox()
        Me.SN6 = New System.Windows.Forms.TextBox()
        Me.SN7 = New System.Windows.Forms.TextBox()
        Me.SN8 = New System.Windows.Forms.TextBox()
        Me.SN9 = New System.Windows.Forms.TextBox()
        Me.SN10 = New System.Windows.Forms.TextBox()
        Me.SN11 = New System.Windows.Forms.TextBox()
        Me.SN12 = New System.Windows.Forms.TextBox()
        Me.SN13 = New System.Windows.Forms.TextBox()
        Me.SN14 = New System.Windows.Forms.TextBox()
        Me.SN15 = New System.Windows.Forms.TextBox()
        Me.SN16 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Act1 = New System.Windows.Forms.CheckBox()
        Me.Act2 = New System.Windows.Forms.CheckBox()
        Me.Act3 = New System.Windows.Forms.CheckBox()
        Me.Act4 = New System.Windows.Forms.CheckBox()
        Me.Act5 = New System.Windows.Forms.CheckBox()
        Me.Act6 = New System.Windows.Forms.CheckBox()
        Me.Act7 = New System.Windows.Forms.CheckBox()
        Me.Act8 = New System.Windows.Forms.CheckBox()
        Me.Act9 = New System.Windows.Forms.CheckBox()
        Me.Act10 = New System.Windows.Forms.CheckBox()
        Me.Act11 = New System.Windows.Forms.CheckBox()
        Me.ACT12 = New System.Windows.Forms.CheckBox()
        Me.Act13 = New System.Windows.Forms.CheckBox()
        Me.Act14 = New System.Windows.Forms.CheckBox()
        Me.Act15 = New System.Windows.Forms.CheckBox()
        Me.Act16 = New System.Windows.Forms.CheckBox()
        Me.TestDevice1 = New System.Windows.Forms.Button()
        Me.Status1 = New System.Windows.Forms.Label()
        Me.Status2 = New System.Windows.Forms.Label()
        Me.TestDevice2 = New System.Windows.Forms.Button()
        Me.Status3 = New System.Windows.Forms.Label()
        Me.TestDevice3 = New System.Windows.Forms.Button()
        Me.Status4 = New System.Windows.Forms.Label()
        Me.TestDevice4 = New System.Windows.Forms.Button()
        Me.Status5 = New System.Windows.Forms.Label()
        Me.TestDevice5 = New System.Windows.Forms.Button()
        Me.Status6 = New System.Windows.Forms.Label()
        Me.TestDevice6 = New System.Windows.Forms.Button()
        Me.Status7 = New System.Windows.Forms.Label()
        Me.TestDevice7 = New System.Windows.Forms.Button()
        Me.Status8 = New System.Windows.Forms.Label()
        Me.TestDevice8 = New System.Windows.Forms.Button()
        Me.Status9 = New System.Windows.Forms.Label()
        Me.TestDevice9 = New System.Windows.Forms.Button()
        Me.Status10 = New System.Windows.Forms.Label()
        Me.TestDevice10 = New System.Windows.Forms.Button()
        Me.Status11 = New System.Windows.Forms.Label()
        Me.TestDevice11 = New System.Windows.Forms.Button()
        Me.Status12 = New System.Windows.Forms.Label()
        Me.TestDevice12 = New System.Windows.Forms.Button()
        Me.Status13 = New System.Windows.Forms.Label()
        Me.TestDevice13 = New System.Windows.Forms.Button()
        Me.Status14 = New System.Windows.Forms.Label()
        Me.TestDevice14 = New System.Windows.Forms.Button()
        Me.Status15 = New System.Windows.Forms.Label()
        Me.TestDevice15 = New System.Windows.Forms.Button()
        Me.Status16 = New System.Windows.Forms.Label()
        Me.TestDevice16 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.P16 = New System.Windows.Forms.RadioButton()
        Me.P15 = New System.Windows.Forms.RadioButton()
        Me.P14 = New System.Windows.Forms.RadioButton()
        Me.P13 = New System.Windows.Forms.RadioButton()
        Me.P12 = New System.Windows.Forms.RadioButton()
        Me.P11 = New System.Windows.Forms.RadioButton()
        Me.P10 = New System.Windows.Forms.RadioButton()
        Me.P9 = New System.Windows.Forms.RadioButton()
        Me.P8 = New System.Windows.Forms.RadioButton()
        Me.P7 = New System.Windows.Forms.RadioButton()
        Me.P6 = New System.Windows.Forms.RadioButton()
        Me.P5 = New System.Windows.Forms.RadioButton()
        Me.P4 = New System.Windows.Forms.RadioButton()
        Me.P3 = New System.Windows.Forms.RadioButton()
        Me.P2 = New System.Windows.Forms.RadioButton()
        Me.P1 = New System.Windows.Forms.RadioButton()
        Me.RSSI = New System.Windows.Forms.ProgressBar()
        Me.Upload = New System.Windows.Forms.Button()
        Me.Download = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MORE
        '
        Me.MORE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MORE.Location = New System.Drawing.Point(662, 824)
        Me.MORE.Name = "MORE"
        Me.MORE.Size = New System.Drawing.Size(63, 23)
        Me.MORE.TabIndex = 482
        Me.MORE.Text = "MORE"
        Me.MORE.UseVisualStyleBackColor = False
        '
        'L16
        '
        Me.L16.BackColor = System.Drawing.Color.Transparent
        Me.L16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L16.Location = New System.Drawing.Point(11, 519)
        Me.L16.Name = "L16"
        Me.L16.Size = New System.Drawing.Size(37, 24)
        Me.L16.TabIndex = 1100
        Me.L16.Text = "  "
        Me.L16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L15
        '
        Me.L15.BackColor = System.Drawing.Color.Transparent
        Me.L15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L15.Location = New System.Drawing.Point(11, 490)
        Me.L15.Name = "L15"
        Me.L15.Size = New System.Drawing.Size(37, 24)
        Me.L15.TabIndex = 1099
        Me.L15.Text = "  "
        Me.L15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L14
        '
        Me.L14.BackColor = System.Drawing.Color.Transparent
        Me.L14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L14.Location = New System.Drawing.Point(11, 461)
        Me.L14.Name = "L14"
        Me.L14.Size = New System.Drawing.Size(37, 24)
        Me.L14.TabIndex = 1098
        Me.L14.Text = "  "
        Me.L14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L13
        '
        Me.L13.BackColor = System.Drawing.Color.Transparent
        Me.L13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L13.Location = New System.Drawing.Point(11, 432)
        Me.L13.Name = "L13"
        Me.L13.Size = New System.Drawing.Size(37, 24)
        Me.L13.TabIndex = 1097
        Me.L13.Text = "  "
        Me.L13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L12
        '
        Me.L12.BackColor = System.Drawing.Color.Transparent
        Me.L12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L12.Location = New System.Drawing.Point(11, 403)
        Me.L12.Name = "L12"
        Me.L12.Size = New System.Drawing.Size(37, 24)
        Me.L12.TabIndex = 1096
        Me.L12.Text = "  "
        Me.L12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L11
        '
        Me.L11.BackColor = System.Drawing.Color.Transparent
        Me.L11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L11.Location = New System.Drawing.Point(11, 374)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(37, 24)
        Me.L11.TabIndex = 1095
        Me.L11.Text = "  "
        Me.L11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L10
        '
        Me.L10.BackColor = System.Drawing.Color.Transparent
        Me.L10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L10.Location = New System.Drawing.Point(11, 346)
        Me.L10.Name = "L10"
        Me.L10.Size = New System.Drawing.Size(37, 21)
        Me.L10.TabIndex = 1094
        Me.L10.Text = "  "
        Me.L10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L9
        '
        Me.L9.BackColor = System.Drawing.Color.Transparent
        Me.L9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L9.Location = New System.Drawing.Point(11, 317)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(37, 21)
        Me.L9.TabIndex = 1093
        Me.L9.Text = "  "
        Me.L9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L8
        '
        Me.L8.BackColor = System.Drawing.Color.Transparent
        Me.L8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L8.Location = New System.Drawing.Point(11, 288)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(37, 21)
        Me.L8.TabIndex = 1092
        Me.L8.Text = "  "
        Me.L8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L7
        '
        Me.L7.BackColor = System.Drawing.Color.Transparent
        Me.L7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L7.Location = New System.Drawing.Point(11, 259)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(37, 21)
        Me.L7.TabIndex = 1091
        Me.L7.Text = "  "
        Me.L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L6
        '
        Me.L6.BackColor = System.Drawing.Color.Transparent
        Me.L6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.Location = New System.Drawing.Point(11, 230)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(37, 21)
        Me.L6.TabIndex = 1090
        Me.L6.Text = "  "
        Me.L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L5
        '
        Me.L5.BackColor = System.Drawing.Color.Transparent
        Me.L5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.Location = New System.Drawing.Point(11, 201)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(37, 21)
        Me.L5.TabIndex = 1089
        Me.L5.Text = "  "
        Me.L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L4
        '
        Me.L4.BackColor = System.Drawing.Color.Transparent
        Me.L4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.Location = New System.Drawing.Point(11, 172)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(37, 21)
        Me.L4.TabIndex = 1088
        Me.L4.Text = "  "
        Me.L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L3
        '
        Me.L3.BackColor = System.Drawing.Color.Transparent
        Me.L3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.Location = New System.Drawing.Point(11, 143)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(37, 21)
        Me.L3.TabIndex = 1087
        Me.L3.Text = "  "
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2
        '
        Me.L2.BackColor = System.Drawing.Color.Transparent
        Me.L2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.Location = New System.Drawing.Point(11, 114)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(37, 21)
        Me.L2.TabIndex = 1086
        Me.L2.Text = "  "
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1
        '
        Me.L1.BackColor = System.Drawing.Color.Transparent
        Me.L1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.Location = New System.Drawing.Point(11, 85)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(37, 21)
        Me.L1.TabIndex = 1085
        Me.L1.Text = "  "
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SN1
        '
        Me.SN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN1.Location = New System.Drawing.Point(54, 81)
        Me.SN1.MaxLength = 8
        Me.SN1.Name = "SN1"
        Me.SN1.Size = New System.Drawing.Size(124, 26)
        Me.SN1.TabIndex = 1101
        Me.SN1.Tag = "1"
        Me.SN1.Text = "00000000"
        Me.SN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN2
        '
        Me.SN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN2.Location = New System.Drawing.Point(54, 110)
        Me.SN2.MaxLength = 8
        Me.SN2.Name = "SN2"
        Me.SN2.Size = New System.Drawing.Size(124, 26)
        Me.SN2.TabIndex = 1102
        Me.SN2.Tag = "2"
        Me.SN2.Text = "00000000"
        Me.SN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN3
        '
        Me.SN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN3.Location = New System.Drawing.Point(54, 139)
        Me.SN3.MaxLength = 8
        Me.SN3.Name = "SN3"
        Me.SN3.Size = New System.Drawing.Size(124, 26)
        Me.SN3.TabIndex = 1103
        Me.SN3.Tag = "3"
        Me.SN3.Text = "00000000"
        Me.SN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN4
        '
        Me.SN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN4.Location = New System.Drawing.Point(54, 168)
        Me.SN4.MaxLength = 8
        Me.SN4.Name = "SN4"
        Me.SN4.Size = New System.Drawing.Size(124, 26)
        Me.SN4.TabIndex = 1104
        Me.SN4.Tag = "4"
        Me.SN4.Text = "00000000"
        Me.SN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN5
        '
        Me.SN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN5.Location = New System.Drawing.Point(54, 197)
        Me.SN5.MaxLength = 8
        Me.SN5.Name = "SN5"
        Me.SN5.Size = New System.Drawing.Size(124, 26)
        Me.SN5.TabIndex = 1105
        Me.SN5.Tag = "5"
        Me.SN5.Text = "00000000"
        Me.SN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN6
        '
        Me.SN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN6.Location = New System.Drawing.Point(54, 226)
        Me.SN6.MaxLength = 8
        Me.SN6.Name = "SN6"
        Me.SN6.Size = New System.Drawing.Size(124, 26)
        Me.SN6.TabIndex = 1106
        Me.SN6.Tag = "6"
        Me.SN6.Text = "00000000"
        Me.SN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN7
        '
        Me.SN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN7.Location = New System.Drawing.Point(54, 255)
        Me.SN7.MaxLength = 8
        Me.SN7.Name = "SN7"
        Me.SN7.Size = New System.Drawing.Size(124, 26)
        Me.SN7.TabIndex = 1107
        Me.SN7.Tag = "7"
        Me.SN7.Text = "00000000"
        Me.SN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN8
        '
        Me.SN8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN8.Location = New System.Drawing.Point(54, 284)
        Me.SN8.MaxLength = 8
        Me.SN8.Name = "SN8"
        Me.SN8.Size = New System.Drawing.Size(124, 26)
        Me.SN8.TabIndex = 1108
        Me.SN8.Tag = "8"
        Me.SN8.Text = "00000000"
        Me.SN8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN9
        '
        Me.SN9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN9.Location = New System.Drawing.Point(54, 313)
        Me.SN9.MaxLength = 8
        Me.SN9.Name = "SN9"
        Me.SN9.Size = New System.Drawing.Size(124, 26)
        Me.SN9.TabIndex = 1109
        Me.SN9.Tag = "9"
        Me.SN9.Text = "00000000"
        Me.SN9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN10
        '
        Me.SN10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN10.Location = New System.Drawing.Point(54, 342)
        Me.SN10.MaxLength = 8
        Me.SN10.Name = "SN10"
        Me.SN10.Size = New System.Drawing.Size(124, 26)
        Me.SN10.TabIndex = 1110
        Me.SN10.Tag = "10"
        Me.SN10.Text = "00000000"
        Me.SN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN11
        '
        Me.SN11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN11.Location = New System.Drawing.Point(54, 370)
        Me.SN11.MaxLength = 8
        Me.SN11.Name = "SN11"
        Me.SN11.Size = New System.Drawing.Size(124, 26)
        Me.SN11.TabIndex = 1111
        Me.SN11.Tag = "11"
        Me.SN11.Text = "00000000"
        Me.SN11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN12
        '
        Me.SN12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN12.Location = New System.Drawing.Point(54, 399)
        Me.SN12.MaxLength = 8
        Me.SN12.Name = "SN12"
        Me.SN12.Size = New System.Drawing.Size(124, 26)
        Me.SN12.TabIndex = 1112
        Me.SN12.Tag = "12"
        Me.SN12.Text = "00000000"
        Me.SN12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN13
        '
        Me.SN13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN13.Location = New System.Drawing.Point(54, 428)
        Me.SN13.MaxLength = 8
        Me.SN13.Name = "SN13"
        Me.SN13.Size = New System.Drawing.Size(124, 26)
        Me.SN13.TabIndex = 1113
        Me.SN13.Tag = "13"
        Me.SN13.Text = "00000000"
        Me.SN13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN14
        '
        Me.SN14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN14.Location = New System.Drawing.Point(54, 457)
        Me.SN14.MaxLength = 8
        Me.SN14.Name = "SN14"
        Me.SN14.Size = New System.Drawing.Size(124, 26)
        Me.SN14.TabIndex = 1114
        Me.SN14.Tag = "14"
        Me.SN14.Text = "00000000"
        Me.SN14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN15
        '
        Me.SN15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN15.Location = New System.Drawing.Point(54, 486)
        Me.SN15.MaxLength = 8
        Me.SN15.Name = "SN15"
        Me.SN15.Size = New System.Drawing.Size(124, 26)
        Me.SN15.TabIndex = 1115
        Me.SN15.Tag = "15"
        Me.SN15.Text = "00000000"
        Me.SN15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SN16
        '
        Me.SN16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SN16.Location = New System.Drawing.Point(54, 515)
        Me.SN16.MaxLength = 8
        Me.SN16.Name = "SN16"
        Me.SN16.Size = New System.Drawing.Size(124, 26)
        Me.SN16.TabIndex = 1116
        Me.SN16.Tag = "16"
        Me.SN16.Text = "00000000"
        Me.SN16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(14, 561)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(344, 45)
        Me.Label1.TabIndex = 1117
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Act1
        '
        Me.Act1.AutoSize = True
        Me.Act1.Location = New System.Drawing.Point(184, 89)
        Me.Act1.Name = "Act1"
        Me.Act1.Size = New System.Drawing.Size(56, 17)
        Me.Act1.TabIndex = 1118
        Me.Act1.Tag = "1"
        Me.Act1.Text = "Active"
        Me.Act1.UseVisualStyleBackColor = True
        '
        'Act2
        '
        Me.Act2.AutoSize = True
        Me.Act2.Enabled = False
        Me.Act2.Location = New System.Drawing.Point(184, 117)
        Me.Act2.Name = "Act2"
        Me.Act2.Size = New System.Drawing.Size(56, 17)
        Me.Act2.TabIndex = 1119
        Me.Act2.Tag = "2"
        Me.Act2.Text = "Active"
        Me.Act2.UseVisualStyleBackColor = True
        '
        'Act3
        '
        Me.Act3.AutoSize = True
        Me.Act3.Enabled = False
        Me.Act3.Location = New System.Drawing.Point(184, 146)
        Me.Act3.Name = "Act3"
        Me.Act3.Size = New System.Drawing.Size(56, 17)
        Me.Act3.TabIndex = 1120
        Me.Act3.Tag = "3"
        Me.Act3.Text = "Active"
        Me.Act3.UseVisualStyleBackColor = True
        '
        'Act4
        '
        Me.Act4.AutoSize = True
        Me.Act4.Enabled = False
        Me.Act4.Location = New System.Drawing.Point(184, 175)
        Me.Act4.Name = "Act4"
        Me.Act4.Size = New System.Drawing.Size(56, 17)
        Me.Act4.TabIndex = 1121
        Me.Act4.Tag = "4"
        Me.Act4.Text = "Active"
        Me.Act4.UseVisualStyleBackColor = True
        '
        'Act5
        '
        Me.Act5.AutoSize = True
        Me.Act5.Enabled = False
        Me.Act5.Location = New System.Drawing.Point(184, 204)
        Me.Act5.Name = "Act5"
        Me.Act5.Size = New System.Drawing.Size(56, 17)
        Me.Act5.TabIndex = 1122
        Me.Act5.Tag = "5"
        Me.Act5.Text = "Active"
        Me.Act5.UseVisualStyleBackColor = True
        '
        'Act6
        '
        Me.Act6.AutoSize = True
        Me.Act6.Enabled = False
        Me.Act6.Location = New System.Drawing.Point(184, 233)
        Me.Act6.Name = "Act6"
        Me.Act6.Size = New System.Drawing.Size(56, 17)
        Me.Act6.TabIndex = 1123
        Me.Act6.Tag = "6"
        Me.Act6.Text = "Active"
        Me.Act6.UseVisualStyleBackColor = True
        '
        'Act7
        '
        Me.Act7.AutoSize = True
        Me.Act7.Enabled = False
        Me.Act7.Location = New System.Drawing.Point(184, 262)
        Me.Act7.Name = "Act7"
        Me.Act7.Size = New System.Drawing.Size(56, 17)
        Me.Act7.TabIndex = 1124
        Me.Act7.Tag = "7"
        Me.Act7.Text = "Active"
        Me.Act7.UseVisualStyleBackColor = True
        '
        'Act8
        '
        Me.Act8.AutoSize = True
        Me.Act8.Enabled = False
        Me.Act8.Location = New System.Drawing.Point(184, 291)
        Me.Act8.Name = "Act8"
        Me.Act8.Size = New System.Drawing.Size(56, 17)
        Me.Act8.TabIndex = 1125
        Me.Act8.Tag = "8"
        Me.Act8.Text = "Active"
        Me.Act8.UseVisualStyleBackColor = True
        '
        'Act9
        '
        Me.Act9.AutoSize = True
        Me.Act9.Enabled = False
        Me.Act9.Location = New System.Drawing.Point(184, 320)
        Me.Act9.Name = "Act9"
        Me.Act9.Size = New System.Drawing.Size(56, 17)
        Me.Act9.TabIndex = 1126
        Me.Act9.Tag = "9"
        Me.Act9.Text = "Active"
        Me.Act9.UseVisualStyleBackColor = True
        '
        'Act10
        '
        Me.Act10.AutoSize = True
        Me.Act10.Enabled = False
        Me.Act10.Location = New System.Drawing.Point(184, 349)
        Me.Act10.Name = "Act10"
        Me.Act10.Size = New System.Drawing.Size(56, 17)
        Me.Act10.TabIndex = 1127
        Me.Act10.Tag = "10"
        Me.Act10.Text = "Active"
        Me.Act10.UseVisualStyleBackColor = True
        '
        'Act11
        '
        Me.Act11.AutoSize = True
        Me.Act11.Enabled = False
        Me.Act11.Location = New System.Drawing.Point(184, 377)
        Me.Act11.Name = "Act11"
        Me.Act11.Size = New System.Drawing.Size(56, 17)
        Me.Act11.TabIndex = 1128
        Me.Act11.Tag = "11"
        Me.Act11.Text = "Active"
        Me.Act11.UseVisualStyleBackColor = True
        '
        'ACT12
        '
        Me.ACT12.AutoSize = True
        Me.ACT12.Enabled = False
        Me.ACT12.Location = New System.Drawing.Point(184, 406)
        Me.ACT12.Name = "ACT12"
        Me.ACT12.Size = New System.Drawing.Size(56, 17)
        Me.ACT12.TabIndex = 1129
        Me.ACT12.Tag = "12"
        Me.ACT12.Text = "Active"
        Me.ACT12.UseVisualStyleBackColor = True
        '
        'Act13
        '
        Me.Act13.AutoSize = True
        Me.Act13.Enabled = False
        Me.Act13.Location = New System.Drawing.Point(184, 435)
        Me.Act13.Name = "Act13"
        Me.Act13.Size = New System.Drawing.Size(56, 17)
        Me.Act13.TabIndex = 1130
        Me.Act13.Tag = "13"
        Me.Act13.Text = "Active"
        Me.Act13.UseVisualStyleBackColor = True
        '
        'Act14
        '
        Me.Act14.AutoSize = True
        Me.Act14.Enabled = False
        Me.Act14.Location = New System.Drawing.Point(184, 464)
        Me.Act14.Name = "Act14"
        Me.Act14.Size = New System.Drawing.Size(56, 17)
        Me.Act14.TabIndex = 1131
        Me.Act14.Tag = "14"
        Me.Act14.Text = "Active"
        Me.Act14.UseVisualStyleBackColor = True
        '
        'Act15
        '
        Me.Act15.AutoSize = True
        Me.Act15.Enabled = False
        Me.Act15.Location = New System.Drawing.Point(184, 493)
        Me.Act15.Name = "Act15"
        Me.Act15.Size = New System.Drawing.Size(56, 17)
        Me.Act15.TabIndex = 1132
        Me.Act15.Tag = "15"
        Me.Act15.Text = "Active"
        Me.Act15.UseVisualStyleBackColor = True
        '
        'Act16
        '
        Me.Act16.AutoSize = True
        Me.Act16.Enabled = False
        Me.Act16.Location = New System.Drawing.Point(184, 522)
        Me.Act16.Name = "Act16"
        Me.Act16.Size = New System.Drawing.Size(56, 17)
        Me.Act16.TabIndex = 1133
        Me.Act16.Tag = "16"
        Me.Act16.Text = "Active"
        Me.Act16.UseVisualStyleBackColor = True
        '
        'TestDevice1
        '
        Me.TestDevice1.Location = New System.Drawing.Point(246, 84)
        Me.TestDevice1.Name = "TestDevice1"
        Me.TestDevice1.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice1.TabIndex = 1134
        Me.TestDevice1.Tag = "1"
        Me.TestDevice1.Text = "Build Tunnel to Remote Device"
        Me.TestDevice1.UseVisualStyleBackColor = True
        '
        'Status1
        '
        Me.Status1.BackColor = System.Drawing.Color.Gainsboro
        Me.Status1.Location = New System.Drawing.Point(429, 85)
        Me.Status1.Name = "Status1"
        Me.Status1.Size = New System.Drawing.Size(293, 21)
        Me.Status1.TabIndex = 1135
        Me.Status1.Tag = "1"
        Me.Status1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Status2
        '
        Me.Status2.BackColor = System.Drawing.Color.Gainsboro
        Me.Status2.Location = New System.Drawing.Point(429, 113)
        Me.Status2.Name = "Status2"
        Me.Status2.Size = New System.Drawing.Size(293, 21)
        Me.Status2.TabIndex = 1137
        Me.Status2.Tag = "2"
        Me.Status2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice2
        '
        Me.TestDevice2.Location = New System.Drawing.Point(246, 112)
        Me.TestDevice2.Name = "TestDevice2"
        Me.TestDevice2.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice2.TabIndex = 1136
        Me.TestDevice2.Tag = "2"
        Me.TestDevice2.Text = "Build Tunnel to Remote Device"
        Me.TestDevice2.UseVisualStyleBackColor = True
        '
        'Status3
        '
        Me.Status3.BackColor = System.Drawing.Color.Gainsboro
        Me.Status3.Location = New System.Drawing.Point(429, 142)
        Me.Status3.Name = "Status3"
        Me.Status3.Size = New System.Drawing.Size(293, 21)
        Me.Status3.TabIndex = 1139
        Me.Status3.Tag = "3"
        Me.Status3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice3
        '
        Me.TestDevice3.Location = New System.Drawing.Point(246, 141)
        Me.TestDevice3.Name = "TestDevice3"
        Me.TestDevice3.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice3.TabIndex = 1138
        Me.TestDevice3.Tag = "3"
        Me.TestDevice3.Text = "Build Tunnel to Remote Device"
        Me.TestDevice3.UseVisualStyleBackColor = True
        '
        'Status4
        '
        Me.Status4.BackColor = System.Drawing.Color.Gainsboro
        Me.Status4.Location = New System.Drawing.Point(429, 171)
        Me.Status4.Name = "Status4"
        Me.Status4.Size = New System.Drawing.Size(293, 21)
        Me.Status4.TabIndex = 1141
        Me.Status4.Tag = "4"
        Me.Status4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice4
        '
        Me.TestDevice4.Location = New System.Drawing.Point(246, 170)
        Me.TestDevice4.Name = "TestDevice4"
        Me.TestDevice4.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice4.TabIndex = 1140
        Me.TestDevice4.Tag = "4"
        Me.TestDevice4.Text = "Build Tunnel to Remote Device"
        Me.TestDevice4.UseVisualStyleBackColor = True
        '
        'Status5
        '
        Me.Status5.BackColor = System.Drawing.Color.Gainsboro
        Me.Status5.Location = New System.Drawing.Point(429, 200)
        Me.Status5.Name = "Status5"
        Me.Status5.Size = New System.Drawing.Size(293, 21)
        Me.Status5.TabIndex = 1143
        Me.Status5.Tag = "5"
        Me.Status5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice5
        '
        Me.TestDevice5.Location = New System.Drawing.Point(246, 199)
        Me.TestDevice5.Name = "TestDevice5"
        Me.TestDevice5.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice5.TabIndex = 1142
        Me.TestDevice5.Tag = "5"
        Me.TestDevice5.Text = "Build Tunnel to Remote Device"
        Me.TestDevice5.UseVisualStyleBackColor = True
        '
        'Status6
        '
        Me.Status6.BackColor = System.Drawing.Color.Gainsboro
        Me.Status6.Location = New System.Drawing.Point(429, 229)
        Me.Status6.Name = "Status6"
        Me.Status6.Size = New System.Drawing.Size(293, 21)
        Me.Status6.TabIndex = 1145
        Me.Status6.Tag = "6"
        Me.Status6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice6
        '
        Me.TestDevice6.Location = New System.Drawing.Point(246, 228)
        Me.TestDevice6.Name = "TestDevice6"
        Me.TestDevice6.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice6.TabIndex = 1144
        Me.TestDevice6.Tag = "6"
        Me.TestDevice6.Text = "Build Tunnel to Remote Device"
        Me.TestDevice6.UseVisualStyleBackColor = True
        '
        'Status7
        '
        Me.Status7.BackColor = System.Drawing.Color.Gainsboro
        Me.Status7.Location = New System.Drawing.Point(429, 258)
        Me.Status7.Name = "Status7"
        Me.Status7.Size = New System.Drawing.Size(293, 21)
        Me.Status7.TabIndex = 1147
        Me.Status7.Tag = "7"
        Me.Status7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice7
        '
        Me.TestDevice7.Location = New System.Drawing.Point(246, 257)
        Me.TestDevice7.Name = "TestDevice7"
        Me.TestDevice7.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice7.TabIndex = 1146
        Me.TestDevice7.Tag = "7"
        Me.TestDevice7.Text = "Build Tunnel to Remote Device"
        Me.TestDevice7.UseVisualStyleBackColor = True
        '
        'Status8
        '
        Me.Status8.BackColor = System.Drawing.Color.Gainsboro
        Me.Status8.Location = New System.Drawing.Point(429, 287)
        Me.Status8.Name = "Status8"
        Me.Status8.Size = New System.Drawing.Size(293, 21)
        Me.Status8.TabIndex = 1149
        Me.Status8.Tag = "8"
        Me.Status8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice8
        '
        Me.TestDevice8.Location = New System.Drawing.Point(246, 286)
        Me.TestDevice8.Name = "TestDevice8"
        Me.TestDevice8.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice8.TabIndex = 1148
        Me.TestDevice8.Tag = "8"
        Me.TestDevice8.Text = "Build Tunnel to Remote Device"
        Me.TestDevice8.UseVisualStyleBackColor = True
        '
        'Status9
        '
        Me.Status9.BackColor = System.Drawing.Color.Gainsboro
        Me.Status9.Location = New System.Drawing.Point(429, 316)
        Me.Status9.Name = "Status9"
        Me.Status9.Size = New System.Drawing.Size(293, 21)
        Me.Status9.TabIndex = 1151
        Me.Status9.Tag = "9"
        Me.Status9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice9
        '
        Me.TestDevice9.Location = New System.Drawing.Point(246, 315)
        Me.TestDevice9.Name = "TestDevice9"
        Me.TestDevice9.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice9.TabIndex = 1150
        Me.TestDevice9.Tag = "9"
        Me.TestDevice9.Text = "Build Tunnel to Remote Device"
        Me.TestDevice9.UseVisualStyleBackColor = True
        '
        'Status10
        '
        Me.Status10.BackColor = System.Drawing.Color.Gainsboro
        Me.Status10.Location = New System.Drawing.Point(429, 345)
        Me.Status10.Name = "Status10"
        Me.Status10.Size = New System.Drawing.Size(293, 21)
        Me.Status10.TabIndex = 1153
        Me.Status10.Tag = "10"
        Me.Status10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice10
        '
        Me.TestDevice10.Location = New System.Drawing.Point(246, 344)
        Me.TestDevice10.Name = "TestDevice10"
        Me.TestDevice10.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice10.TabIndex = 1152
        Me.TestDevice10.Tag = "10"
        Me.TestDevice10.Text = "Build Tunnel to Remote Device"
        Me.TestDevice10.UseVisualStyleBackColor = True
        '
        'Status11
        '
        Me.Status11.BackColor = System.Drawing.Color.Gainsboro
        Me.Status11.Location = New System.Drawing.Point(429, 373)
        Me.Status11.Name = "Status11"
        Me.Status11.Size = New System.Drawing.Size(293, 21)
        Me.Status11.TabIndex = 1155
        Me.Status11.Tag = "11"
        Me.Status11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice11
        '
        Me.TestDevice11.Location = New System.Drawing.Point(246, 372)
        Me.TestDevice11.Name = "TestDevice11"
        Me.TestDevice11.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice11.TabIndex = 1154
        Me.TestDevice11.Tag = "11"
        Me.TestDevice11.Text = "Build Tunnel to Remote Device"
        Me.TestDevice11.UseVisualStyleBackColor = True
        '
        'Status12
        '
        Me.Status12.BackColor = System.Drawing.Color.Gainsboro
        Me.Status12.Location = New System.Drawing.Point(429, 402)
        Me.Status12.Name = "Status12"
        Me.Status12.Size = New System.Drawing.Size(293, 21)
        Me.Status12.TabIndex = 1157
        Me.Status12.Tag = "12"
        Me.Status12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice12
        '
        Me.TestDevice12.Location = New System.Drawing.Point(246, 401)
        Me.TestDevice12.Name = "TestDevice12"
        Me.TestDevice12.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice12.TabIndex = 1156
        Me.TestDevice12.Tag = "12"
        Me.TestDevice12.Text = "Build Tunnel to Remote Device"
        Me.TestDevice12.UseVisualStyleBackColor = True
        '
        'Status13
        '
        Me.Status13.BackColor = System.Drawing.Color.Gainsboro
        Me.Status13.Location = New System.Drawing.Point(429, 431)
        Me.Status13.Name = "Status13"
        Me.Status13.Size = New System.Drawing.Size(293, 21)
        Me.Status13.TabIndex = 1159
        Me.Status13.Tag = "13"
        Me.Status13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice13
        '
        Me.TestDevice13.Location = New System.Drawing.Point(246, 430)
        Me.TestDevice13.Name = "TestDevice13"
        Me.TestDevice13.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice13.TabIndex = 1158
        Me.TestDevice13.Tag = "13"
        Me.TestDevice13.Text = "Build Tunnel to Remote Device"
        Me.TestDevice13.UseVisualStyleBackColor = True
        '
        'Status14
        '
        Me.Status14.BackColor = System.Drawing.Color.Gainsboro
        Me.Status14.Location = New System.Drawing.Point(429, 460)
        Me.Status14.Name = "Status14"
        Me.Status14.Size = New System.Drawing.Size(293, 21)
        Me.Status14.TabIndex = 1161
        Me.Status14.Tag = "14"
        Me.Status14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice14
        '
        Me.TestDevice14.Location = New System.Drawing.Point(246, 459)
        Me.TestDevice14.Name = "TestDevice14"
        Me.TestDevice14.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice14.TabIndex = 1160
        Me.TestDevice14.Tag = "14"
        Me.TestDevice14.Text = "Build Tunnel to Remote Device"
        Me.TestDevice14.UseVisualStyleBackColor = True
        '
        'Status15
        '
        Me.Status15.BackColor = System.Drawing.Color.Gainsboro
        Me.Status15.Location = New System.Drawing.Point(429, 489)
        Me.Status15.Name = "Status15"
        Me.Status15.Size = New System.Drawing.Size(293, 21)
        Me.Status15.TabIndex = 1163
        Me.Status15.Tag = "15"
        Me.Status15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice15
        '
        Me.TestDevice15.Location = New System.Drawing.Point(246, 488)
        Me.TestDevice15.Name = "TestDevice15"
        Me.TestDevice15.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice15.TabIndex = 1162
        Me.TestDevice15.Tag = "15"
        Me.TestDevice15.Text = "Build Tunnel to Remote Device"
        Me.TestDevice15.UseVisualStyleBackColor = True
        '
        'Status16
        '
        Me.Status16.BackColor = System.Drawing.Color.Gainsboro
        Me.Status16.Location = New System.Drawing.Point(429, 518)
        Me.Status16.Name = "Status16"
        Me.Status16.Size = New System.Drawing.Size(293, 21)
        Me.Status16.TabIndex = 1165
        Me.Status16.Tag = "16"
        Me.Status16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TestDevice16
        '
        Me.TestDevice16.Location = New System.Drawing.Point(246, 517)
        Me.TestDevice16.Name = "TestDevice16"
        Me.TestDevice16.Size = New System.Drawing.Size(177, 23)
        Me.TestDevice16.TabIndex = 1164
        Me.TestDevice16.Tag = "16"
        Me.TestDevice16.Text = "Build Tunnel to Remote Device"
        Me.TestDevice16.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 547)
        Me.ProgressBar1.Maximum = 15
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(707, 11)
        Me.ProgressBar1.TabIndex = 1167
        Me.ProgressBar1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.P16)
        Me.GroupBox1.Controls.Add(Me.P15)
        Me.GroupBox1.Controls.Add(Me.P14)
        Me.GroupBox1.Controls.Add(Me.P13)
        Me.GroupBox1.Controls.Add(Me.P12)
        Me.GroupBox1.Controls.Add(Me.P11)
        Me.GroupBox1.Controls.Add(Me.P10)
        Me.GroupBox1.Controls.Add(Me.P9)
        Me.GroupBox1.Controls.Add(Me.P8)
        Me.GroupBox1.Controls.Add(Me.P7)
        Me.GroupBox1.Controls.Add(Me.P6)
        Me.GroupBox1.Controls.Add(Me.P5)
        Me.GroupBox1.Controls.Add(Me.P4)
        Me.GroupBox1.Controls.Add(Me.P3)
        Me.GroupBox1.Controls.Add(Me.P2)
        Me.GroupBox1.Controls.Add(Me.P1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(713, 69)
        Me.GroupBox1.TabIndex = 1168
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose a Page to Edit:"
        '
        'P16
        '
        Me.P16.AutoSize = True
        Me.P16.Location = New System.Drawing.Point(622, 42)
        Me.P16.Name = "P16"
        Me.P16.Size = New System.Drawing.Size(65, 17)
        Me.P16.TabIndex = 15
        Me.P16.Tag = "16"
        Me.P16.Text = "Page 16"
        Me.P16.UseVisualStyleBackColor = True
        '
        'P15
        '
        Me.P15.AutoSize = True
        Me.P15.Location = New System.Drawing.Point(622, 19)
        Me.P15.Name = "P15"
        Me.P15.Size = New System.Drawing.Size(65, 17)
        Me.P15.TabIndex = 14
        Me.P15.Tag = "15"
        Me.P15.Text = "Page 15"
        Me.P15.UseVisualStyleBackColor = True
        '
        'P14
        '
        Me.P14.AutoSize = True
        Me.P14.Location = New System.Drawing.Point(532, 42)
        Me.P14.Name = "P14"
        Me.P14.Size = New System.Drawing.Size(65, 17)
        Me.P14.TabIndex = 13
        Me.P14.Tag = "14"
        Me.P14.Text = "Page 14"
        Me.P14.UseVisualStyleBackColor = True
        '
        'P13
        '
        Me.P13.AutoSize = True
        Me.P13.Location = New System.Drawing.Point(532, 19)
        Me.P13.Name = "P13"
        Me.P13.Size = New System.Drawing.Size(65, 17)
        Me.P13.TabIndex = 12
        Me.P13.Tag = "13"
        Me.P13.Text = "Page 13"
        Me.P13.UseVisualStyleBackColor = True
        '
        'P12
        '
        Me.P12.AutoSize = True
        Me.P12.Location = New System.Drawing.Point(448, 42)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(65, 17)
        Me.P12.TabIndex = 11
        Me.P12.Tag = "12"
        Me.P12.Text = "Page 12"
        Me.P12.UseVisualStyleBackColor = True
        '
        'P11
        '
        Me.P11.AutoSize = True
        Me.P11.Location = New System.Drawing.Point(448, 19)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(65, 17)
        Me.P11.TabIndex = 10
        Me.P11.Tag = "11"
        Me.P11.Text = "Page 11"
        Me.P11.UseVisualStyleBackColor = True
        '
        'P10
        '
        Me.P10.AutoSize = True
        Me.P10.Location = New System.Drawing.Point(364, 42)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(65, 17)
        Me.P10.TabIndex = 9
        Me.P10.Tag = "10"
        Me.P10.Text = "Page 10"
        Me.P10.UseVisualStyleBackColor = True
        '
        'P9
        '
        Me.P9.AutoSize = True
        Me.P9.Location = New System.Drawing.Point(364, 19)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(59, 17)
        Me.P9.TabIndex = 8
        Me.P9.Tag = "9"
        Me.P9.Text = "Page 9"
        Me.P9.UseVisualStyleBackColor = True
        '
        'P8
        '
        Me.P8.AutoSize = True
        Me.P8.Location = New System.Drawing.Point(285, 42)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(59, 17)
        Me.P8.TabIndex = 7
        Me.P8.Tag = "8"
        Me.P8.Text = "Page 8"
        Me.P8.UseVisualStyleBackColor = True
        '
        'P7
        '
        Me.P7.AutoSize = True
        Me.P7.Location = New System.Drawing.Point(285, 19)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(59, 17)
        Me.P7.TabIndex = 6
        Me.P7.Tag = "7"
        Me.P7.Text = "Page 7"
        Me.P7.UseVisualStyleBackColor = True
        '
        'P6
        '
        Me.P6.AutoSize = True
        Me.P6.Location = New System.Drawing.Point(201, 42)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(59, 17)
        Me.P6.TabIndex = 5
        Me.P6.Tag = "6"
        Me.P6.Text = "Page 6"
        Me.P6.UseVisualStyleBackColor = True
        '
        'P5
        '
        Me.P5.AutoSize = True
        Me.P5.Location = New System.Drawing.Point(201, 19)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(59, 17)
        Me.P5.TabIndex = 4
        Me.P5.Tag = "5"
        Me.P5.Text = "Page 5"
        Me.P5.UseVisualStyleBackColor = True
        '
        'P4
        '
        Me.P4.AutoSize = True
        Me.P4.Location = New System.Drawing.Point(110, 42)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(59, 17)
        Me.P4.TabIndex = 3
        Me.P4.Tag = "4"
        Me.P4.Text = "Page 4"
        Me.P4.UseVisualStyleBackColor = True
        '
        'P3
        '
        Me.P3.AutoSize = True
        Me.P3.Location = New System.Drawing.Point(110, 19)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(59, 17)
        Me.P3.TabIndex = 2
        Me.P3.Tag = "3"
        Me.P3.Text = "Page 3"
        Me.P3.UseVisualStyleBackColor = True
        '
        'P2
        '
        Me.P2.AutoSize = True
        Me.P2.Location = New System.Drawing.Point(20, 42)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(59, 17)
        Me.P2.TabIndex = 1
        Me.P2.Tag = "2"
        Me.P2.Text = "Page 2"
        Me.P2.UseVisualStyleBackColor = True
        '
        'P1
        '
        Me.P1.AutoSize = True
        Me.P1.Checked = True
        Me.P1.Location = New System.Drawing.Point(20, 19)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(59, 17)
        Me.P1.TabIndex = 0
        Me.P1.TabStop = True
        Me.P1.Tag = "1"
        Me.P1.Text = "Page 1"
        Me.P1.UseVisualStyleBackColor = True
        '
        'RSSI
        '
        Me.RSSI.Location = New System.Drawing.Point(391, 596)
        Me.RSSI.Name = "RSSI"
        Me.RSSI.Size = New System.Drawing.Size(328, 23)
        Me.RSSI.TabIndex = 1171
        Me.RSSI.Visible = False
        '
        'Upload
        '
        Me.Upload.Location = New System.Drawing.Point(558, 567)
        Me.Upload.Name = "Upload"
        Me.Upload.Size = New System.Drawing.Size(161, 23)
        Me.Upload.TabIndex = 1170
        Me.Upload.Text = "Upload Settings"
        Me.Upload.UseVisualStyleBackColor = True
        '
        'Download
        '
        Me.Download.Location = New System.Drawing.Point(391, 567)
        Me.Download.Name = "Download"
        Me.Download.Size = New System.Drawing.Size(161, 23)
        Me.Download.TabIndex = 1169
        Me.Download.Text = "Download Settings"
        Me.Download.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(14, 609)
        Me.LinkLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(203, 13)
        Me.LinkLabel2.TabIndex = 1172
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Fusion Remote Access Quick Start Guide"
        '
        'frmRemoteDevicesB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(731, 632)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.RSSI)
        Me.Controls.Add(Me.Upload)
        Me.Controls.Add(Me.Download)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Status16)
        Me.Controls.Add(Me.TestDevice16)
        Me.Controls.Add(Me.Status15)
        Me.Controls.Add(Me.TestDevice15)
        Me.Controls.Add(Me.Status14)
        Me.Controls.Add(Me.TestDevice14)
        Me.Controls.Add(Me.Status13)
        Me.Controls.Add(Me.TestDevice13)
        Me.Controls.Add(Me.Status12)
        Me.Controls.Add(Me.TestDevice12)
        Me.Controls.Add(Me.Status11)
        Me.Controls.Add(Me.TestDevice11)
        Me.Controls.Add(Me.Status10)
        Me.Controls.Add(Me.TestDevice10)
        Me.Controls.Add(Me.Status9)
        Me.Controls.Add(Me.TestDevice9)
        Me.Controls.Add(Me.Status8)
        Me.Controls.Add(Me.TestDevice8)
        Me.Controls.Add(Me.Status7)
        Me.Controls.Add(Me.TestDevice7)
        Me.Controls.Add(Me.Status6)
        Me.Controls.Add(Me.TestDevice6)
        Me.Controls.Add(Me.Status5)
        Me.Controls.Add(Me.TestDevice5)
        Me.Controls.Add(Me.Status4)
        Me.Controls.Add(Me.TestDevice4)
        Me.Controls.Add(Me.Status3)
        Me.Controls.Add(Me.TestDevice3)
        Me.Controls.Add(Me.Status2)
        Me.Controls.Add(Me.TestDevice2)
        Me.Controls.Add(Me.Status1)
        Me.Controls.Add(Me.TestDevice1)
        Me.Controls.Add(Me.Act16)
        Me.Controls.Add(Me.Act15)
        Me.Controls.Add(Me.Act14)
        Me.Controls.Add(Me.Act13)
        Me.Controls.Add(Me.ACT12)
        Me.Controls.Add(Me.Act11)
        Me.Controls.Add(Me.Act10)
        Me.Controls.Add(Me.Act9)
        Me.Controls.Add(Me.Act8)
        Me.Controls.Add(Me.Act7)
        Me.Controls.Add(Me.Act6)
        Me.Controls.Add(Me.Act5)
        Me.Controls.Add(Me.Act4)
        Me.Controls.Add(Me.Act3)
        Me.Controls.Add(Me.Act2)
        Me.Controls.Add(Me.Act1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SN16)
        Me.Controls.Add(Me.SN15)
        Me.Controls.Add(Me.SN14)
        Me.Controls.Add(Me.SN13)
        Me.Controls.Add(Me.SN12)
        Me.Controls.Add(Me.SN11)
        Me.Controls.Add(Me.SN10)
        Me.Controls.Add(Me.SN9)
        Me.Controls.Add(Me.SN8)
        Me.Controls.Add(Me.SN7)
        Me.Controls.Add(Me.SN6)
        Me.Controls.Add(Me.SN5)
        Me.Controls.Add(Me.SN4)
        Me.Controls.Add(Me.SN3)
        Me.Controls.Add(Me.SN2)
        Me.Controls.Add(Me.SN1)
        Me.Controls.Add(Me.L16)
        Me.Controls.Add(Me.L15)
        Me.Controls.Add(Me.L14)
        Me.Controls.Add(Me.L13)
        Me.Controls.Add(Me.L12)
        Me.Controls.Add(Me.L11)
        Me.Controls.Add(Me.L10)
        Me.Controls.Add(Me.L9)
        Me.Controls.Add(Me.L8)
        Me.Controls.Add(Me.L7)
        Me.Controls.Add(Me.L6)
        Me.Controls.Add(Me.L5)
        Me.Controls.Add(Me.L4)
        Me.Controls.Add(Me.L3)
        Me.Controls.Add(Me.L2)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.MORE)
        Me.Name = "frmRemoteDevicesB"
        Me.Text = "Fusion Remote Access: Remote Device List"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents L16 As System.Windows.Forms.Label
    Friend WithEvents L15 As System.Windows.Forms.Label
    Friend WithEvents L14 As System.Windows.Forms.Label
    Friend WithEvents L13 As System.Windows.Forms.Label
    Friend WithEvents L12 As System.Windows.Forms.Label
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents L10 As System.Windows.Forms.Label
    Friend WithEvents L9 As System.Windows.Forms.Label
    Friend WithEvents L8 As System.Windows.Forms.Label
    Friend WithEvents L7 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents SN1 As System.Windows.Forms.TextBox
    Friend WithEvents SN2 As System.Windows.Forms.TextBox
    Friend WithEvents SN3 As System.Windows.Forms.TextBox
    Friend WithEvents SN4 As System.Windows.Forms.TextBox
    Friend WithEvents SN5 As System.Windows.Forms.TextBox
    Friend WithEvents SN6 As System.Windows.Forms.TextBox
    Friend WithEvents SN7 As System.Windows.Forms.TextBox
    Friend WithEvents SN8 As System.Windows.Forms.TextBox
    Friend WithEvents SN9 As System.Windows.Forms.TextBox
    Friend WithEvents SN10 As System.Windows.Forms.TextBox
    Friend WithEvents SN11 As System.Windows.Forms.TextBox
    Friend WithEvents SN12 As System.Windows.Forms.TextBox
    Friend WithEvents SN13 As System.Windows.Forms.TextBox
    Friend WithEvents SN14 As System.Windows.Forms.TextBox
    Friend WithEvents SN15 As System.Windows.Forms.TextBox
    Friend WithEvents SN16 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Act1 As System.Windows.Forms.CheckBox
    Friend WithEvents Act2 As System.Windows.Forms.CheckBox
    Friend WithEvents Act3 As System.Windows.Forms.CheckBox
    Friend WithEvents Act4 As System.Windows.Forms.CheckBox
    Friend WithEvents Act5 As System.Windows.Forms.CheckBox
    Friend WithEvents Act6 As System.Windows.Forms.CheckBox
    Friend WithEvents Act7 As System.Windows.Forms.CheckBox
    Friend WithEvents Act8 As System.Windows.Forms.CheckBox
    Friend WithEvents Act9 As System.Windows.Forms.CheckBox
    Friend WithEvents Act10 As System.Windows.Forms.CheckBox
    Friend WithEvents Act11 As System.Windows.Forms.CheckBox
    Friend WithEvents ACT12 As System.Windows.Forms.CheckBox
    Friend WithEvents Act13 As System.Windows.Forms.CheckBox
    Friend WithEvents Act14 As System.Windows.Forms.CheckBox
    Friend WithEvents Act15 As System.Windows.Forms.CheckBox
    Friend WithEvents Act16 As System.Windows.Forms.CheckBox
    Friend WithEvents TestDevice1 As System.Windows.Forms.Button
    Friend WithEvents Status1 As System.Windows.Forms.Label
    Friend WithEvents Status2 As System.Windows.Forms.Label
    Friend WithEvents TestDevice2 As System.Windows.Forms.Button
    Friend WithEvents Status3 As System.Windows.Forms.Label
    Friend WithEvents TestDevice3 As System.Windows.Forms.Button
    Friend WithEvents Status4 As System.Windows.Forms.Label
    Friend WithEvents TestDevice4 As System.Windows.Forms.Button
    Friend WithEvents Status5 As System.Windows.Forms.Label
    Friend WithEvents TestDevice5 As System.Windows.Forms.Button
    Friend WithEvents Status6 As System.Windows.Forms.Label
    Friend WithEvents TestDevice6 As System.Windows.Forms.Button
    Friend WithEvents Status7 As System.Windows.Forms.Label
    Friend WithEvents TestDevice7 As System.Windows.Forms.Button
    Friend WithEvents Status8 As System.Windows.Forms.Label
    Friend WithEvents TestDevice8 As System.Windows.Forms.Button
    Friend WithEvents Status9 As System.Windows.Forms.Label
    Friend WithEvents TestDevice9 As System.Windows.Forms.Button
    Friend WithEvents Status10 As System.Windows.Forms.Label
    Friend WithEvents TestDevice10 As System.Windows.Forms.Button
    Friend WithEvents Status11 As System.Windows.Forms.Label
    Friend WithEvents TestDevice11 As System.Windows.Forms.Button
    Friend WithEvents Status12 As System.Windows.Forms.Label
    Friend WithEvents TestDevice12 As System.Windows.Forms.Button
    Friend WithEvents Status13 As System.Windows.Forms.Label
    Friend WithEvents TestDevice13 As System.Windows.Forms.Button
    Friend WithEvents Status14 As System.Windows.Forms.Label
    Friend WithEvents TestDevice14 As System.Windows.Forms.Button
    Friend WithEvents Status15 As System.Windows.Forms.Label
    Friend WithEvents TestDevice15 As System.Windows.Forms.Button
    Friend WithEvents Status16 As System.Windows.Forms.Label
    Friend WithEvents TestDevice16 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents P4 As System.Windows.Forms.RadioButton
    Friend WithEvents P3 As System.Windows.Forms.RadioButton
    Friend WithEvents P2 As System.Windows.Forms.RadioButton
    Friend WithEvents P1 As System.Windows.Forms.RadioButton
    Friend WithEvents P16 As System.Windows.Forms.RadioButton
    Friend WithEvents P15 As System.Windows.Forms.RadioButton
    Friend WithEvents P14 As System.Windows.Forms.RadioButton
    Friend WithEvents P13 As System.Windows.Forms.RadioButton
    Friend WithEvents P12 As System.Windows.Forms.RadioButton
    Friend WithEvents P11 As System.Windows.Forms.RadioButton
    Friend WithEvents P10 As System.Windows.Forms.RadioButton
    Friend WithEvents P9 As System.Windows.Forms.RadioButton
    Friend WithEvents P8 As System.Windows.Forms.RadioButton
    Friend WithEvents P7 As System.Windows.Forms.RadioButton
    Friend WithEvents P6 As System.Windows.Forms.RadioButton
    Friend WithEvents P5 As System.Windows.Forms.RadioButton
    Friend WithEvents RSSI As System.Windows.Forms.ProgressBar
    Friend WithEvents Upload As System.Windows.Forms.Button
    Friend WithEvents Download As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
End Class
