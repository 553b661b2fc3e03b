' Partial form class holding the form's state: a public device component and checksum, two lists,
' and Boolean flags starting False; the constructor builds the designer controls and Dispose frees
' the component container first.
Imports NCD

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public NCDComponent1 As NCDComponent
    Public Checksum As Integer
    ''' <summary>
    ''' Both lists stay Nothing until they are created elsewhere.
    ''' </summary>
    Dim PassFailArray As ArrayList
    Dim ADInputArray As ArrayList
    Dim DeviceUp0 As Boolean = False
    Dim DeviceUp1 As Boolean = False
    Dim DeviceUp2 As Boolean = False

    Dim DeviceDown0 As Boolean = False
    Dim DeviceDown1 As Boolean = False
    Dim DeviceDown2 As Boolean = False
    Dim Active0 As Boolean = False
    Dim Active1 As Boolean = False
    Dim Active2 As Boolean = False

    Dim Test85 As Boolean = False
    Dim Test86 As Boolean = False

    ''' <summary>
    ''' Read once when the form is constructed, so later changes to frmBASE.APISupport do not reach
    ''' this copy.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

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
            ' Placed in Finally so it runs even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
