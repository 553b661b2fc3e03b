<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeviceSecurityConfiguration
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnRandomPublicKeyGen = New System.Windows.Forms.Button()
        Me.PubKey8 = New System.Windows.Forms.TextBox()
        Me.PubKey7 = New System.Windows.Forms.TextBox()
        Me.PubKey6 = New System.Windows.Forms.TextBox()
        Me.PubKey5 = New System.Windows.Forms.TextBox()
        Me.PubKey4 = New System.Windows.Forms.TextBox()
        Me.PubKey3 = New System.Windows.Forms.TextBox()
        Me.PubKey2 = New System.Windows.Forms.TextBox()
        Me.PubKey1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnRandomPrivateKeyGen = New System.Windows.Forms.Button()
        Me.PriKey8 = New System.Windows.Forms.TextBox()
        Me.PriKey7 = New System.Windows.Forms.TextBox()
        Me.PriKey6 = New System.Windows.Forms.TextBox()
        Me.PriKey5 = New System.Windows.Forms.TextBox()
        Me.PriKey4 = New System.Windows.Forms.TextBox()
        Me.PriKey3 = New System.Windows.Forms.TextBox()
        Me.PriKey2 = New System.Windows.Forms.TextBox()
        Me.PriKey1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnGenerateAuthenticationKey = New System.Windows.Forms.Button()
        Me.AuKey1 = New System.Windows.Forms.Label()
        Me.AuKey2 = New System.Windows.Forms.Label()
        Me.AuKey3 = New System.Windows.Forms.Label()
        Me.AuKey4 = New System.Windows.Forms.Label()
        Me.AuKey5 = New System.Windows.Forms.Label()
        Me.AuKey6 = New System.Windows.Forms.Label()
        Me.AuKey7 = New System.Windows.Forms.Label()
        Me.AuKey8 = New System.Windows.Forms.Label()
        Me.Expired = New System.Windows.Forms.Label()
        Me.btnLostKeys = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnSecureDevice = New System.Windows.Forms.Button()
        Me.HELP = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnRandomPublicKeyGen)
        Me.GroupBox1.Controls.Add(Me.PubKey8)
        Me.GroupBox1.Controls.Add(Me.PubKey7)
        Me.GroupBox1.Controls.Add(Me.PubKey6)
        Me.GroupBox1.Controls.Add(Me.PubKey5)
        Me.GroupBox1.Controls.Add(Me.PubKey4)
        Me.GroupBox1.Controls.Add(Me.PubKey3)
        Me.GroupBox1.Controls.Add(Me.PubKey2)
        Me.GroupBox1.Controls.Add(Me.PubKey1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 120)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(650, 101)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Step 2:  Enter a Public Key that will be Sent to the Controller for Security Veri" & _
            "fication:"
        '
        'btnRandomPublicKeyGen
        '
        Me.btnRandomPublicKeyGen.Location = New System.Drawing.Point(15, 21)
        Me.btnRandomPublicKeyGen.Name = "btnRandomPublicKeyGen"
        Me.btnRandomPublicKeyGen.Size = New System.Drawing.Size(625, 30)
        Me.btnRandomPublicKeyGen.TabIndex = 20
        Me.btnRandomPublicKeyGen.Text = "Randomly Generate a Public Key"
        Me.btnRandomPublicKeyGen.UseVisualStyleBackColor = True
        '
        'PubKey8
        '
        Me.PubKey8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey8.Location = New System.Drawing.Point(566, 57)
        Me.PubKey8.MaxLength = 3
        Me.PubKey8.Name = "PubKey8"
        Me.PubKey8.Size = New System.Drawing.Size(74, 35)
        Me.PubKey8.TabIndex = 10
        Me.PubKey8.Text = "0"
        Me.PubKey8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey7
        '
        Me.PubKey7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey7.Location = New System.Drawing.Point(486, 57)
        Me.PubKey7.MaxLength = 3
        Me.PubKey7.Name = "PubKey7"
        Me.PubKey7.Size = New System.Drawing.Size(74, 35)
        Me.PubKey7.TabIndex = 8
        Me.PubKey7.Text = "0"
        Me.PubKey7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey6
        '
        Me.PubKey6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey6.Location = New System.Drawing.Point(406, 57)
        Me.PubKey6.MaxLength = 3
        Me.PubKey6.Name = "PubKey6"
        Me.PubKey6.Size = New System.Drawing.Size(74, 35)
        Me.PubKey6.TabIndex = 7
        Me.PubKey6.Text = "0"
        Me.PubKey6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey5
        '
        Me.PubKey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey5.Location = New System.Drawing.Point(326, 57)
        Me.PubKey5.MaxLength = 3
        Me.PubKey5.Name = "PubKey5"
        Me.PubKey5.Size = New System.Drawing.Size(74, 35)
        Me.PubKey5.TabIndex = 6
        Me.PubKey5.Text = "0"
        Me.PubKey5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey4
        '
        Me.PubKey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey4.Location = New System.Drawing.Point(246, 57)
        Me.PubKey4.MaxLength = 3
        Me.PubKey4.Name = "PubKey4"
        Me.PubKey4.Size = New System.Drawing.Size(74, 35)
        Me.PubKey4.TabIndex = 5
        Me.PubKey4.Text = "0"
        Me.PubKey4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey3
        '
        Me.PubKey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey3.Location = New System.Drawing.Point(166, 57)
        Me.PubKey3.MaxLength = 3
        Me.PubKey3.Name = "PubKey3"
        Me.PubKey3.Size = New System.Drawing.Size(74, 35)
        Me.PubKey3.TabIndex = 4
        Me.PubKey3.Text = "0"
        Me.PubKey3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey2
        '
        Me.PubKey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey2.Location = New System.Drawing.Point(86, 57)
        Me.PubKey2.MaxLength = 3
        Me.PubKey2.Name = "PubKey2"
        Me.PubKey2.Size = New System.Drawing.Size(74, 35)
        Me.PubKey2.TabIndex = 3
        Me.PubKey2.Text = "0"
        Me.PubKey2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PubKey1
        '
        Me.PubKey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubKey1.Location = New System.Drawing.Point(12, 57)
        Me.PubKey1.MaxLength = 3
        Me.PubKey1.Name = "PubKey1"
        Me.PubKey1.Size = New System.Drawing.Size(68, 35)
        Me.PubKey1.TabIndex = 2
        Me.PubKey1.Text = "0"
        Me.PubKey1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnRandomPrivateKeyGen)
        Me.GroupBox2.Controls.Add(Me.PriKey8)
        Me.GroupBox2.Controls.Add(Me.PriKey7)
        Me.GroupBox2.Controls.Add(Me.PriKey6)
        Me.GroupBox2.Controls.Add(Me.PriKey5)
        Me.GroupBox2.Controls.Add(Me.PriKey4)
        Me.GroupBox2.Controls.Add(Me.PriKey3)
        Me.GroupBox2.Controls.Add(Me.PriKey2)
        Me.GroupBox2.Controls.Add(Me.PriKey1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(650, 101)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Step 1:  Enter a Private Key that will Not be Shared with Other Users:"
        '
        'btnRandomPrivateKeyGen
        '
        Me.btnRandomPrivateKeyGen.Location = New System.Drawing.Point(15, 21)
        Me.btnRandomPrivateKeyGen.Name = "btnRandomPrivateKeyGen"
        Me.btnRandomPrivateKeyGen.Size = New System.Drawing.Size(628, 28)
        Me.btnRandomPrivateKeyGen.TabIndex = 21
        Me.btnRandomPrivateKeyGen.Text = "Randomly Generate a Private Key"
        Me.btnRandomPrivateKeyGen.UseVisualStyleBackColor = True
        '
        'PriKey8
        '
        Me.PriKey8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriKey8.Location = New System.Drawing.Point(569, 55)
        Me.PriKey8.MaxLength = 3
        Me.PriKey8.Name = "PriKey8"
        Me.PriKey8.Size = New System.Drawing.Size(74, 35)
        Me.PriKey8.TabIndex = 10
        Me.PriKey8.Text = "0"
        Me.PriKey8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriKey7
        '
        Me.PriKey7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriKey7.Location = New System.Drawing.Point(489, 55)
        Me.PriKey7.MaxLength = 3
        Me.PriKey7.Name = "PriKey7"
        Me.PriKey7.Size = New System.Drawing.Size(74, 35)
        Me.PriKey7.TabIndex = 8
        Me.PriKey7.Text = "0"
        Me.PriKey7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriKey6
        '
        Me.PriKey6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriKey6.Location = New System.Drawing.Point(409, 55)
        Me.PriKey6.MaxLength = 3
        Me.PriKey6.Name = "PriKey6"
        Me.PriKey6.Size = New System.Drawing.Size(74, 35)
        Me.PriKey6.TabIndex = 7
        Me.PriKey6.Text = "0"
        Me.PriKey6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriKey5
        '
        Me.PriKey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriKey5.Location = New System.Drawing.Point(329, 55)
        Me.PriKey5.MaxLength = 3
        Me.PriKey5.Name = "PriKey5"
        Me.PriKey5.Size = New System.Drawing.Size(74, 35)
        Me.PriKey5.TabIndex = 6
        Me.PriKey5.Text = "0"
        Me.PriKey5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriKey4
        '
        Me.PriKey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriKey4.Location = New System.Drawing.Point(249, 55)
        Me.PriKey4.MaxLength = 3
        Me.PriKey4.Name = "PriKey4"
        Me.PriKey4.Size = New System.Drawing.Size(74, 35)
        Me.PriKey4.TabIndex = 5
        Me.PriKey4.Text = "0"
        Me.PriKey4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriKey3
        '
        Me.PriKey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriKey3.Location = New System.Drawing.Point(169, 55)
        Me.PriKey3.MaxLength = 3
        Me.PriKey3.Name = "PriKey3"
        Me.PriKey3.Size = New System.Drawing.Size(74, 35)
        Me.PriKey3.TabIndex = 4
        Me.PriKey3.Text = "0"
        Me.PriKey3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriKey2
        '
        Me.PriKey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriKey2.Location = New System.Drawing.Point(89, 55)
        Me.PriKey2.MaxLength = 3
        Me.PriKey2.Name = "PriKey2"
        Me.PriKey2.Size = New System.Drawing.Size(74, 35)
        Me.PriKey2.TabIndex = 3
        Me.PriKey2.Text = "0"
        Me.PriKey2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PriKey1
        '
        Me.PriKey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriKey1.Location = New System.Drawing.Point(15, 55)
        Me.PriKey1.MaxLength = 3
        Me.PriKey1.Name = "PriKey1"
        Me.PriKey1.Size = New System.Drawing.Size(68, 35)
        Me.PriKey1.TabIndex = 2
        Me.PriKey1.Text = "0"
        Me.PriKey1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(13, 570)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(647, 29)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "The Keys in RED Must be sent to the controller for Proper Validation"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnGenerateAuthenticationKey)
        Me.GroupBox4.Controls.Add(Me.AuKey1)
        Me.GroupBox4.Controls.Add(Me.AuKey2)
        Me.GroupBox4.Controls.Add(Me.AuKey3)
        Me.GroupBox4.Controls.Add(Me.AuKey4)
        Me.GroupBox4.Controls.Add(Me.AuKey5)
        Me.GroupBox4.Controls.Add(Me.AuKey6)
        Me.GroupBox4.Controls.Add(Me.AuKey7)
        Me.GroupBox4.Controls.Add(Me.AuKey8)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(10, 227)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(650, 107)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Step 3:  An Authentication Key will be Generated by the Controller"
        '
        'btnGenerateAuthenticationKey
        '
        Me.btnGenerateAuthenticationKey.Enabled = False
        Me.btnGenerateAuthenticationKey.Location = New System.Drawing.Point(9, 20)
        Me.btnGenerateAuthenticationKey.Name = "btnGenerateAuthenticationKey"
        Me.btnGenerateAuthenticationKey.Size = New System.Drawing.Size(634, 37)
        Me.btnGenerateAuthenticationKey.TabIndex = 22
        Me.btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works 3 Times)"
        Me.btnGenerateAuthenticationKey.UseVisualStyleBackColor = True
        '
        'AuKey1
        '
        Me.AuKey1.BackColor = System.Drawing.Color.Red
        Me.AuKey1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AuKey1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey1.ForeColor = System.Drawing.Color.Yellow
        Me.AuKey1.Location = New System.Drawing.Point(8, 60)
        Me.AuKey1.Name = "AuKey1"
        Me.AuKey1.Size = New System.Drawing.Size(74, 35)
        Me.AuKey1.TabIndex = 21
        Me.AuKey1.Text = "---"
        Me.AuKey1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuKey1.Visible = False
        '
        'AuKey2
        '
        Me.AuKey2.BackColor = System.Drawing.Color.Red
        Me.AuKey2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AuKey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey2.ForeColor = System.Drawing.Color.Yellow
        Me.AuKey2.Location = New System.Drawing.Point(88, 60)
        Me.AuKey2.Name = "AuKey2"
        Me.AuKey2.Size = New System.Drawing.Size(74, 35)
        Me.AuKey2.TabIndex = 20
        Me.AuKey2.Text = "---"
        Me.AuKey2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuKey2.Visible = False
        '
        'AuKey3
        '
        Me.AuKey3.BackColor = System.Drawing.Color.Red
        Me.AuKey3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AuKey3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey3.ForeColor = System.Drawing.Color.Yellow
        Me.AuKey3.Location = New System.Drawing.Point(168, 60)
        Me.AuKey3.Name = "AuKey3"
        Me.AuKey3.Size = New System.Drawing.Size(74, 35)
        Me.AuKey3.TabIndex = 19
        Me.AuKey3.Text = "---"
        Me.AuKey3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuKey3.Visible = False
        '
        'AuKey4
        '
        Me.AuKey4.BackColor = System.Drawing.Color.Red
        Me.AuKey4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AuKey4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey4.ForeColor = System.Drawing.Color.Yellow
        Me.AuKey4.Location = New System.Drawing.Point(248, 60)
        Me.AuKey4.Name = "AuKey4"
        Me.AuKey4.Size = New System.Drawing.Size(74, 35)
        Me.AuKey4.TabIndex = 18
        Me.AuKey4.Text = "---"
        Me.AuKey4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuKey4.Visible = False
        '
        'AuKey5
        '
        Me.AuKey5.BackColor = System.Drawing.Color.Red
        Me.AuKey5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AuKey5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey5.ForeColor = System.Drawing.Color.Yellow
        Me.AuKey5.Location = New System.Drawing.Point(328, 60)
        Me.AuKey5.Name = "AuKey5"
        Me.AuKey5.Size = New System.Drawing.Size(74, 35)
        Me.AuKey5.TabIndex = 17
        Me.AuKey5.Text = "---"
        Me.AuKey5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuKey5.Visible = False
        '
        'AuKey6
        '
        Me.AuKey6.BackColor = System.Drawing.Color.Red
        Me.AuKey6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AuKey6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey6.ForeColor = System.Drawing.Color.Yellow
        Me.AuKey6.Location = New System.Drawing.Point(408, 60)
        Me.AuKey6.Name = "AuKey6"
        Me.AuKey6.Size = New System.Drawing.Size(74, 35)
        Me.AuKey6.TabIndex = 16
        Me.AuKey6.Text = "---"
        Me.AuKey6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuKey6.Visible = False
        '
        'AuKey7
        '
        Me.AuKey7.BackColor = System.Drawing.Color.Red
        Me.AuKey7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AuKey7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey7.ForeColor = System.Drawing.Color.Yellow
        Me.AuKey7.Location = New System.Drawing.Point(488, 60)
        Me.AuKey7.Name = "AuKey7"
        Me.AuKey7.Size = New System.Drawing.Size(74, 35)
        Me.AuKey7.TabIndex = 15
        Me.AuKey7.Text = "---"
        Me.AuKey7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuKey7.Visible = False
        '
        'AuKey8
        '
        Me.AuKey8.BackColor = System.Drawing.Color.Red
        Me.AuKey8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AuKey8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AuKey8.ForeColor = System.Drawing.Color.Yellow
        Me.AuKey8.Location = New System.Drawing.Point(568, 60)
        Me.AuKey8.Name = "AuKey8"
        Me.AuKey8.Size = New System.Drawing.Size(74, 35)
        Me.AuKey8.TabIndex = 14
        Me.AuKey8.Text = "---"
        Me.AuKey8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AuKey8.Visible = False
        '
        'Expired
        '
        Me.Expired.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Expired.Location = New System.Drawing.Point(10, 224)
        Me.Expired.Name = "Expired"
        Me.Expired.Size = New System.Drawing.Size(649, 101)
        Me.Expired.TabIndex = 23
        Me.Expired.Text = "This Device has Security Features Enabled.  The Security Settings Cannot be Chang" & _
            "ed."
        Me.Expired.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Expired.Visible = False
        '
        'btnLostKeys
        '
        Me.btnLostKeys.Location = New System.Drawing.Point(12, 340)
        Me.btnLostKeys.Name = "btnLostKeys"
        Me.btnLostKeys.Size = New System.Drawing.Size(647, 23)
        Me.btnLostKeys.TabIndex = 24
        Me.btnLostKeys.Text = "I have Lost my Security Keys and Need to get them from the Controller (This Comma" & _
            "nd Only Works 3 Times MAX)"
        Me.btnLostKeys.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnSecureDevice)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(9, 369)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(650, 75)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Step 4: Secure the Device"
        '
        'btnSecureDevice
        '
        Me.btnSecureDevice.BackColor = System.Drawing.Color.Red
        Me.btnSecureDevice.Enabled = False
        Me.btnSecureDevice.ForeColor = System.Drawing.Color.Yellow
        Me.btnSecureDevice.Location = New System.Drawing.Point(8, 21)
        Me.btnSecureDevice.Name = "btnSecureDevice"
        Me.btnSecureDevice.Size = New System.Drawing.Size(634, 45)
        Me.btnSecureDevice.TabIndex = 26
        Me.btnSecureDevice.Text = "Secure Device (Do Not Allow Any More Authentication Keys to be Generated, Do Not " & _
            "Allow Retrieval of Security Keys, Turn Off Time Acceleration)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.btnSecureDevice.UseVisualStyleBackColor = False
        '
        'HELP
        '
        Me.HELP.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.HELP.Location = New System.Drawing.Point(4, 21)
        Me.HELP.Name = "HELP"
        Me.HELP.Size = New System.Drawing.Size(643, 93)
        Me.HELP.TabIndex = 27
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.HELP)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 450)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(653, 117)
        Me.GroupBox5.TabIndex = 28
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "HELP"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 600)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(156, 13)
        Me.LinkLabel1.TabIndex = 470
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "AVA Security Quick Start Guide"
        '
        'frmDeviceSecurityConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(672, 622)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnLostKeys)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Expired)
        Me.Name = "frmDeviceSecurityConfiguration"
        Me.Text = "Device Security Configuration"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PubKey7 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey6 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey5 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey4 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey3 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey2 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey1 As System.Windows.Forms.TextBox
    Friend WithEvents PubKey8 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PriKey8 As System.Windows.Forms.TextBox
    Friend WithEvents PriKey7 As System.Windows.Forms.TextBox
    Friend WithEvents PriKey6 As System.Windows.Forms.TextBox
    Friend WithEvents PriKey5 As System.Windows.Forms.TextBox
    Friend WithEvents PriKey4 As System.Windows.Forms.TextBox
    Friend WithEvents PriKey3 As System.Windows.Forms.TextBox
    Friend WithEvents PriKey2 As System.Windows.Forms.TextBox
    Friend WithEvents PriKey1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents AuKey1 As System.Windows.Forms.Label
    Friend WithEvents AuKey2 As System.Windows.Forms.Label
    Friend WithEvents AuKey3 As System.Windows.Forms.Label
    Friend WithEvents AuKey4 As System.Windows.Forms.Label
    Friend WithEvents AuKey5 As System.Windows.Forms.Label
    Friend WithEvents AuKey6 As System.Windows.Forms.Label
    Friend WithEvents AuKey7 As System.Windows.Forms.Label
    Friend WithEvents AuKey8 As System.Windows.Forms.Label
    Friend WithEvents btnRandomPublicKeyGen As System.Windows.Forms.Button
    Friend WithEvents btnRandomPrivateKeyGen As System.Windows.Forms.Button
    Friend WithEvents btnGenerateAuthenticationKey As System.Windows.Forms.Button
    Friend WithEvents Expired As System.Windows.Forms.Label
    Friend WithEvents btnLostKeys As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSecureDevice As System.Windows.Forms.Button
    Friend WithEvents HELP As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
