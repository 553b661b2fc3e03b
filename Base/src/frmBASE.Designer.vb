<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBASE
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.optTCP = New System.Windows.Forms.RadioButton()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.optSerial = New System.Windows.Forms.RadioButton()
        Me.txtComPort = New System.Windows.Forms.TextBox()
        Me.txtBaud = New System.Windows.Forms.TextBox()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.btnDisconnect = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.chkDecimal = New System.Windows.Forms.CheckBox()
        Me.Screens = New System.Windows.Forms.ListBox()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optTCP)
        Me.GroupBox1.Controls.Add(Me.txtHost)
        Me.GroupBox1.Controls.Add(Me.txtPort)
        Me.GroupBox1.Controls.Add(Me.optSerial)
        Me.GroupBox1.Controls.Add(Me.txtComPort)
        Me.GroupBox1.Controls.Add(Me.txtBaud)
        Me.GroupBox1.Controls.Add(Me.btnConnect)
        Me.GroupBox1.Controls.Add(Me.btnDisconnect)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 110)
        Me.GroupBox1.Text = "Connection"
        '
        'optTCP
        '
        Me.optTCP.Checked = True
        Me.optTCP.Location = New System.Drawing.Point(10, 20)
        Me.optTCP.Name = "optTCP"
        Me.optTCP.Size = New System.Drawing.Size(100, 22)
        Me.optTCP.Text = "Network"
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(115, 20)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(140, 20)
        Me.txtHost.Text = "127.0.0.1"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(265, 20)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(60, 20)
        Me.txtPort.Text = "2101"
        '
        'optSerial
        '
        Me.optSerial.Location = New System.Drawing.Point(10, 48)
        Me.optSerial.Name = "optSerial"
        Me.optSerial.Size = New System.Drawing.Size(100, 22)
        Me.optSerial.Text = "Serial Port"
        '
        'txtComPort
        '
        Me.txtComPort.Location = New System.Drawing.Point(115, 48)
        Me.txtComPort.Name = "txtComPort"
        Me.txtComPort.Size = New System.Drawing.Size(140, 20)
        Me.txtComPort.Text = "COM1"
        '
        'txtBaud
        '
        Me.txtBaud.Location = New System.Drawing.Point(265, 48)
        Me.txtBaud.Name = "txtBaud"
        Me.txtBaud.Size = New System.Drawing.Size(60, 20)
        Me.txtBaud.Text = "115200"
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(115, 76)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(100, 25)
        Me.btnConnect.Text = "Connect"
        '
        'btnDisconnect
        '
        Me.btnDisconnect.Location = New System.Drawing.Point(225, 76)
        Me.btnDisconnect.Name = "btnDisconnect"
        Me.btnDisconnect.Size = New System.Drawing.Size(100, 25)
        Me.btnDisconnect.Text = "Disconnect"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 128)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(400, 36)
        Me.lblStatus.Text = "Not connected."
        '
        'chkDecimal
        '
        Me.chkDecimal.Location = New System.Drawing.Point(12, 166)
        Me.chkDecimal.Name = "chkDecimal"
        Me.chkDecimal.Size = New System.Drawing.Size(400, 22)
        Me.chkDecimal.Text = "Show command values in decimal"
        '
        'Screens
        '
        Me.Screens.Location = New System.Drawing.Point(12, 192)
        Me.Screens.Name = "Screens"
        Me.Screens.Size = New System.Drawing.Size(400, 290)
        '
        'btnOpen
        '
        Me.btnOpen.Location = New System.Drawing.Point(312, 488)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(100, 25)
        Me.btnOpen.Text = "Open"
        '
        'frmBASE
        '
        Me.ClientSize = New System.Drawing.Size(424, 522)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.chkDecimal)
        Me.Controls.Add(Me.Screens)
        Me.Controls.Add(Me.btnOpen)
        Me.Name = "frmBASE"
        Me.Text = "Device Configuration"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optTCP As System.Windows.Forms.RadioButton
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents optSerial As System.Windows.Forms.RadioButton
    Friend WithEvents txtComPort As System.Windows.Forms.TextBox
    Friend WithEvents txtBaud As System.Windows.Forms.TextBox
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents btnDisconnect As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents chkDecimal As System.Windows.Forms.CheckBox
    Friend WithEvents Screens As System.Windows.Forms.ListBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button
End Class
