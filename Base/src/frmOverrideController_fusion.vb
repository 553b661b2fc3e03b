'---------------------------------------------------------------------------------
' File Name: frmOverrideController_fusion.vb
' NOTES: This is the fusion controller for ProXR
'---------------------------------------------------------------------------------
Imports NCDComponent.NCD.NCDComponent
Imports NCDComponent.NCD.NcdProXRLiteDevice
Imports NCDComponent.NCD.NcdProXRLiteDevice.ProXR_ReadRelayBufferFlags
Imports NCDComponent.NCD.NcdProXRLiteDevice.ProXR_GetSetTurnRelayFlags



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOverrideController_fusion
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is only declared here, so it holds Nothing until something assigns it, and a call
    ''' through it before then throws NullReferenceException. Because it is Public, any code holding
    ''' the form can replace the instance.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent    'Creates the new instance called NCDComponent1
    ''' <summary>
    ''' This starts False on every new form and nothing here resets it. Because it is Public, any
    ''' code holding the form can set it, and it only has effect where code reads it.
    ''' </summary>
    Public CancelTestClick As Boolean = False       'Creates a flag, it is set when the user clicks on cancel test button

    ''' <summary>
    ''' These arrays are declared without a size and stay Nothing until assigned. Indexing or
    ''' looping over one before then throws NullReferenceException.
    ''' </summary>
    Private ProXRLiteTurnRelayButtons() As Button
    Private ProXRLiteRelayStatusLabels() As Label
    Private ProXRLiteControlStatusLabels() As Label
    Private ProXRLiteReadRelayButtons() As Button
    Private ProXRLiteComputerControlsRelays() As Button
    Private ProXRLiteDeviceControlsRelays() As Button
    Private ProXRLiteQueryControlRelays() As Button
    Private ReactorControlsRelays() As Button
    Private IxbelioAndReactorControlsRelays() As Button
    Private IxbelioOrReactorControlsRelays() As Button
    ''' <summary>
    ''' Field initializers run before the constructor body, so this reads frmBASE.APISupport once,
    ''' when the form is created and before InitializeComponent. A later change to that setting does
    ''' not reach a form that is already open.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Every WithEvents control above stays Nothing until InitializeComponent assigns it, and that
    ''' assignment is what attaches any Handles clauses. Code that touches a control must run after
    ''' this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be gone, so the container is only touched on an explicit
            ' Dispose. The container is also Nothing when the designer created no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form still releases its handle and child controls
            ' even if disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
