' Declares a designer-generated partial form that holds a link label, a packet text box, an NCD
' component and several lists and flags. The constructor creates the controls, and Dispose
' releases the designer components before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPush
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PacketSample As System.Windows.Forms.TextBox

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form instance is created, so later changes to that
    ''' setting do not reach an existing form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public EvaluationParametersButton As Integer
    ''' <summary>
    ''' VB array bounds are inclusive, so this holds thirteen bytes, indexed 0 through 12.
    ''' </summary>
    Public B(12) As Byte
    Public ExtractionMethod As Integer
    Private SetupEvaluation As New ArrayList
    Private SensorSummary As New ArrayList
    Private DataSources As New ArrayList
    Private LoadingForm As Boolean = True
    Private LocalRemoteArray As New ArrayList
    Private SensorCellArray As New ArrayList
    Public PacketSize As Integer = 0
    Private PuaseUpdateFalg As Boolean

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
            ' Inside Finally, so base disposal still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
