<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeviceIdentificationOlderDevices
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
        Me.ID1 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.TextBox()
        Me.Line4 = New System.Windows.Forms.TextBox()
        Me.Line5 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Dat22 = New System.Windows.Forms.TextBox()
        Me.Dat21 = New System.Windows.Forms.TextBox()
        Me.Dat20 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Commands = New System.Windows.Forms.ListBox()
        Me.Dat19 = New System.Windows.Forms.TextBox()
        Me.Dat18 = New System.Windows.Forms.TextBox()
        Me.Dat17 = New System.Windows.Forms.TextBox()
        Me.Dat16 = New System.Windows.Forms.TextBox()
        Me.Dat15 = New System.Windows.Forms.TextBox()
        Me.Dat14 = New System.Windows.Forms.TextBox()
        Me.Dat13 = New System.Windows.Forms.TextBox()
        Me.Dat12 = New System.Windows.Forms.TextBox()
        Me.Dat11 = New System.Windows.Forms.TextBox()
        Me.Dat10 = New System.Windows.Forms.TextBox()
        Me.Dat9 = New System.Windows.Forms.TextBox()
        Me.Dat8 = New System.Windows.Forms.TextBox()
        Me.Dat7 = New System.Windows.Forms.TextBox()
        Me.Dat6 = New System.Windows.Forms.TextBox()
        Me.Dat5 = New System.Windows.Forms.TextBox()
        Me.Dat4 = New System.Windows.Forms.TextBox()
        Me.Dat3 = New System.Windows.Forms.TextBox()
        Me.Dat2 = New System.Windows.Forms.TextBox()
        Me.Dat1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ID1
        '
        Me.ID1.AutoSize = True
        Me.ID1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID1.Location = New System.Drawing.Point(42, 25)
        Me.ID1.Name = "ID1"
        Me.ID1.Size = New System.Drawing.Size(39, 16)
        Me.ID1.TabIndex = 1
        Me.ID1.Text = "ID 1:"
        '
        'Line1
        '
        Me.Line1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1.Location = New System.Drawing.Point(87, 22)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(352, 22)
        Me.Line1.TabIndex = 2
        Me.Line1.Text = "----"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(42, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "ID 2:"
        '
        'Line2
        '
        Me.Line2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line2.Location = New System.Drawing.Point(87, 50)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(352, 22)
        Me.Line2.TabIndex = 4
        Me.Line2.Text = "----"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ID 3:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(42, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "ID 4:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(42, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "ID 5:"
        '
        'Line3
        '
        Me.Line3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line3.Location = New System.Drawing.Point(87, 78)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(352, 22)
        Me.Line3.TabIndex = 10
        Me.Line3.Text = "----"
        '
        'Line4
        '
        Me.Line4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line4.Location = New System.Drawing.Point(87, 106)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(352, 22)
        Me.Line4.TabIndex = 11
        Me.Line4.Text = "----"
        '
        'Line5
        '
        Me.Line5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line5.Location = New System.Drawing.Point(87, 134)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(352, 22)
        Me.Line5.TabIndex = 12
        Me.Line5.Text = "----"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Dat22)
        Me.GroupBox1.Controls.Add(Me.Dat21)
        Me.GroupBox1.Controls.Add(Me.Dat20)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Commands)
        Me.GroupBox1.Controls.Add(Me.Dat19)
        Me.GroupBox1.Controls.Add(Me.Line1)
        Me.GroupBox1.Controls.Add(Me.Line3)
        Me.GroupBox1.Controls.Add(Me.Dat18)
        Me.GroupBox1.Controls.Add(Me.Line4)
        Me.GroupBox1.Controls.Add(Me.Dat17)
        Me.GroupBox1.Controls.Add(Me.Line5)
        Me.GroupBox1.Controls.Add(Me.Dat16)
        Me.GroupBox1.Controls.Add(Me.Line2)
        Me.GroupBox1.Controls.Add(Me.Dat15)
        Me.GroupBox1.Controls.Add(Me.Dat14)
        Me.GroupBox1.Controls.Add(Me.ID1)
        Me.GroupBox1.Controls.Add(Me.Dat13)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Dat12)
        Me.GroupBox1.Controls.Add(Me.Dat11)
        Me.GroupBox1.Controls.Add(Me.Dat10)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Dat9)
        Me.GroupBox1.Controls.Add(Me.Dat8)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Dat7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Dat6)
        Me.GroupBox1.Controls.Add(Me.Dat5)
        Me.GroupBox1.Controls.Add(Me.Dat4)
        Me.GroupBox1.Controls.Add(Me.Dat3)
        Me.GroupBox1.Controls.Add(Me.Dat2)
        Me.GroupBox1.Controls.Add(Me.Dat1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(444, 548)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Device Identification Information"
        '
        'Dat22
        '
        Me.Dat22.Enabled = False
        Me.Dat22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat22.Location = New System.Drawing.Point(474, 271)
        Me.Dat22.MaxLength = 3
        Me.Dat22.Name = "Dat22"
        Me.Dat22.Size = New System.Drawing.Size(42, 22)
        Me.Dat22.TabIndex = 81
        Me.Dat22.Text = "255"
        Me.Dat22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat21
        '
        Me.Dat21.Enabled = False
        Me.Dat21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat21.Location = New System.Drawing.Point(474, 301)
        Me.Dat21.MaxLength = 3
        Me.Dat21.Name = "Dat21"
        Me.Dat21.Size = New System.Drawing.Size(42, 22)
        Me.Dat21.TabIndex = 78
        Me.Dat21.Text = "255"
        Me.Dat21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat20
        '
        Me.Dat20.Enabled = False
        Me.Dat20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat20.Location = New System.Drawing.Point(474, 246)
        Me.Dat20.MaxLength = 3
        Me.Dat20.Name = "Dat20"
        Me.Dat20.Size = New System.Drawing.Size(42, 22)
        Me.Dat20.TabIndex = 77
        Me.Dat20.Text = "255"
        Me.Dat20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(137, 522)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(297, 15)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "Open Quick Start Quide (Internet Connection Required)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 169)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(378, 16)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "Documentation that May be Related to this Controller: "
        '
        'Commands
        '
        Me.Commands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Commands.FormattingEnabled = True
        Me.Commands.ItemHeight = 15
        Me.Commands.Location = New System.Drawing.Point(9, 185)
        Me.Commands.Name = "Commands"
        Me.Commands.Size = New System.Drawing.Size(425, 334)
        Me.Commands.TabIndex = 62
        '
        'Dat19
        '
        Me.Dat19.Enabled = False
        Me.Dat19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat19.Location = New System.Drawing.Point(588, 218)
        Me.Dat19.MaxLength = 3
        Me.Dat19.Name = "Dat19"
        Me.Dat19.Size = New System.Drawing.Size(42, 22)
        Me.Dat19.TabIndex = 61
        Me.Dat19.Text = "255"
        Me.Dat19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat18
        '
        Me.Dat18.Enabled = False
        Me.Dat18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat18.Location = New System.Drawing.Point(474, 327)
        Me.Dat18.MaxLength = 3
        Me.Dat18.Name = "Dat18"
        Me.Dat18.Size = New System.Drawing.Size(42, 22)
        Me.Dat18.TabIndex = 60
        Me.Dat18.Text = "255"
        Me.Dat18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat17
        '
        Me.Dat17.Enabled = False
        Me.Dat17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat17.Location = New System.Drawing.Point(588, 302)
        Me.Dat17.MaxLength = 3
        Me.Dat17.Name = "Dat17"
        Me.Dat17.Size = New System.Drawing.Size(42, 22)
        Me.Dat17.TabIndex = 59
        Me.Dat17.Text = "255"
        Me.Dat17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat16
        '
        Me.Dat16.Enabled = False
        Me.Dat16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat16.Location = New System.Drawing.Point(588, 274)
        Me.Dat16.MaxLength = 3
        Me.Dat16.Name = "Dat16"
        Me.Dat16.Size = New System.Drawing.Size(42, 22)
        Me.Dat16.TabIndex = 58
        Me.Dat16.Text = "255"
        Me.Dat16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat15
        '
        Me.Dat15.Enabled = False
        Me.Dat15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat15.Location = New System.Drawing.Point(588, 246)
        Me.Dat15.MaxLength = 3
        Me.Dat15.Name = "Dat15"
        Me.Dat15.Size = New System.Drawing.Size(42, 22)
        Me.Dat15.TabIndex = 57
        Me.Dat15.Text = "255"
        Me.Dat15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat14
        '
        Me.Dat14.Enabled = False
        Me.Dat14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat14.Location = New System.Drawing.Point(588, 190)
        Me.Dat14.MaxLength = 3
        Me.Dat14.Name = "Dat14"
        Me.Dat14.Size = New System.Drawing.Size(42, 22)
        Me.Dat14.TabIndex = 56
        Me.Dat14.Text = "255"
        Me.Dat14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat13
        '
        Me.Dat13.Enabled = False
        Me.Dat13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat13.Location = New System.Drawing.Point(636, 162)
        Me.Dat13.MaxLength = 3
        Me.Dat13.Name = "Dat13"
        Me.Dat13.Size = New System.Drawing.Size(42, 22)
        Me.Dat13.TabIndex = 55
        Me.Dat13.Text = "255"
        Me.Dat13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat12
        '
        Me.Dat12.Enabled = False
        Me.Dat12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat12.Location = New System.Drawing.Point(588, 162)
        Me.Dat12.MaxLength = 3
        Me.Dat12.Name = "Dat12"
        Me.Dat12.Size = New System.Drawing.Size(42, 22)
        Me.Dat12.TabIndex = 54
        Me.Dat12.Text = "255"
        Me.Dat12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat11
        '
        Me.Dat11.Enabled = False
        Me.Dat11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat11.Location = New System.Drawing.Point(588, 134)
        Me.Dat11.MaxLength = 3
        Me.Dat11.Name = "Dat11"
        Me.Dat11.Size = New System.Drawing.Size(42, 22)
        Me.Dat11.TabIndex = 53
        Me.Dat11.Text = "255"
        Me.Dat11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat10
        '
        Me.Dat10.Enabled = False
        Me.Dat10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat10.Location = New System.Drawing.Point(636, 106)
        Me.Dat10.MaxLength = 3
        Me.Dat10.Name = "Dat10"
        Me.Dat10.Size = New System.Drawing.Size(42, 22)
        Me.Dat10.TabIndex = 52
        Me.Dat10.Text = "255"
        Me.Dat10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat9
        '
        Me.Dat9.Enabled = False
        Me.Dat9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat9.Location = New System.Drawing.Point(588, 106)
        Me.Dat9.MaxLength = 3
        Me.Dat9.Name = "Dat9"
        Me.Dat9.Size = New System.Drawing.Size(42, 22)
        Me.Dat9.TabIndex = 51
        Me.Dat9.Text = "255"
        Me.Dat9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat8
        '
        Me.Dat8.Enabled = False
        Me.Dat8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat8.Location = New System.Drawing.Point(684, 78)
        Me.Dat8.MaxLength = 3
        Me.Dat8.Name = "Dat8"
        Me.Dat8.Size = New System.Drawing.Size(42, 22)
        Me.Dat8.TabIndex = 50
        Me.Dat8.Text = "255"
        Me.Dat8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat7
        '
        Me.Dat7.Enabled = False
        Me.Dat7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat7.Location = New System.Drawing.Point(636, 78)
        Me.Dat7.MaxLength = 3
        Me.Dat7.Name = "Dat7"
        Me.Dat7.Size = New System.Drawing.Size(42, 22)
        Me.Dat7.TabIndex = 49
        Me.Dat7.Text = "255"
        Me.Dat7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat6
        '
        Me.Dat6.Enabled = False
        Me.Dat6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat6.Location = New System.Drawing.Point(588, 78)
        Me.Dat6.MaxLength = 3
        Me.Dat6.Name = "Dat6"
        Me.Dat6.Size = New System.Drawing.Size(42, 22)
        Me.Dat6.TabIndex = 48
        Me.Dat6.Text = "255"
        Me.Dat6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat5
        '
        Me.Dat5.Enabled = False
        Me.Dat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat5.Location = New System.Drawing.Point(684, 50)
        Me.Dat5.MaxLength = 3
        Me.Dat5.Name = "Dat5"
        Me.Dat5.Size = New System.Drawing.Size(42, 22)
        Me.Dat5.TabIndex = 47
        Me.Dat5.Text = "255"
        Me.Dat5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat4
        '
        Me.Dat4.Enabled = False
        Me.Dat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat4.Location = New System.Drawing.Point(636, 50)
        Me.Dat4.MaxLength = 3
        Me.Dat4.Name = "Dat4"
        Me.Dat4.Size = New System.Drawing.Size(42, 22)
        Me.Dat4.TabIndex = 46
        Me.Dat4.Text = "255"
        Me.Dat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat3
        '
        Me.Dat3.Enabled = False
        Me.Dat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat3.Location = New System.Drawing.Point(588, 50)
        Me.Dat3.MaxLength = 3
        Me.Dat3.Name = "Dat3"
        Me.Dat3.Size = New System.Drawing.Size(42, 22)
        Me.Dat3.TabIndex = 45
        Me.Dat3.Text = "255"
        Me.Dat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat2
        '
        Me.Dat2.Enabled = False
        Me.Dat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat2.Location = New System.Drawing.Point(636, 22)
        Me.Dat2.MaxLength = 3
        Me.Dat2.Name = "Dat2"
        Me.Dat2.Size = New System.Drawing.Size(42, 22)
        Me.Dat2.TabIndex = 44
        Me.Dat2.Text = "255"
        Me.Dat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Dat1
        '
        Me.Dat1.Enabled = False
        Me.Dat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dat1.Location = New System.Drawing.Point(588, 22)
        Me.Dat1.MaxLength = 3
        Me.Dat1.Name = "Dat1"
        Me.Dat1.Size = New System.Drawing.Size(42, 22)
        Me.Dat1.TabIndex = 43
        Me.Dat1.Text = "255"
        Me.Dat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(180, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(260, 17)
        Me.Label11.TabIndex = 73
        Me.Label11.Text = "Read-Only Information About your Controller"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmDeviceIdentificationOlderDevices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 567)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmDeviceIdentificationOlderDevices"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Device Identification Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ID1 As System.Windows.Forms.Label
    Friend WithEvents Line1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Line2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Line3 As System.Windows.Forms.TextBox
    Friend WithEvents Line4 As System.Windows.Forms.TextBox
    Friend WithEvents Line5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Dat16 As System.Windows.Forms.TextBox
    Friend WithEvents Dat15 As System.Windows.Forms.TextBox
    Friend WithEvents Dat14 As System.Windows.Forms.TextBox
    Friend WithEvents Dat13 As System.Windows.Forms.TextBox
    Friend WithEvents Dat12 As System.Windows.Forms.TextBox
    Friend WithEvents Dat11 As System.Windows.Forms.TextBox
    Friend WithEvents Dat10 As System.Windows.Forms.TextBox
    Friend WithEvents Dat9 As System.Windows.Forms.TextBox
    Friend WithEvents Dat8 As System.Windows.Forms.TextBox
    Friend WithEvents Dat7 As System.Windows.Forms.TextBox
    Friend WithEvents Dat6 As System.Windows.Forms.TextBox
    Friend WithEvents Dat5 As System.Windows.Forms.TextBox
    Friend WithEvents Dat4 As System.Windows.Forms.TextBox
    Friend WithEvents Dat3 As System.Windows.Forms.TextBox
    Friend WithEvents Dat2 As System.Windows.Forms.TextBox
    Friend WithEvents Dat1 As System.Windows.Forms.TextBox
    Friend WithEvents Dat19 As System.Windows.Forms.TextBox
    Friend WithEvents Dat18 As System.Windows.Forms.TextBox
    Friend WithEvents Dat17 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Commands As System.Windows.Forms.ListBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Dat21 As System.Windows.Forms.TextBox
    Friend WithEvents Dat20 As System.Windows.Forms.TextBox
    Friend WithEvents Dat22 As System.Windows.Forms.TextBox
End Class
