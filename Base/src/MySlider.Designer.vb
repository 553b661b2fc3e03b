<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MySlider
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbValue = New System.Windows.Forms.Label()
        Me.lbName = New System.Windows.Forms.Label()
        Me.PWMM_0 = New System.Windows.Forms.HScrollBar()
        Me.SuspendLayout()
        '
        'lbValue
        '
        Me.lbValue.BackColor = System.Drawing.Color.White
        Me.lbValue.Dock = System.Windows.Forms.DockStyle.Right
        Me.lbValue.Location = New System.Drawing.Point(396, 0)
        Me.lbValue.Name = "lbValue"
        Me.lbValue.Size = New System.Drawing.Size(25, 20)
        Me.lbValue.TabIndex = 68
        Me.lbValue.Text = "255"
        Me.lbValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbName
        '
        Me.lbName.BackColor = System.Drawing.Color.White
        Me.lbName.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbName.Location = New System.Drawing.Point(0, 0)
        Me.lbName.Name = "lbName"
        Me.lbName.Size = New System.Drawing.Size(27, 20)
        Me.lbName.TabIndex = 67
        Me.lbName.Text = "ALL"
        Me.lbName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PWMM_0
        '
        Me.PWMM_0.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PWMM_0.LargeChange = 1
        Me.PWMM_0.Location = New System.Drawing.Point(31, 2)
        Me.PWMM_0.Maximum = 255
        Me.PWMM_0.Name = "PWMM_0"
        Me.PWMM_0.Size = New System.Drawing.Size(360, 16)
        Me.PWMM_0.TabIndex = 69
        '
        'MySlider
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PWMM_0)
        Me.Controls.Add(Me.lbValue)
        Me.Controls.Add(Me.lbName)
        Me.Name = "MySlider"
        Me.Size = New System.Drawing.Size(421, 20)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbValue As System.Windows.Forms.Label
    Friend WithEvents lbName As System.Windows.Forms.Label
    Friend WithEvents PWMM_0 As System.Windows.Forms.HScrollBar

End Class
