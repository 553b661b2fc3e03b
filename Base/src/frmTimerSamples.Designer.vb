<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimerSamples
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimerSamples))
        Me.Test1 = New System.Windows.Forms.Button()
        Me.Test2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Test3Cancel = New System.Windows.Forms.Button()
        Me.Test3C = New System.Windows.Forms.Button()
        Me.Test3B = New System.Windows.Forms.Button()
        Me.Test3A = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Test4 = New System.Windows.Forms.Button()
        Me.Test4Cancel = New System.Windows.Forms.Button()
        Me.TX = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Test1
        '
        Me.Test1.Location = New System.Drawing.Point(12, 12)
        Me.Test1.Name = "Test1"
        Me.Test1.Size = New System.Drawing.Size(672, 44)
        Me.Test1.TabIndex = 0
        Me.Test1.Text = "Test 1: Demo All 16 Timers Activating the First 16 Relays, Then Deactivating 1 Au" & _
            "tomatically Every Second"
        Me.Test1.UseVisualStyleBackColor = True
        '
        'Test2
        '
        Me.Test2.Location = New System.Drawing.Point(12, 62)
        Me.Test2.Name = "Test2"
        Me.Test2.Size = New System.Drawing.Size(672, 44)
        Me.Test2.TabIndex = 1
        Me.Test2.Text = " Test 2: Demo 8 Timers Activating Bank 2 Relays, Deactivating 1 Automatically Eve" & _
            "ry Second while Handling Serial Communications"
        Me.Test2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Test3Cancel)
        Me.GroupBox1.Controls.Add(Me.Test3C)
        Me.GroupBox1.Controls.Add(Me.Test3B)
        Me.GroupBox1.Controls.Add(Me.Test3A)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 112)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(672, 162)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Test 3: Keep Alive Timer"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(660, 57)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Test3Cancel
        '
        Me.Test3Cancel.Location = New System.Drawing.Point(529, 77)
        Me.Test3Cancel.Name = "Test3Cancel"
        Me.Test3Cancel.Size = New System.Drawing.Size(137, 23)
        Me.Test3Cancel.TabIndex = 3
        Me.Test3Cancel.Text = "Cancel All Timers"
        Me.Test3Cancel.UseVisualStyleBackColor = True
        '
        'Test3C
        '
        Me.Test3C.Location = New System.Drawing.Point(6, 77)
        Me.Test3C.Name = "Test3C"
        Me.Test3C.Size = New System.Drawing.Size(517, 23)
        Me.Test3C.TabIndex = 2
        Me.Test3C.Text = "Step 3: Return Controller to normal state where all relays are off when power is " & _
            "applied."
        Me.Test3C.UseVisualStyleBackColor = True
        '
        'Test3B
        '
        Me.Test3B.Location = New System.Drawing.Point(6, 48)
        Me.Test3B.Name = "Test3B"
        Me.Test3B.Size = New System.Drawing.Size(660, 23)
        Me.Test3B.TabIndex = 1
        Me.Test3B.Text = "Step 2: Keep Pressing this Button to Keep the Relay On.  If you stop pressing thi" & _
            "s button, the relay will turn off within 5 Seconds."
        Me.Test3B.UseVisualStyleBackColor = True
        '
        'Test3A
        '
        Me.Test3A.Location = New System.Drawing.Point(6, 19)
        Me.Test3A.Name = "Test3A"
        Me.Test3A.Size = New System.Drawing.Size(660, 23)
        Me.Test3A.TabIndex = 0
        Me.Test3A.Text = "Step 1: Program Relay 1 to Turn On when Power is First Applied to the Controller"
        Me.Test3A.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Test4)
        Me.GroupBox2.Controls.Add(Me.Test4Cancel)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 280)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(672, 102)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test 4: Server Reboot Timer Test"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(660, 55)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Test4
        '
        Me.Test4.Location = New System.Drawing.Point(6, 19)
        Me.Test4.Name = "Test4"
        Me.Test4.Size = New System.Drawing.Size(517, 23)
        Me.Test4.TabIndex = 5
        Me.Test4.Text = "Server Timer: Click this button to start the timer, keep clicking this button to " & _
            "keep the server from rebooting."
        Me.Test4.UseVisualStyleBackColor = True
        '
        'Test4Cancel
        '
        Me.Test4Cancel.Location = New System.Drawing.Point(529, 19)
        Me.Test4Cancel.Name = "Test4Cancel"
        Me.Test4Cancel.Size = New System.Drawing.Size(137, 23)
        Me.Test4Cancel.TabIndex = 4
        Me.Test4Cancel.Text = "Cancel All Timers"
        Me.Test4Cancel.UseVisualStyleBackColor = True
        '
        'TX
        '
        Me.TX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX.Location = New System.Drawing.Point(12, 388)
        Me.TX.Name = "TX"
        Me.TX.Size = New System.Drawing.Size(672, 22)
        Me.TX.TabIndex = 57
        '
        'frmTimerSamples
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 418)
        Me.Controls.Add(Me.TX)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Test2)
        Me.Controls.Add(Me.Test1)
        Me.Name = "frmTimerSamples"
        Me.Text = "Timer Test"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Test1 As System.Windows.Forms.Button
    Friend WithEvents Test2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Test3Cancel As System.Windows.Forms.Button
    Friend WithEvents Test3C As System.Windows.Forms.Button
    Friend WithEvents Test3B As System.Windows.Forms.Button
    Friend WithEvents Test3A As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Test4 As System.Windows.Forms.Button
    Friend WithEvents Test4Cancel As System.Windows.Forms.Button
    Friend WithEvents TX As System.Windows.Forms.TextBox
End Class
