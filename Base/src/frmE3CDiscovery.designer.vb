<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmE3CDiscovery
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
        Me.Devices = New System.Windows.Forms.ListBox()
        Me.Discover = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Discover2 = New System.Windows.Forms.Button()
        Me.CancelDiscovery = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Devices
        '
        Me.Devices.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Devices.FormattingEnabled = True
        Me.Devices.ItemHeight = 26
        Me.Devices.Location = New System.Drawing.Point(12, 12)
        Me.Devices.Name = "Devices"
        Me.Devices.Size = New System.Drawing.Size(257, 394)
        Me.Devices.TabIndex = 70
        '
        'Discover
        '
        Me.Discover.Location = New System.Drawing.Point(275, 12)
        Me.Discover.Name = "Discover"
        Me.Discover.Size = New System.Drawing.Size(181, 33)
        Me.Discover.TabIndex = 71
        Me.Discover.Text = "Discover Device Numbers"
        Me.Discover.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(275, 340)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(181, 66)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Device Names and Numbers are Stored using Device Configuration"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Discover2
        '
        Me.Discover2.Location = New System.Drawing.Point(275, 51)
        Me.Discover2.Name = "Discover2"
        Me.Discover2.Size = New System.Drawing.Size(181, 42)
        Me.Discover2.TabIndex = 75
        Me.Discover2.Text = "Discover Device Numbers and Device Names"
        Me.Discover2.UseVisualStyleBackColor = True
        '
        'CancelDiscovery
        '
        Me.CancelDiscovery.Enabled = False
        Me.CancelDiscovery.Location = New System.Drawing.Point(275, 99)
        Me.CancelDiscovery.Name = "CancelDiscovery"
        Me.CancelDiscovery.Size = New System.Drawing.Size(181, 39)
        Me.CancelDiscovery.TabIndex = 76
        Me.CancelDiscovery.Text = "Cancel Discovery"
        Me.CancelDiscovery.UseVisualStyleBackColor = True
        '
        'frmE3CDiscovery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 417)
        Me.Controls.Add(Me.CancelDiscovery)
        Me.Controls.Add(Me.Discover2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Discover)
        Me.Controls.Add(Me.Devices)
        Me.Name = "frmE3CDiscovery"
        Me.Text = "E3C Device Discovery"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Devices As System.Windows.Forms.ListBox
    Friend WithEvents Discover As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Discover2 As System.Windows.Forms.Button
    Friend WithEvents CancelDiscovery As System.Windows.Forms.Button
End Class
