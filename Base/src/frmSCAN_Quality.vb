' Holds the designer-side half of a Windows Forms window. The constructor builds the controls
' through InitializeComponent, and Dispose releases the shared components container. The labels
' are declared WithEvents so handler methods can attach to them with Handles clauses. The
' remaining fields keep per-instance counters, flags and a copied API setting.
Imports System.Threading
Imports System.Windows.Forms
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSCAN_Quality
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers such as UsingAPI and RelayUnderTest run before this body, so they already
    ''' hold their values when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' When disposing is False, the call comes from finalization, so managed objects are
            ' left alone; components stays Nothing if no designer component was ever added.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents R34 As System.Windows.Forms.Label
    Friend WithEvents R35 As System.Windows.Forms.Label
    Friend WithEvents R36 As System.Windows.Forms.Label
    Friend WithEvents R37 As System.Windows.Forms.Label
    Friend WithEvents R38 As System.Windows.Forms.Label
    Friend WithEvents R39 As System.Windows.Forms.Label
    Friend WithEvents R40 As System.Windows.Forms.Label
    Friend WithEvents R0 As System.Windows.Forms.Label
    Friend WithEvents SCAN1 As System.Windows.Forms.Label
    Friend WithEvents SCAN2 As System.Windows.Forms.Label
    Friend WithEvents SCAN3 As System.Windows.Forms.Label
    Friend WithEvents SCAN4 As System.Windows.Forms.Label
    Friend WithEvents SCAN5 As System.Windows.Forms.Label
    Friend WithEvents SCAN6 As System.Windows.Forms.Label
    Friend WithEvents SCAN7 As System.Windows.Forms.Label
    Friend WithEvents SCAN8 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label

    Friend WithEvents Label19 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label

    Public NCDComponent1 As NCD.NCDComponent
    Private Relay As Integer
    ''' <summary>
    ''' A VB array bound gives the upper index, so this holds 11 flags, indices 0 through 10.
    ''' </summary>
    Private PASSBank(10) As Boolean
    Private Bank As Integer
    Private Test85 As Boolean = False
    Private Test86 As Boolean = False
    Private InputArray As ArrayList
    ''' <summary>
    ''' Only the starting values are set here: 1 for RelayUnderTest and 8 for MaxRelays.
    ''' </summary>
    Private RelayUnderTest As Integer = 1
    Private MaxRelays As Integer = 8
    Private OnOff As Boolean
    Private ToggleNew As Integer
    Private ToggleOld As Integer
    ''' <summary>
    ''' Reads frmBASE.APISupport once, when the instance is constructed, so later changes to that
    ''' value are not seen here.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

End Class
