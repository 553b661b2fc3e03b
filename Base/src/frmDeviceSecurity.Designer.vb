<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeviceSecurity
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnSetupSecurity = New System.Windows.Forms.Button()
        Me.BtnTestSecurityConfiguration = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(518, 60)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Marry the Software you Develop to a Particular NCD Device.  Security Settings pre" & _
    "vent your software from working with Every NCD Device Manufactured, keeping you " & _
    " in control of  Authorized users."
        '
        'BtnSetupSecurity
        '
        Me.BtnSetupSecurity.Location = New System.Drawing.Point(10, 48)
        Me.BtnSetupSecurity.Name = "BtnSetupSecurity"
        Me.BtnSetupSecurity.Size = New System.Drawing.Size(518, 34)
        Me.BtnSetupSecurity.TabIndex = 15
        Me.BtnSetupSecurity.Text = "Setup Security Configuration (Change the Demo Keys to Real Keys for your Applicat" & _
    "ion)"
        Me.BtnSetupSecurity.UseVisualStyleBackColor = True
        '
        'BtnTestSecurityConfiguration
        '
        Me.BtnTestSecurityConfiguration.Location = New System.Drawing.Point(12, 8)
        Me.BtnTestSecurityConfiguration.Name = "BtnTestSecurityConfiguration"
        Me.BtnTestSecurityConfiguration.Size = New System.Drawing.Size(518, 34)
        Me.BtnTestSecurityConfiguration.TabIndex = 16
        Me.BtnTestSecurityConfiguration.Text = "Demonstrate Security Features (Using Demo Keys Built Into the Controller)"
        Me.BtnTestSecurityConfiguration.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 145)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(156, 13)
        Me.LinkLabel1.TabIndex = 470
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "AVA Security Quick Start Guide"
        '
        'frmDeviceSecurity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 168)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.BtnTestSecurityConfiguration)
        Me.Controls.Add(Me.BtnSetupSecurity)
        Me.Controls.Add(Me.Label2)
        Me.Name = "frmDeviceSecurity"
        Me.Text = "Device Security"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnSetupSecurity As System.Windows.Forms.Button
    Friend WithEvents BtnTestSecurityConfiguration As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
