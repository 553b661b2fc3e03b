' Declares the timer form's per-instance state, a flag taken from frmBASE.APISupport and nine
' ArrayLists, plus the constructor and disposal that build and release its designer components.
Partial Public Class frmFusionTimers
    Inherits System.Windows.Forms.Form

#Region "Variables"
    'Required by the Windows Form Designer

    Public UsingAPI As Boolean = frmBASE.APISupport
    Public FormLoading As Object = True
    Private HoursArray As New ArrayList
    Private MinutesArray As New ArrayList
    Private SecondsArray As New ArrayList
    Private ConstantEventArray As New ArrayList
    Private EndEventArray As New ArrayList
    Private CurrentTimeArray As New ArrayList
    Private TriggerTimerArray As New ArrayList
    Private CancelTimerArray As New ArrayList
    Private RelayArray As New ArrayList
#End Region

    ''' <summary>
    ''' InitializeComponent must run before any code touches the form's controls.
    ''' </summary>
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
            ' Placed in Finally so the base form is disposed even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
