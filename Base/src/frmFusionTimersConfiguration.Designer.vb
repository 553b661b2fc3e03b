<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFusionTimersConfiguration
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
        Me.Event1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Event4 = New System.Windows.Forms.ComboBox()
        Me.Event3 = New System.Windows.Forms.ComboBox()
        Me.Event2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Event8 = New System.Windows.Forms.ComboBox()
        Me.Event7 = New System.Windows.Forms.ComboBox()
        Me.Event6 = New System.Windows.Forms.ComboBox()
        Me.Event5 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Event12 = New System.Windows.Forms.ComboBox()
        Me.Event11 = New System.Windows.Forms.ComboBox()
        Me.Event10 = New System.Windows.Forms.ComboBox()
        Me.Event9 = New System.Windows.Forms.ComboBox()
        Me.TimerSelection = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Event1
        '
        Me.Event1.DropDownWidth = 200
        Me.Event1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event1.FormattingEnabled = True
        Me.Event1.Location = New System.Drawing.Point(14, 38)
        Me.Event1.Name = "Event1"
        Me.Event1.Size = New System.Drawing.Size(212, 21)
        Me.Event1.TabIndex = 855
        Me.Event1.Tag = "1"
        Me.Event1.Text = "Do Nothing"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Event4)
        Me.GroupBox1.Controls.Add(Me.Event3)
        Me.GroupBox1.Controls.Add(Me.Event2)
        Me.GroupBox1.Controls.Add(Me.Event1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 42)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(243, 158)
        Me.GroupBox1.TabIndex = 856
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "When Timer is Triggered, Execute These Events:"
        '
        'Event4
        '
        Me.Event4.DropDownWidth = 200
        Me.Event4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event4.FormattingEnabled = True
        Me.Event4.Location = New System.Drawing.Point(15, 119)
        Me.Event4.Name = "Event4"
        Me.Event4.Size = New System.Drawing.Size(212, 21)
        Me.Event4.TabIndex = 858
        Me.Event4.Tag = "1"
        Me.Event4.Text = "Do Nothing"
        '
        'Event3
        '
        Me.Event3.DropDownWidth = 200
        Me.Event3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event3.FormattingEnabled = True
        Me.Event3.Location = New System.Drawing.Point(15, 92)
        Me.Event3.Name = "Event3"
        Me.Event3.Size = New System.Drawing.Size(212, 21)
        Me.Event3.TabIndex = 857
        Me.Event3.Tag = "1"
        Me.Event3.Text = "Do Nothing"
        '
        'Event2
        '
        Me.Event2.DropDownWidth = 200
        Me.Event2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event2.FormattingEnabled = True
        Me.Event2.Location = New System.Drawing.Point(14, 65)
        Me.Event2.Name = "Event2"
        Me.Event2.Size = New System.Drawing.Size(212, 21)
        Me.Event2.TabIndex = 856
        Me.Event2.Tag = "1"
        Me.Event2.Text = "Do Nothing"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Event8)
        Me.GroupBox2.Controls.Add(Me.Event7)
        Me.GroupBox2.Controls.Add(Me.Event6)
        Me.GroupBox2.Controls.Add(Me.Event5)
        Me.GroupBox2.Location = New System.Drawing.Point(261, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(243, 158)
        Me.GroupBox2.TabIndex = 859
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Every Second the Timer is Active, Execute These Events (Executed Once per Second)" & _
    ":"
        '
        'Event8
        '
        Me.Event8.DropDownWidth = 200
        Me.Event8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event8.FormattingEnabled = True
        Me.Event8.Location = New System.Drawing.Point(15, 119)
        Me.Event8.Name = "Event8"
        Me.Event8.Size = New System.Drawing.Size(212, 21)
        Me.Event8.TabIndex = 858
        Me.Event8.Tag = "1"
        Me.Event8.Text = "Do Nothing"
        '
        'Event7
        '
        Me.Event7.DropDownWidth = 200
        Me.Event7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event7.FormattingEnabled = True
        Me.Event7.Location = New System.Drawing.Point(15, 92)
        Me.Event7.Name = "Event7"
        Me.Event7.Size = New System.Drawing.Size(212, 21)
        Me.Event7.TabIndex = 857
        Me.Event7.Tag = "1"
        Me.Event7.Text = "Do Nothing"
        '
        'Event6
        '
        Me.Event6.DropDownWidth = 200
        Me.Event6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event6.FormattingEnabled = True
        Me.Event6.Location = New System.Drawing.Point(14, 65)
        Me.Event6.Name = "Event6"
        Me.Event6.Size = New System.Drawing.Size(212, 21)
        Me.Event6.TabIndex = 856
        Me.Event6.Tag = "1"
        Me.Event6.Text = "Do Nothing"
        '
        'Event5
        '
        Me.Event5.DropDownWidth = 200
        Me.Event5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event5.FormattingEnabled = True
        Me.Event5.Location = New System.Drawing.Point(14, 38)
        Me.Event5.Name = "Event5"
        Me.Event5.Size = New System.Drawing.Size(212, 21)
        Me.Event5.TabIndex = 855
        Me.Event5.Tag = "1"
        Me.Event5.Text = "Do Nothing"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Event12)
        Me.GroupBox3.Controls.Add(Me.Event11)
        Me.GroupBox3.Controls.Add(Me.Event10)
        Me.GroupBox3.Controls.Add(Me.Event9)
        Me.GroupBox3.Location = New System.Drawing.Point(510, 42)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 158)
        Me.GroupBox3.TabIndex = 860
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "When Timer Expires, Execute these Events:"
        '
        'Event12
        '
        Me.Event12.DropDownWidth = 200
        Me.Event12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event12.FormattingEnabled = True
        Me.Event12.Location = New System.Drawing.Point(15, 119)
        Me.Event12.Name = "Event12"
        Me.Event12.Size = New System.Drawing.Size(212, 21)
        Me.Event12.TabIndex = 858
        Me.Event12.Tag = "1"
        Me.Event12.Text = "Do Nothing"
        '
        'Event11
        '
        Me.Event11.DropDownWidth = 200
        Me.Event11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event11.FormattingEnabled = True
        Me.Event11.Location = New System.Drawing.Point(15, 92)
        Me.Event11.Name = "Event11"
        Me.Event11.Size = New System.Drawing.Size(212, 21)
        Me.Event11.TabIndex = 857
        Me.Event11.Tag = "1"
        Me.Event11.Text = "Do Nothing"
        '
        'Event10
        '
        Me.Event10.DropDownWidth = 200
        Me.Event10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event10.FormattingEnabled = True
        Me.Event10.Location = New System.Drawing.Point(14, 65)
        Me.Event10.Name = "Event10"
        Me.Event10.Size = New System.Drawing.Size(212, 21)
        Me.Event10.TabIndex = 856
        Me.Event10.Tag = "1"
        Me.Event10.Text = "Do Nothing"
        '
        'Event9
        '
        Me.Event9.DropDownWidth = 200
        Me.Event9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Event9.FormattingEnabled = True
        Me.Event9.Location = New System.Drawing.Point(14, 38)
        Me.Event9.Name = "Event9"
        Me.Event9.Size = New System.Drawing.Size(212, 21)
        Me.Event9.TabIndex = 855
        Me.Event9.Tag = "1"
        Me.Event9.Text = "Do Nothing"
        '
        'TimerSelection
        '
        Me.TimerSelection.BackColor = System.Drawing.Color.Silver
        Me.TimerSelection.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerSelection.Location = New System.Drawing.Point(12, 12)
        Me.TimerSelection.Name = "TimerSelection"
        Me.TimerSelection.Size = New System.Drawing.Size(741, 24)
        Me.TimerSelection.TabIndex = 861
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(10, 203)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 13)
        Me.LinkLabel1.TabIndex = 862
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Fusion Reactor Quick Start Guide"
        '
        'frmFusionTimersConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 224)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TimerSelection)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmFusionTimersConfiguration"
        Me.Text = "Fusion Reactor Timers with TLEE Expansion"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Event1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Event4 As System.Windows.Forms.ComboBox
    Friend WithEvents Event3 As System.Windows.Forms.ComboBox
    Friend WithEvents Event2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Event8 As System.Windows.Forms.ComboBox
    Friend WithEvents Event7 As System.Windows.Forms.ComboBox
    Friend WithEvents Event6 As System.Windows.Forms.ComboBox
    Friend WithEvents Event5 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Event12 As System.Windows.Forms.ComboBox
    Friend WithEvents Event11 As System.Windows.Forms.ComboBox
    Friend WithEvents Event10 As System.Windows.Forms.ComboBox
    Friend WithEvents Event9 As System.Windows.Forms.ComboBox
    Friend WithEvents TimerSelection As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
