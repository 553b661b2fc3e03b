<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnector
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
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.MORE = New System.Windows.Forms.Button
        Me.Primary1 = New System.Windows.Forms.ComboBox
        Me.Primary2 = New System.Windows.Forms.ComboBox
        Me.Primary3 = New System.Windows.Forms.ComboBox
        Me.Primary4 = New System.Windows.Forms.ComboBox
        Me.Primary5 = New System.Windows.Forms.ComboBox
        Me.Primary6 = New System.Windows.Forms.ComboBox
        Me.Primary7 = New System.Windows.Forms.ComboBox
        Me.Primary8 = New System.Windows.Forms.ComboBox
        Me.Primary9 = New System.Windows.Forms.ComboBox
        Me.Primary10 = New System.Windows.Forms.ComboBox
        Me.Primary11 = New System.Windows.Forms.ComboBox
        Me.Primary12 = New System.Windows.Forms.ComboBox
        Me.Primary13 = New System.Windows.Forms.ComboBox
        Me.Primary14 = New System.Windows.Forms.ComboBox
        Me.Primary15 = New System.Windows.Forms.ComboBox
        Me.Primary16 = New System.Windows.Forms.ComboBox
        Me.Secondary1 = New System.Windows.Forms.ComboBox
        Me.Secondary2 = New System.Windows.Forms.ComboBox
        Me.Secondary3 = New System.Windows.Forms.ComboBox
        Me.Secondary4 = New System.Windows.Forms.ComboBox
        Me.Secondary5 = New System.Windows.Forms.ComboBox
        Me.Secondary6 = New System.Windows.Forms.ComboBox
        Me.Secondary7 = New System.Windows.Forms.ComboBox
        Me.Secondary8 = New System.Windows.Forms.ComboBox
        Me.Secondary9 = New System.Windows.Forms.ComboBox
        Me.Secondary10 = New System.Windows.Forms.ComboBox
        Me.Secondary11 = New System.Windows.Forms.ComboBox
        Me.Secondary12 = New System.Windows.Forms.ComboBox
        Me.Secondary13 = New System.Windows.Forms.ComboBox
        Me.Secondary14 = New System.Windows.Forms.ComboBox
        Me.Secondary15 = New System.Windows.Forms.ComboBox
        Me.Secondary16 = New System.Windows.Forms.ComboBox
        Me.SelectFirst = New System.Windows.Forms.RadioButton
        Me.SelectSecond = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.QuickConfiguration1 = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.QuickConfiguration2 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 587)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 459
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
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
        'Primary1
        '
        Me.Primary1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary1.FormattingEnabled = True
        Me.Primary1.Location = New System.Drawing.Point(353, 19)
        Me.Primary1.Name = "Primary1"
        Me.Primary1.Size = New System.Drawing.Size(330, 23)
        Me.Primary1.TabIndex = 484
        Me.Primary1.Tag = "1"
        Me.Primary1.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary2
        '
        Me.Primary2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary2.FormattingEnabled = True
        Me.Primary2.Location = New System.Drawing.Point(353, 48)
        Me.Primary2.Name = "Primary2"
        Me.Primary2.Size = New System.Drawing.Size(330, 23)
        Me.Primary2.TabIndex = 533
        Me.Primary2.Tag = "2"
        Me.Primary2.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary3
        '
        Me.Primary3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary3.FormattingEnabled = True
        Me.Primary3.Location = New System.Drawing.Point(353, 77)
        Me.Primary3.Name = "Primary3"
        Me.Primary3.Size = New System.Drawing.Size(330, 23)
        Me.Primary3.TabIndex = 534
        Me.Primary3.Tag = "3"
        Me.Primary3.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary4
        '
        Me.Primary4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary4.FormattingEnabled = True
        Me.Primary4.Location = New System.Drawing.Point(353, 106)
        Me.Primary4.Name = "Primary4"
        Me.Primary4.Size = New System.Drawing.Size(330, 23)
        Me.Primary4.TabIndex = 535
        Me.Primary4.Tag = "4"
        Me.Primary4.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary5
        '
        Me.Primary5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary5.FormattingEnabled = True
        Me.Primary5.Location = New System.Drawing.Point(353, 135)
        Me.Primary5.Name = "Primary5"
        Me.Primary5.Size = New System.Drawing.Size(330, 23)
        Me.Primary5.TabIndex = 536
        Me.Primary5.Tag = "5"
        Me.Primary5.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary6
        '
        Me.Primary6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary6.FormattingEnabled = True
        Me.Primary6.Location = New System.Drawing.Point(353, 164)
        Me.Primary6.Name = "Primary6"
        Me.Primary6.Size = New System.Drawing.Size(330, 23)
        Me.Primary6.TabIndex = 537
        Me.Primary6.Tag = "6"
        Me.Primary6.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary7
        '
        Me.Primary7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary7.FormattingEnabled = True
        Me.Primary7.Location = New System.Drawing.Point(353, 193)
        Me.Primary7.Name = "Primary7"
        Me.Primary7.Size = New System.Drawing.Size(330, 23)
        Me.Primary7.TabIndex = 538
        Me.Primary7.Tag = "7"
        Me.Primary7.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary8
        '
        Me.Primary8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary8.FormattingEnabled = True
        Me.Primary8.Location = New System.Drawing.Point(353, 222)
        Me.Primary8.Name = "Primary8"
        Me.Primary8.Size = New System.Drawing.Size(330, 23)
        Me.Primary8.TabIndex = 539
        Me.Primary8.Tag = "8"
        Me.Primary8.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary9
        '
        Me.Primary9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary9.FormattingEnabled = True
        Me.Primary9.Location = New System.Drawing.Point(350, 19)
        Me.Primary9.Name = "Primary9"
        Me.Primary9.Size = New System.Drawing.Size(330, 23)
        Me.Primary9.TabIndex = 540
        Me.Primary9.Tag = "9"
        Me.Primary9.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary10
        '
        Me.Primary10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary10.FormattingEnabled = True
        Me.Primary10.Location = New System.Drawing.Point(350, 48)
        Me.Primary10.Name = "Primary10"
        Me.Primary10.Size = New System.Drawing.Size(330, 23)
        Me.Primary10.TabIndex = 541
        Me.Primary10.Tag = "10"
        Me.Primary10.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary11
        '
        Me.Primary11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary11.FormattingEnabled = True
        Me.Primary11.Location = New System.Drawing.Point(350, 77)
        Me.Primary11.Name = "Primary11"
        Me.Primary11.Size = New System.Drawing.Size(330, 23)
        Me.Primary11.TabIndex = 542
        Me.Primary11.Tag = "11"
        Me.Primary11.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary12
        '
        Me.Primary12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary12.FormattingEnabled = True
        Me.Primary12.Location = New System.Drawing.Point(350, 106)
        Me.Primary12.Name = "Primary12"
        Me.Primary12.Size = New System.Drawing.Size(330, 23)
        Me.Primary12.TabIndex = 543
        Me.Primary12.Tag = "12"
        Me.Primary12.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary13
        '
        Me.Primary13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary13.FormattingEnabled = True
        Me.Primary13.Location = New System.Drawing.Point(350, 135)
        Me.Primary13.Name = "Primary13"
        Me.Primary13.Size = New System.Drawing.Size(330, 23)
        Me.Primary13.TabIndex = 544
        Me.Primary13.Tag = "13"
        Me.Primary13.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary14
        '
        Me.Primary14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary14.FormattingEnabled = True
        Me.Primary14.Location = New System.Drawing.Point(350, 164)
        Me.Primary14.Name = "Primary14"
        Me.Primary14.Size = New System.Drawing.Size(330, 23)
        Me.Primary14.TabIndex = 545
        Me.Primary14.Tag = "14"
        Me.Primary14.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary15
        '
        Me.Primary15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary15.FormattingEnabled = True
        Me.Primary15.Location = New System.Drawing.Point(350, 193)
        Me.Primary15.Name = "Primary15"
        Me.Primary15.Size = New System.Drawing.Size(330, 23)
        Me.Primary15.TabIndex = 546
        Me.Primary15.Tag = "15"
        Me.Primary15.Text = "Not Controlled by a Timer or Counter"
        '
        'Primary16
        '
        Me.Primary16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Primary16.FormattingEnabled = True
        Me.Primary16.Location = New System.Drawing.Point(350, 222)
        Me.Primary16.Name = "Primary16"
        Me.Primary16.Size = New System.Drawing.Size(330, 23)
        Me.Primary16.TabIndex = 547
        Me.Primary16.Tag = "16"
        Me.Primary16.Text = "Not Controlled by a Timer or Counter"
        '
        'Secondary1
        '
        Me.Secondary1.FormattingEnabled = True
        Me.Secondary1.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary1.Location = New System.Drawing.Point(689, 19)
        Me.Secondary1.Name = "Secondary1"
        Me.Secondary1.Size = New System.Drawing.Size(201, 21)
        Me.Secondary1.TabIndex = 548
        Me.Secondary1.Tag = "1"
        Me.Secondary1.Text = "On While Counter Bit 0 is On"
        Me.Secondary1.Visible = False
        '
        'Secondary2
        '
        Me.Secondary2.FormattingEnabled = True
        Me.Secondary2.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary2.Location = New System.Drawing.Point(689, 48)
        Me.Secondary2.Name = "Secondary2"
        Me.Secondary2.Size = New System.Drawing.Size(201, 21)
        Me.Secondary2.TabIndex = 549
        Me.Secondary2.Tag = "2"
        Me.Secondary2.Text = "On While Counter Bit 0 is On"
        Me.Secondary2.Visible = False
        '
        'Secondary3
        '
        Me.Secondary3.FormattingEnabled = True
        Me.Secondary3.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary3.Location = New System.Drawing.Point(689, 77)
        Me.Secondary3.Name = "Secondary3"
        Me.Secondary3.Size = New System.Drawing.Size(201, 21)
        Me.Secondary3.TabIndex = 550
        Me.Secondary3.Tag = "3"
        Me.Secondary3.Text = "On While Counter Bit 0 is On"
        Me.Secondary3.Visible = False
        '
        'Secondary4
        '
        Me.Secondary4.FormattingEnabled = True
        Me.Secondary4.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary4.Location = New System.Drawing.Point(689, 106)
        Me.Secondary4.Name = "Secondary4"
        Me.Secondary4.Size = New System.Drawing.Size(201, 21)
        Me.Secondary4.TabIndex = 551
        Me.Secondary4.Tag = "4"
        Me.Secondary4.Text = "On While Counter Bit 0 is On"
        Me.Secondary4.Visible = False
        '
        'Secondary5
        '
        Me.Secondary5.FormattingEnabled = True
        Me.Secondary5.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary5.Location = New System.Drawing.Point(689, 135)
        Me.Secondary5.Name = "Secondary5"
        Me.Secondary5.Size = New System.Drawing.Size(201, 21)
        Me.Secondary5.TabIndex = 552
        Me.Secondary5.Tag = "5"
        Me.Secondary5.Text = "On While Counter Bit 0 is On"
        Me.Secondary5.Visible = False
        '
        'Secondary6
        '
        Me.Secondary6.FormattingEnabled = True
        Me.Secondary6.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary6.Location = New System.Drawing.Point(689, 164)
        Me.Secondary6.Name = "Secondary6"
        Me.Secondary6.Size = New System.Drawing.Size(201, 21)
        Me.Secondary6.TabIndex = 553
        Me.Secondary6.Tag = "6"
        Me.Secondary6.Text = "On While Counter Bit 0 is On"
        Me.Secondary6.Visible = False
        '
        'Secondary7
        '
        Me.Secondary7.FormattingEnabled = True
        Me.Secondary7.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary7.Location = New System.Drawing.Point(689, 195)
        Me.Secondary7.Name = "Secondary7"
        Me.Secondary7.Size = New System.Drawing.Size(201, 21)
        Me.Secondary7.TabIndex = 554
        Me.Secondary7.Tag = "7"
        Me.Secondary7.Text = "On While Counter Bit 0 is On"
        Me.Secondary7.Visible = False
        '
        'Secondary8
        '
        Me.Secondary8.FormattingEnabled = True
        Me.Secondary8.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary8.Location = New System.Drawing.Point(689, 222)
        Me.Secondary8.Name = "Secondary8"
        Me.Secondary8.Size = New System.Drawing.Size(201, 21)
        Me.Secondary8.TabIndex = 555
        Me.Secondary8.Tag = "8"
        Me.Secondary8.Text = "On While Counter Bit 0 is On"
        Me.Secondary8.Visible = False
        '
        'Secondary9
        '
        Me.Secondary9.FormattingEnabled = True
        Me.Secondary9.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary9.Location = New System.Drawing.Point(686, 19)
        Me.Secondary9.Name = "Secondary9"
        Me.Secondary9.Size = New System.Drawing.Size(201, 21)
        Me.Secondary9.TabIndex = 556
        Me.Secondary9.Tag = "9"
        Me.Secondary9.Text = "On While Counter Bit 0 is On"
        Me.Secondary9.Visible = False
        '
        'Secondary10
        '
        Me.Secondary10.FormattingEnabled = True
        Me.Secondary10.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary10.Location = New System.Drawing.Point(686, 48)
        Me.Secondary10.Name = "Secondary10"
        Me.Secondary10.Size = New System.Drawing.Size(201, 21)
        Me.Secondary10.TabIndex = 557
        Me.Secondary10.Tag = "10"
        Me.Secondary10.Text = "On While Counter Bit 0 is On"
        Me.Secondary10.Visible = False
        '
        'Secondary11
        '
        Me.Secondary11.FormattingEnabled = True
        Me.Secondary11.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary11.Location = New System.Drawing.Point(686, 77)
        Me.Secondary11.Name = "Secondary11"
        Me.Secondary11.Size = New System.Drawing.Size(201, 21)
        Me.Secondary11.TabIndex = 558
        Me.Secondary11.Tag = "11"
        Me.Secondary11.Text = "On While Counter Bit 0 is On"
        Me.Secondary11.Visible = False
        '
        'Secondary12
        '
        Me.Secondary12.FormattingEnabled = True
        Me.Secondary12.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary12.Location = New System.Drawing.Point(686, 106)
        Me.Secondary12.Name = "Secondary12"
        Me.Secondary12.Size = New System.Drawing.Size(201, 21)
        Me.Secondary12.TabIndex = 559
        Me.Secondary12.Tag = "12"
        Me.Secondary12.Text = "On While Counter Bit 0 is On"
        Me.Secondary12.Visible = False
        '
        'Secondary13
        '
        Me.Secondary13.FormattingEnabled = True
        Me.Secondary13.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary13.Location = New System.Drawing.Point(686, 135)
        Me.Secondary13.Name = "Secondary13"
        Me.Secondary13.Size = New System.Drawing.Size(201, 21)
        Me.Secondary13.TabIndex = 560
        Me.Secondary13.Tag = "13"
        Me.Secondary13.Text = "On While Counter Bit 0 is On"
        Me.Secondary13.Visible = False
        '
        'Secondary14
        '
        Me.Secondary14.FormattingEnabled = True
        Me.Secondary14.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary14.Location = New System.Drawing.Point(686, 164)
        Me.Secondary14.Name = "Secondary14"
        Me.Secondary14.Size = New System.Drawing.Size(201, 21)
        Me.Secondary14.TabIndex = 561
        Me.Secondary14.Tag = "14"
        Me.Secondary14.Text = "On While Counter Bit 0 is On"
        Me.Secondary14.Visible = False
        '
        'Secondary15
        '
        Me.Secondary15.FormattingEnabled = True
        Me.Secondary15.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary15.Location = New System.Drawing.Point(686, 193)
        Me.Secondary15.Name = "Secondary15"
        Me.Secondary15.Size = New System.Drawing.Size(201, 21)
        Me.Secondary15.TabIndex = 562
        Me.Secondary15.Tag = "15"
        Me.Secondary15.Text = "On While Counter Bit 0 is On"
        Me.Secondary15.Visible = False
        '
        'Secondary16
        '
        Me.Secondary16.FormattingEnabled = True
        Me.Secondary16.Items.AddRange(New Object() {"On While Counter Bit 0 is On", "On While Counter Bit 1 is On", "On While Counter Bit 2 is On", "On While Counter Bit 3 is On", "On While Counter Bit 4 is On", "On While Counter Bit 5 is On", "On While Counter Bit 6 is On", "On While Counter Bit 7 is On"})
        Me.Secondary16.Location = New System.Drawing.Point(686, 222)
        Me.Secondary16.Name = "Secondary16"
        Me.Secondary16.Size = New System.Drawing.Size(201, 21)
        Me.Secondary16.TabIndex = 563
        Me.Secondary16.Tag = "16"
        Me.Secondary16.Text = "On While Counter Bit 0 is On"
        Me.Secondary16.Visible = False
        '
        'SelectFirst
        '
        Me.SelectFirst.AutoSize = True
        Me.SelectFirst.Checked = True
        Me.SelectFirst.Location = New System.Drawing.Point(15, 12)
        Me.SelectFirst.Name = "SelectFirst"
        Me.SelectFirst.Size = New System.Drawing.Size(141, 17)
        Me.SelectFirst.TabIndex = 564
        Me.SelectFirst.TabStop = True
        Me.SelectFirst.Text = "Configure Relays 1 to 16"
        Me.SelectFirst.UseVisualStyleBackColor = True
        '
        'SelectSecond
        '
        Me.SelectSecond.AutoSize = True
        Me.SelectSecond.Location = New System.Drawing.Point(15, 35)
        Me.SelectSecond.Name = "SelectSecond"
        Me.SelectSecond.Size = New System.Drawing.Size(147, 17)
        Me.SelectSecond.TabIndex = 565
        Me.SelectSecond.Text = "Configure Relays 17 to 32"
        Me.SelectSecond.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.Primary1)
        Me.GroupBox1.Controls.Add(Me.Primary2)
        Me.GroupBox1.Controls.Add(Me.Primary3)
        Me.GroupBox1.Controls.Add(Me.Primary4)
        Me.GroupBox1.Controls.Add(Me.Primary5)
        Me.GroupBox1.Controls.Add(Me.Primary6)
        Me.GroupBox1.Controls.Add(Me.Primary7)
        Me.GroupBox1.Controls.Add(Me.Primary8)
        Me.GroupBox1.Controls.Add(Me.Secondary1)
        Me.GroupBox1.Controls.Add(Me.Secondary2)
        Me.GroupBox1.Controls.Add(Me.Secondary3)
        Me.GroupBox1.Controls.Add(Me.Secondary8)
        Me.GroupBox1.Controls.Add(Me.Secondary4)
        Me.GroupBox1.Controls.Add(Me.Secondary7)
        Me.GroupBox1.Controls.Add(Me.Secondary5)
        Me.GroupBox1.Controls.Add(Me.Secondary6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(903, 260)
        Me.GroupBox1.TabIndex = 566
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Connect Relays to Counters and Timers"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.QuickConfiguration1)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(337, 226)
        Me.GroupBox3.TabIndex = 556
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Quick Configuration"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(325, 34)
        Me.Label1.TabIndex = 565
        Me.Label1.Text = "Use Quick Configuration to quickly connect Relay Banks to Counters"
        '
        'QuickConfiguration1
        '
        Me.QuickConfiguration1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuickConfiguration1.FormattingEnabled = True
        Me.QuickConfiguration1.Items.AddRange(New Object() {"No Quick Configuration", "Copy Counter 1 to this Relay Bank", "Copy Counter 2 to this Relay Bank", "Copy Counter 3 to this Relay Bank", "Copy Counter 4 to this Relay Bank", "Copy Counter 5 to this Relay Bank", "Copy Counter 6 to this Relay Bank", "Copy Counter 7 to this Relay Bank", "Copy Counter 8 to this Relay Bank", "Copy Counter 9 to this Relay Bank", "Copy Counter 10 to this Relay Bank", "Copy Counter 11 to this Relay Bank", "Copy Counter 12 to this Relay Bank", "Copy Counter 13 to this Relay Bank", "Copy Counter 14 to this Relay Bank", "Copy Counter 15 to this Relay Bank", "Copy Counter 16 to this Relay Bank", "Copy Counter 1 to this Relay Bank Reverse Order", "Copy Counter 2 to this Relay Bank Reverse Order", "Copy Counter 3 to this Relay Bank Reverse Order", "Copy Counter 4 to this Relay Bank Reverse Order", "Copy Counter 5 to this Relay Bank Reverse Order", "Copy Counter 6 to this Relay Bank Reverse Order", "Copy Counter 7 to this Relay Bank Reverse Order", "Copy Counter 8 to this Relay Bank Reverse Order", "Copy Counter 9 to this Relay Bank Reverse Order", "Copy Counter 10 to this Relay Bank Reverse Order", "Copy Counter 11 to this Relay Bank Reverse Order", "Copy Counter 12 to this Relay Bank Reverse Order", "Copy Counter 13 to this Relay Bank Reverse Order", "Copy Counter 14 to this Relay Bank Reverse Order", "Copy Counter 15 to this Relay Bank Reverse Order", "Copy Counter 16 to this Relay Bank Reverse Order"})
        Me.QuickConfiguration1.Location = New System.Drawing.Point(6, 19)
        Me.QuickConfiguration1.Name = "QuickConfiguration1"
        Me.QuickConfiguration1.Size = New System.Drawing.Size(325, 23)
        Me.QuickConfiguration1.TabIndex = 564
        Me.QuickConfiguration1.Tag = "9"
        Me.QuickConfiguration1.Text = "Quick Configuration...."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.Primary16)
        Me.GroupBox2.Controls.Add(Me.Primary9)
        Me.GroupBox2.Controls.Add(Me.Primary10)
        Me.GroupBox2.Controls.Add(Me.Primary11)
        Me.GroupBox2.Controls.Add(Me.Secondary16)
        Me.GroupBox2.Controls.Add(Me.Primary12)
        Me.GroupBox2.Controls.Add(Me.Secondary15)
        Me.GroupBox2.Controls.Add(Me.Primary13)
        Me.GroupBox2.Controls.Add(Me.Secondary14)
        Me.GroupBox2.Controls.Add(Me.Primary14)
        Me.GroupBox2.Controls.Add(Me.Secondary13)
        Me.GroupBox2.Controls.Add(Me.Primary15)
        Me.GroupBox2.Controls.Add(Me.Secondary12)
        Me.GroupBox2.Controls.Add(Me.Secondary9)
        Me.GroupBox2.Controls.Add(Me.Secondary11)
        Me.GroupBox2.Controls.Add(Me.Secondary10)
        Me.GroupBox2.Location = New System.Drawing.Point(15, 324)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(900, 260)
        Me.GroupBox2.TabIndex = 567
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Connect Relays to Counters and Timers"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.QuickConfiguration2)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(337, 226)
        Me.GroupBox4.TabIndex = 564
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Quick Configuration"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(325, 34)
        Me.Label2.TabIndex = 565
        Me.Label2.Text = "Use Quick Configuration to quickly connect Relay Banks to Counters"
        '
        'QuickConfiguration2
        '
        Me.QuickConfiguration2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuickConfiguration2.FormattingEnabled = True
        Me.QuickConfiguration2.Items.AddRange(New Object() {"No Quick Configuration", "Copy Counter 1 to this Relay Bank", "Copy Counter 2 to this Relay Bank", "Copy Counter 3 to this Relay Bank", "Copy Counter 4 to this Relay Bank", "Copy Counter 5 to this Relay Bank", "Copy Counter 6 to this Relay Bank", "Copy Counter 7 to this Relay Bank", "Copy Counter 8 to this Relay Bank", "Copy Counter 9 to this Relay Bank", "Copy Counter 10 to this Relay Bank", "Copy Counter 11 to this Relay Bank", "Copy Counter 12 to this Relay Bank", "Copy Counter 13 to this Relay Bank", "Copy Counter 14 to this Relay Bank", "Copy Counter 15 to this Relay Bank", "Copy Counter 16 to this Relay Bank", "Copy Counter 1 to this Relay Bank Reverse Order", "Copy Counter 2 to this Relay Bank Reverse Order", "Copy Counter 3 to this Relay Bank Reverse Order", "Copy Counter 4 to this Relay Bank Reverse Order", "Copy Counter 5 to this Relay Bank Reverse Order", "Copy Counter 6 to this Relay Bank Reverse Order", "Copy Counter 7 to this Relay Bank Reverse Order", "Copy Counter 8 to this Relay Bank Reverse Order", "Copy Counter 9 to this Relay Bank Reverse Order", "Copy Counter 10 to this Relay Bank Reverse Order", "Copy Counter 11 to this Relay Bank Reverse Order", "Copy Counter 12 to this Relay Bank Reverse Order", "Copy Counter 13 to this Relay Bank Reverse Order", "Copy Counter 14 to this Relay Bank Reverse Order", "Copy Counter 15 to this Relay Bank Reverse Order", "Copy Counter 16 to this Relay Bank Reverse Order"})
        Me.QuickConfiguration2.Location = New System.Drawing.Point(6, 19)
        Me.QuickConfiguration2.Name = "QuickConfiguration2"
        Me.QuickConfiguration2.Size = New System.Drawing.Size(325, 23)
        Me.QuickConfiguration2.TabIndex = 564
        Me.QuickConfiguration2.Tag = "9"
        Me.QuickConfiguration2.Text = "Quick Configuration...."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(629, 588)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(286, 13)
        Me.Label3.TabIndex = 568
        Me.Label3.Text = "WARNING:  These Settings will Override Ixbelio Functions"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(281, 588)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(333, 13)
        Me.Label4.TabIndex = 569
        Me.Label4.Text = "WARNING:  This control panel will reboot the controller when closed."
        '
        'frmConnector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(935, 610)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.SelectSecond)
        Me.Controls.Add(Me.SelectFirst)
        Me.Controls.Add(Me.MORE)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Name = "frmConnector"
        Me.Text = "Fusion Reactor: Relay Connector"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents Primary1 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary2 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary16 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary15 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary14 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary13 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary12 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary11 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary10 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary9 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary8 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary7 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary6 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary5 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary4 As System.Windows.Forms.ComboBox
    Friend WithEvents Primary3 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary1 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary2 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary3 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary4 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary5 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary6 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary7 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary8 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary9 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary10 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary11 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary12 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary13 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary14 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary15 As System.Windows.Forms.ComboBox
    Friend WithEvents Secondary16 As System.Windows.Forms.ComboBox
    Friend WithEvents SelectFirst As System.Windows.Forms.RadioButton
    Friend WithEvents SelectSecond As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents QuickConfiguration1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents QuickConfiguration2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
