' Holds the form's per-instance state: a flag copied from frmBASE.APISupport, a loading flag that
' starts True, and ten empty ArrayLists. The constructor builds the designer controls, and Dispose
' releases them.
Imports ALDAVO.GlobalVariables
Imports ALDAVO

Partial Public Class frmFusionTimersTLEE
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "################# VARIABLES ################"
    ''' <summary>
    ''' Copied once when the instance is created, so later changes to frmBASE.APISupport do not
    ''' reach this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public FormLoading = True
    Private HoursArray As New System.Collections.ArrayList
    Private MinutesArray As New System.Collections.ArrayList
    Private SecondsArray As New System.Collections.ArrayList
    Private ConstantEventArray As New System.Collections.ArrayList
    Private EndEventArray As New System.Collections.ArrayList
    Private CurrentTimeArray As New System.Collections.ArrayList
    Private TriggerTimerArray As New System.Collections.ArrayList
    Private CancelTimerArray As New System.Collections.ArrayList
    Private RelayArray As New System.Collections.ArrayList
    Private SetupTimerEventsArray As New System.Collections.ArrayList

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
