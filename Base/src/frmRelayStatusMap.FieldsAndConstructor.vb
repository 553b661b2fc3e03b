' Holds the relay status map form's setup: each new form reads API support from frmBASE, the
' constructor builds the designer controls, and disposal frees designer components before base
' cleanup.
Imports Base.modMain
Imports NCDLib.ApiEnums

Partial Public Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public UsingAPI As Boolean = frmBASE.APISupport
    Public FormLoading As Object = True
    Dim RelayArray As New ArrayList
    Dim ProXRArray As New ArrayList
    Dim ReactorArray As New ArrayList
    Dim IxbelioArray As New ArrayList
    Dim OverrideArray As New ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only on an explicit dispose, and only when the designer created
            ' any.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so base cleanup still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
