' A partial Windows Forms class that declares the form's controls and a few fields holding relay
' state and a reference to an NCD.NCDComponent. Every control is declared WithEvents, so event
' procedures in other parts of this partial class can attach to them with Handles clauses.
' Construction runs the field initializers first, which copy frmBASE.APISupport into UsingAPI, and
' then calls InitializeComponent. Dispose releases the components container and then hands off to
' Form.Dispose.
Imports NCD
Imports System.Xml.Serialization
Imports NcdBaseDll

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEldeNexFusion
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is declared WithEvents, assigning a new control to it detaches handlers
    ''' from the old object and attaches them to the new one. Setting it to Nothing silently stops
    ''' those handlers from firing.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' An HScrollBar's Value stays between Minimum and Maximum minus LargeChange plus one. Any code
    ''' that treats Value as a count must take that upper limit into account.
    ''' </summary>
    Friend WithEvents SetRelays As System.Windows.Forms.HScrollBar
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The TReadN text boxes and ReadN buttons are declared in numbered pairs from 1 to 8. Keep the
    ''' same number on both members of a pair if a pair is added or renamed.
    ''' </summary>
    Friend WithEvents TRead8 As System.Windows.Forms.TextBox
    Friend WithEvents Read8 As System.Windows.Forms.Button
    Friend WithEvents TRead7 As System.Windows.Forms.TextBox
    Friend WithEvents Read7 As System.Windows.Forms.Button
    Friend WithEvents TRead6 As System.Windows.Forms.TextBox
    Friend WithEvents Read6 As System.Windows.Forms.Button
    Friend WithEvents TRead5 As System.Windows.Forms.TextBox
    Friend WithEvents Read5 As System.Windows.Forms.Button
    Friend WithEvents TRead4 As System.Windows.Forms.TextBox
    Friend WithEvents Read4 As System.Windows.Forms.Button
    Friend WithEvents TRead3 As System.Windows.Forms.TextBox
    Friend WithEvents Read3 As System.Windows.Forms.Button
    Friend WithEvents TRead2 As System.Windows.Forms.TextBox
    Friend WithEvents Read2 As System.Windows.Forms.Button
    Friend WithEvents TRead1 As System.Windows.Forms.TextBox
    Friend WithEvents Read1 As System.Windows.Forms.Button
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ReadAll8 As System.Windows.Forms.Button
    Friend WithEvents btnDisplayRelayStatusMap As System.Windows.Forms.Button
    Friend WithEvents btnIndividualRelays As System.Windows.Forms.Button
    Friend WithEvents btnRelayTimers As System.Windows.Forms.Button
    Friend WithEvents btnRelayGrouping As System.Windows.Forms.Button
    Friend WithEvents SetBank As System.Windows.Forms.HScrollBar
    Friend WithEvents btnReverse As System.Windows.Forms.Button
    Friend WithEvents btnInvert As System.Windows.Forms.Button
    Friend WithEvents btnAllOff As System.Windows.Forms.Button
    Friend WithEvents btnAllOn As System.Windows.Forms.Button
    Friend WithEvents btnRelayFlashers As System.Windows.Forms.Button
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnReadRefreshing As System.Windows.Forms.Button
    Friend WithEvents btnManualRefreshing As System.Windows.Forms.Button
    Friend WithEvents btnAutomaticRefeshing As System.Windows.Forms.Button
    Friend WithEvents btnManualRefresh As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MORE As System.Windows.Forms.Button

    ''' <summary>
    ''' Relay1 through Relay32 give 32 relay labels, declared alternately with unrelated LabelNN
    ''' fields. The numeric suffix, not the declaration order, is what ties a label to a relay
    ''' number.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Relay1 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Relay17 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Relay2 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Relay18 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Relay3 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Relay19 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Relay4 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Relay20 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Relay5 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Relay21 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Relay6 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Relay22 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Relay7 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Relay23 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Relay8 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Relay24 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Relay9 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Relay25 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Relay10 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Relay26 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Relay11 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Relay27 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Relay12 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Relay28 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Relay13 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Relay29 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Relay14 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Relay30 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Relay15 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Relay31 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Relay16 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Relay32 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents DetailMap As System.Windows.Forms.Button
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread. Its handlers can therefore update
    ''' these labels directly without Invoke, but a slow handler will freeze the form while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents IxbelioControlled As System.Windows.Forms.Label
    Friend WithEvents EldeNexControlled As System.Windows.Forms.Label
    Friend WithEvents ReactorControlled As System.Windows.Forms.Label
    Friend WithEvents IxbelioOn As System.Windows.Forms.Label
    Friend WithEvents ReactorOn As System.Windows.Forms.Label
    Friend WithEvents EldeNexOn As System.Windows.Forms.Label
    Friend WithEvents MaskOR_Off As System.Windows.Forms.Label
    Friend WithEvents MaskAND_On As System.Windows.Forms.Label
    Friend WithEvents MaskOR_On As System.Windows.Forms.Label
    Friend WithEvents MaskAND_Off As System.Windows.Forms.Label
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents StoreCell As System.Windows.Forms.Button
    Friend WithEvents RecallCell As System.Windows.Forms.Button
    Friend WithEvents ViewCell As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal. Convert it explicitly before using it as an index or a
    ''' byte value, because implicit narrowing can round or overflow.
    ''' </summary>
    Friend WithEvents SelectCell As System.Windows.Forms.NumericUpDown
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents Upload As System.Windows.Forms.Button
    Friend WithEvents Download As System.Windows.Forms.Button
    ''' <summary>
    ''' ShowDialog returns a DialogResult. FileName is only meaningful when that result is OK, so a
    ''' cancelled dialog must not be treated as a chosen path.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The menu items below come in pairs that act on one relay or on all relays. A per-relay
    ''' handler can read GiveControl.SourceControl to find the control the menu was opened on, and
    ''' that value is Nothing if the menu was shown by code instead.
    ''' </summary>
    Friend WithEvents GiveControl As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GiveControlOfThisRelayToEldeNexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToEldeNexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveControlOfThisRelayToReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveControlOfThisRelayToIxbelioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioANReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GiveAllRelaysToIxbelioORReactorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label

    ''' <summary>
    ''' This field is declared without WithEvents, so Handles clauses cannot bind to its events and
    ''' AddHandler would be needed. The constructor body does not set it, so it stays Nothing until
    ''' something assigns it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' The initializer runs once, when the instance is created and before InitializeComponent. The
    ''' Boolean is a copy, so a later change to frmBASE.APISupport does not reach an already open
    ''' form unless this field is reassigned.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Dim at class level makes this field Private. It starts as Nothing and has no initializer
    ''' here.
    ''' </summary>
    Dim config As NcdBaseConfig
    ''' <summary>
    ''' An ArrayList stores items as Object, so reads need a cast back to the stored type. A wrong
    ''' cast fails at run time rather than at compile time. The list starts empty.
    ''' </summary>
    Private RelayArray As New ArrayList
    ''' <summary>
    ''' The array is Nothing until it is assigned or given a size with ReDim. Indexing it before
    ''' that throws a NullReferenceException, and ReDim without Preserve discards earlier contents.
    ''' </summary>
    Private RelayStat() As Byte

    ''' <summary>
    ''' InitializeComponent has to run before any code that touches the WithEvents control fields,
    ''' because they hold Nothing until it assigns them. Add new constructor logic after this call,
    ''' not before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that the base Dispose still runs when disposing the container
        ' throws. Without it the form's window handle and child controls could be left undisposed.
        Try
            ' A disposing value of False means the call came from the finalizer, when other
            ' managed objects may already be finalized, so the container is only touched on an
            ' explicit Dispose. components can also be Nothing when no container-hosted component
            ' was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Form.Dispose disposes the controls in the Controls collection and releases the
            ' window handle. This call must stay last so the container is cleaned up while the
            ' form is still intact.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
