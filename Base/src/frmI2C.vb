' Designer-side part of the frmI2C form: each instance copies frmBASE.APISupport into UsingAPI at
' construction, declares TextBox arrays of 22 and 18 slots (VB bounds are inclusive), calls
' InitializeComponent, and on Dispose frees the components container before base disposal runs in
' the Finally block.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmI2C
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean = frmBASE.APISupport
    Dim txArray(21) As TextBox
    Dim rxArray(17) As TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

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
End Class
