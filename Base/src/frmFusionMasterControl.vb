' Reads, changes and backs up the settings of one controller reached through NCDComponent1. It
' sends short command byte arrays with WriteBytesAPI and reads one-byte replies with ReadByteAPI,
' or reads and writes EEPROM and block data through the NCDLib calls. On load it queries the mode,
' the powerup flags, the three processing states and three speed bytes into its controls while
' ControlsFunction is False, then sets ControlsFunction True so that later user changes are sent
' at once, most of them followed by ReloadLimits. The Upload and Download buttons move sections
' between the controller and fixed-size backup files, and each button family remembers its last
' path in an NcdBaseConfig that is saved on every change. Option Strict Off lets untyped
' parameters and implicit numeric narrowing, such as an Integer placed in a Byte array, compile
' throughout.
Option Strict Off
Imports System.IO

''' <summary>
''' Settings panel for one controller reached through NCDComponent1. Every backup file written here
''' has the same layout: an Int32 1, an Int32 length, 64 flag bytes, then 2113536 data bytes. Flag n
''' set to 1 marks section n as filled. Section n occupies the 33024 bytes starting at n * 33024: 1
''' device EEPROM at 33024, 2 ProXR macros at 66048, 3 Ixbelio at 99072, 4 Reactor EEPROM at
''' 132096, 5 Reactor blocks at 165120, 6 Remote Access at 198144. Each Download button writes a
''' full-size file with only its own flags set. Each Upload button acts only on sections whose flag
''' is 1, so any of these files can be given to any Upload button.
''' </summary>
Public Class frmFusionMasterControl

    ''' <summary>
    ''' The creator must assign this before the form loads, because Load sends commands through it
    ''' at once. btnChangeMode_Click hands it on to frmDeviceMode the same way.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is constructed, so a later change there does
    ''' not reach an open form. It goes to every WriteBytesAPI and ReadByteAPI call except the one
    ''' in ReloadLimits, selects the API note in CMD_Data, and adds " (API Mode)" to the title.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Gate for every CheckedChanged and ValueChanged handler that sends a command: while it is
    ''' False, setting a control from a controller reading changes only the screen. Load and
    ''' ReadCurrentSettings clear it. Load sets it True when it finishes, and RebootNow_Click sets
    ''' it True after its re-read.
    ''' </summary>
    Public ControlsFunction As Boolean = False
    ''' <summary>
    ''' Set in Load. The GetLastUsedFilename and SetLastUsedFilename members dereference it, so they
    ''' work only after Load has run.
    ''' </summary>
    Private config As NcdBaseConfig

    ''' <summary>
    ''' Joins two bytes into one word, high byte first: MSB 1 and LSB 44 give 1 * 256 + 44 = 300.
    ''' The parameters and the result are untyped Object, so the arithmetic is late-bound.
    ''' </summary>
    Public Function ConvertWord(ByVal MSB, ByVal LSB)
        Return (MSB * 256) + LSB
    End Function

    Private Sub Master_Control_Load_Form(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Cleared before any reading, so the Checked and Value assignments below do not fire
        ' handlers that would write the same values straight back to the controller.
        ControlsFunction = False
        ' Loaded before any button can ask for a remembered file path.
        config = NcdBaseConfig.Load()

        If UsingAPI Then
            Text = Text + " (API Mode)"
        End If

        ' The mode is checked first. If the controller gives no answer, CheckMode shows a message,
        ' but the reads below still run.
        CheckMode()
        ReadPowerupSettings()

        ReadCurrentSettings()
        ReadTrapTime()

        ReadEventProcessingSpeed()
        ReadRemoteEventProcessingSpeed()

        ' Turned on only after every control holds its controller value, so from here on each user
        ' change is sent.
        ControlsFunction = True

    End Sub

    ''' <summary>
    ''' Address 142 holds one byte of powerup flags: bit value 1 for Ixbelio events, 2 for Reactor
    ''' events, 4 for remote data collection. When the read returns Nothing, the radio buttons keep
    ''' their designer default of On.
    ''' </summary>
    Sub ReadPowerupSettings()

        Dim caAddress As Integer = 0
        Dim Value() As Byte
        caAddress = 142
        Value = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, caAddress, 1)

        If Not Value Is Nothing Then

            ' Each flag is tested on its own bit, so the other bits do not matter. For example, a
            ' stored 6 (2 + 4) selects Ixbelio Off, Reactor On and remote On.
            If (Value(0) And 1) = 1 Then
                TE_PUP_On.Checked = True
            Else
                TE_PUP_Off.Checked = True
            End If

            If (Value(0) And 2) = 2 Then
                RE_PUP_On.Checked = True
            Else
                RE_PUP_Off.Checked = True
            End If

            If (Value(0) And 4) = 4 Then
                RA_PUP_On.Checked = True
            Else
                RA_PUP_Off.Checked = True
            End If


        End If

    End Sub


    ''' <summary>
    ''' Packs the three powerup choices into the byte at address 142. Example: Ixbelio on, Reactor
    ''' off, remote on gives 1 + 4 = 5. Only FormClosing calls this, so powerup choices reach the
    ''' controller when the form closes.
    ''' </summary>
    Public Sub StorePowerupSettings()
        Dim Value As Byte = 0
        Dim Address As Integer
        If TE_PUP_On.Checked Then Value = Value + 1
        If RE_PUP_On.Checked Then Value = Value + 2
        If RA_PUP_On.Checked Then Value = Value + 4
        Address = 142
        ' The byte goes back to the same address that ReadPowerupSettings reads. The bits above 4
        ' are always written as zero.
        ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, Address, New Byte() {Value})
    End Sub

    ''' <summary>
    ''' Queries the on/off state of Ixbelio processing, Reactor processing and remote data
    ''' collection, one command and one reply byte each, and selects the matching radio buttons.
    ''' </summary>
    Public Sub ReadCurrentSettings()
        ' Cleared so that selecting buttons here does not send the states back. This method never
        ' sets it True again, so its callers do that: Load, and RebootNow_Click.
        ControlsFunction = False
        Dim Answer As Integer
        Dim Ixbelio As Integer
        Dim Reactor As Integer
        Dim RDC As Integer

        ' A third byte of 2 asks for the current state. The On and Off handlers send the same
        ' first two bytes with 1 or 0 to set it.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &HF6, 2})


        Ixbelio = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        ' Only replies of 0 and 1 change a button. Any other value, such as the -1 that CheckMode
        ' treats as no contact, keeps the previous selection.
        If Ixbelio = 0 Then
            IxbelioOff.Checked = True
        ElseIf Ixbelio = 1 Then
            IxbelioOn.Checked = True
        End If


        ' Reactor and remote data collection share the first byte &HE9 and differ in the second:
        ' &HF6 for Reactor, &HF5 for remote data collection.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF6, 2})


        Reactor = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If Reactor = 1 Then
            ReactorOn.Checked = True
        ElseIf Reactor = 0 Then
            ReactorOff.Checked = True
        End If


        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, 2})


        RDC = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If (RDC = 1) Then
            RDC_On.Checked = True
        ElseIf RDC = 0 Then
            RDC_Off.Checked = True
        End If


    End Sub

    ''' <summary>
    ''' Sends the same query as the last step of ReadCurrentSettings, but any reply of 0 or more is
    ''' used: 0 selects Off and every other value, such as 2, selects On. ControlsFunction is not
    ''' cleared here, so while it is True a changed selection runs RDC_On_CheckedChanged or
    ''' RDC_Off_CheckedChanged, and that handler sends the set command.
    ''' </summary>
    Public Sub ReadRemoteDataCollectionStatus()

        Dim Answer As Integer
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, 2})
        Answer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' Negative replies, including -1, leave the buttons as they are.
        If Answer >= 0 Then
            If Answer = 0 Then RDC_Off.Checked = True Else RDC_On.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Writes the powerup byte at address 142, the event speed at 290 and the trap time at 291 as
    ''' the form closes. The two speed values are also written on each change by their handlers, so
    ''' writing them here stores whatever the controls hold at the end.
    ''' </summary>
    Private Sub frmFusionMasterControl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StorePowerupSettings()
        WriteEventProcessingSpeed()
        WriteSensorTrapSpeed()
    End Sub

    ''' <summary>
    ''' Stores ReactorEventSpeed as one byte at address 290, where ReadEventProcessingSpeed reads
    ''' it. The assignment narrows the control value to Byte implicitly, so a value below 0 or above
    ''' 255 raises an overflow error instead of wrapping.
    ''' </summary>
    Public Sub WriteEventProcessingSpeed()
        Dim Value As Byte = 0
        Dim Address As Integer
        Value = ReactorEventSpeed.Value
        Address = 290
        ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, Address, New Byte() {Value})
    End Sub

    ''' <summary>
    ''' Works like WriteEventProcessingSpeed, for ReactorRemoteSpeed at address 292. In this form it
    ''' is called only from ReactorRemoteSpeed_ValueChanged.
    ''' </summary>
    Public Sub WriteRemoteEventProcessingSpeed()
        Dim Value As Byte = 0
        Dim Address As Integer
        Value = ReactorRemoteSpeed.Value
        Address = 292
        ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, Address, New Byte() {Value})
    End Sub

    ''' <summary>
    ''' Stores TrapTime at address 291, which lies between the two speed bytes.
    ''' </summary>
    Public Sub WriteSensorTrapSpeed()
        Dim Value As Byte = 0
        Dim Address As Integer
        Value = TrapTime.Value
        Address = 291
        ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, Address, New Byte() {Value})
    End Sub

    ''' <summary>
    ''' Loads address 290 into ReactorEventSpeed. When the read returns Nothing, the control keeps
    ''' its value. Setting Value raises ValueChanged, which writes the byte back unless
    ''' ControlsFunction is False, as it is during Load.
    ''' </summary>
    Public Sub ReadEventProcessingSpeed()
        Dim caAddress As Integer = 0
        Dim Value() As Byte
        caAddress = 290
        Value = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, caAddress, 1)
        If Not Value Is Nothing Then

            ReactorEventSpeed.Value = Value(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same read pattern for TrapTime at address 291.
    ''' </summary>
    Public Sub ReadTrapTime()
        Dim caAddress As Integer = 0
        Dim Value() As Byte
        caAddress = 291
        Value = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, caAddress, 1)
        If Not Value Is Nothing Then

            TrapTime.Value = Value(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same read pattern for ReactorRemoteSpeed at address 292.
    ''' </summary>
    Public Sub ReadRemoteEventProcessingSpeed()

        Dim caAddress As Integer = 0
        Dim Value() As Byte
        caAddress = 292
        Value = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, caAddress, 1)
        If Not Value Is Nothing Then

            ReactorRemoteSpeed.Value = Value(0)
        End If
    End Sub

    ''' <summary>
    ''' Re-reads the Ixbelio and Reactor states with the same queries as ReadCurrentSettings, but
    ''' maps a reply of 1 to On and anything else to Off. ControlsFunction is left alone, so while
    ''' it is True each selection that changes runs its handler, which sends the set command and
    ''' then ReloadLimits.
    ''' </summary>
    Public Sub RefreshIxbelioReactorStates()

        Dim Ixbelio As Byte
        Dim Reactor As Byte


        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &HF6, 2})
        Ixbelio = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF6, 2})
        Reactor = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If Ixbelio = 1 Then IxbelioOn.Checked = True Else IxbelioOff.Checked = True

        If Reactor = 1 Then ReactorOn.Checked = True Else ReactorOff.Checked = True


    End Sub

    ''' <summary>
    ''' Sends &amp;HFE, &amp;H35 and Addr, then returns the reply byte read through Confirm. Addr is
    ''' narrowed implicitly into the Byte array, so it must be 0 to 255. A reply of -1 is returned
    ''' as 0, so a missing reply looks the same as a stored zero: with no answer, GetEE(10) returns
    ''' 0.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)

        Dim tmpEE

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, Addr})


        tmpEE = Confirm()
        If tmpEE = -1 Then tmpEE = 0



        Return tmpEE


    End Function

    ''' <summary>
    ''' Reads one reply byte for the last command sent. The callers in this form treat -1 as no
    ''' reply.
    ''' </summary>
    Public Function Confirm()


        Return ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

    End Function

    ''' <summary>
    ''' Fills the four command-display boxes after a command. With OneWay True, the transmit box
    ''' shows a fixed notice instead of the last bytes sent. The receive box is filled either way.
    ''' Every call in this form passes an empty Component, which clears CMD_Method.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)

        If UsingAPI = False Then

            CMD_Description.Text = Description

        Else

            CMD_Description.Text = Description + "  Data Shown in API Format"
        End If

        If OneWay = False Then

            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString()

        Else

            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If

        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()

        CMD_Method.Text = Component

    End Sub


    ''' <summary>
    ''' Hands the address to Process.Start, which opens it with the system's default handler. Any
    ''' exception is swallowed, so a failure to open shows the user nothing.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a fixed document address through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/Fusion_Master_Control_Panel_Quick_Start_Guide.pdf")

    End Sub

    ''' <summary>
    ''' The button's own text holds the state, and "MORE" means the form is collapsed. Expanding
    ''' sizes the form to end 20 pixels below GroupBox23, and collapsing sizes it to end at the
    ''' bottom of GroupBox10. frmBASE.OSOffset is added in both cases.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Height = GroupBox10.Top + GroupBox10.Height + frmBASE.OSOffset
        End If
    End Sub

    ''' <summary>
    ''' Each switch of a radio pair raises CheckedChanged on both buttons. The Not Checked test lets
    ''' only the newly selected button send, so one click sends one command. CMD_Data runs before
    ''' ReloadLimits, so the display shows this command and not the reload.
    ''' </summary>
    Private Sub IxbelioOn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IxbelioOn.CheckedChanged
        If Not ControlsFunction OrElse Not IxbelioOn.Checked Then Exit Sub
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &HF6, 1})

        CMD_Data("Turn On Ixbelio Processing:", "", False)
        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Sends the same command as IxbelioOn_CheckedChanged, with third byte 0 to turn Ixbelio
    ''' processing off.
    ''' </summary>
    Private Sub IxbelioOff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IxbelioOff.CheckedChanged
        If Not ControlsFunction OrElse Not IxbelioOff.Checked Then Exit Sub
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H41, &HF6, 0})

        CMD_Data("Turn Off Ixbelio Processing:", "", False)
        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Despite its name, this handles ReactorOn. It sends &amp;HE9, &amp;HF6, 1 under the same
    ''' single-send guard as the Ixbelio pair.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReactorOn.CheckedChanged
        If Not ControlsFunction OrElse Not ReactorOn.Checked Then Exit Sub
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF6, 1})

        CMD_Data("Turn On Reactor Processing:", "", False)
        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Handles ReactorOff and sends third byte 0.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReactorOff.CheckedChanged
        If Not ControlsFunction OrElse Not ReactorOff.Checked Then Exit Sub
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF6, 0})

        CMD_Data("Turn Off Reactor Processing:", "", False)
        ReloadLimits()
    End Sub

    Private Sub RDC_On_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDC_On.CheckedChanged
        If Not ControlsFunction OrElse Not RDC_On.Checked Then Exit Sub
        Dim Answer As Integer

        ' Unlike the Ixbelio and Reactor handlers, this one reads a reply byte after the command
        ' and before CMD_Data shows the exchange.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, 1})
        Answer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        ' The two-argument CMD_Data always shows both the transmitted and the received strings, so
        ' the reply just read is displayed.
        CMD_Data("Turn On Remote Data Collection:", "")

        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Mirrors RDC_On_CheckedChanged with third byte 0, also reading and showing the reply byte.
    ''' </summary>
    Private Sub RDC_Off_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDC_Off.CheckedChanged
        If Not ControlsFunction OrElse Not RDC_Off.Checked Then Exit Sub
        Dim Answer As Integer

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, 0})
        Answer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        CMD_Data("Turn Off Remote Data Collection:", "")

        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Sends a fixed four-byte reboot command and shows it. It then pauses with
    ''' NCDComponent1.Sleep(1000) before re-reading the three processing states. The powerup and
    ''' speed controls are not re-read here.
    ''' </summary>
    Private Sub RebootNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RebootNow.Click

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H63})

        CMD_Data("Reboot Command", "", False)

        NCDComponent1.Sleep(1000)

        ' ReadCurrentSettings clears ControlsFunction and leaves it False, so the next line turns
        ' the handlers back on.
        ReadCurrentSettings()

        ControlsFunction = True

    End Sub

    ''' <summary>
    ''' ShowDialog blocks until frmDeviceMode closes, so CheckMode reads the mode after any change
    ''' made in that dialog.
    ''' </summary>
    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim iForm As New frmDeviceMode
        iForm.NCDComponent1 = NCDComponent1
        iForm.ShowDialog()
        CheckMode()
    End Sub


    ''' <summary>
    ''' Asks for the controller mode with &amp;HFE, &amp;H21 and colors btnChangeMode from the
    ''' one-byte reply. Asc("U") = 85 shows run mode in lime, and Asc("V") = 86 shows configuration
    ''' mode in pink. A reply of -1 shows a message box, and any other value leaves the button as it
    ''' was.
    ''' </summary>
    Sub CheckMode()
        Dim Answer As Integer

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})
        Answer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If Answer = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        End If
        If Answer = Asc("U") Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If

        If Answer = Asc("V") Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If

    End Sub

    ''' <summary>
    ''' Sends the same query as ReadRemoteDataCollectionStatus, but shows the exchange with CMD_Data
    ''' before setting the button. Like that method it leaves ControlsFunction alone, so a changed
    ''' selection also sends the set command and replaces the display.
    ''' </summary>
    Private Sub ReadDataCollectionStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Answer As Integer

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HE9, &HF5, 2})
        Answer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        CMD_Data("Is Remote Data Collection Currently ON or Off?", "")
        If Answer >= 0 Then
            If Answer = 0 Then RDC_Off.Checked = True Else RDC_On.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Two-argument form: it always shows the last transmitted and received strings, with a
    ''' differently spaced API note.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String)
        If Not UsingAPI Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + "    NOTE: Data Shown in API Format"
        End If
        CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString()
        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Writes address 290 on each change, then calls ReloadLimits. It does nothing while
    ''' ControlsFunction is False, so loading the value does not write it back.
    ''' </summary>
    Private Sub ReactorEventSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReactorEventSpeed.ValueChanged
        If Not ControlsFunction Then Exit Sub
        WriteEventProcessingSpeed()

        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Does the same for TrapTime and address 291.
    ''' </summary>
    Private Sub TrapTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrapTime.ValueChanged
        If Not ControlsFunction Then Exit Sub
        WriteSensorTrapSpeed()

        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Does the same for ReactorRemoteSpeed and address 292.
    ''' </summary>
    Private Sub ReactorRemoteSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReactorRemoteSpeed.ValueChanged
        If Not ControlsFunction Then Exit Sub
        WriteRemoteEventProcessingSpeed()

        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Sends &amp;HE9, 104 with the API flag fixed at True, whatever UsingAPI holds, and reads no
    ''' reply. It follows every processing-state and speed change, the Reload button, and the
    ''' Reactor, Remote Access and all-section uploads.
    ''' </summary>
    Sub ReloadLimits()

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, 104})

    End Sub

    ''' <summary>
    ''' ReloadLimits runs first, so the transmit box filled by CMD_Data shows the bytes it just
    ''' sent.
    ''' </summary>
    Private Sub Reload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reload.Click
        ReloadLimits()
        CMD_Data("Reload Reactor Limits", "", False)
    End Sub

    Function GetLastUsedFilename_Ixbelio() As String

        Return config.IxbelioFilePath
    End Function

    ''' <summary>
    ''' Each setter saves the whole configuration at once. Upload handlers call their setter before
    ''' the file is opened, so a file that turns out unreadable is still remembered. Download
    ''' handlers call it after the controller reads succeed and before the file is written.
    ''' </summary>
    Sub SetLastUsedFilename_Ixbelio(ByVal lastFile As String)
        config.IxbelioFilePath = lastFile
        config.Save()
    End Sub

    Function GetLastUsedFilename_Reactor() As String

        Return config.ReactorFilePath
    End Function

    Sub SetLastUsedFilename_Reactor(ByVal lastFile As String)
        config.ReactorFilePath = lastFile
        config.Save()
    End Sub

    Function GetLastUsedFilename_ProXR() As String

        Return config.ProXRFilePath
    End Function

    Sub SetLastUsedFilename_ProXR(ByVal lastFile As String)
        config.ProXRFilePath = lastFile
        config.Save()
    End Sub

    Function GetLastUsedFilename_RemoteAccess() As String

        Return config.RemoteAccessFilePath
    End Function

    Sub SetLastUsedFilename_RemoteAccess(ByVal lastFile As String)
        config.RemoteAccessFilePath = lastFile
        config.Save()
    End Sub

    Function GetLastUsedFilename_Device() As String

        Return config.DeviceFilePath
    End Function

    Sub SetLastUsedFilename_Device(ByVal lastFile As String)
        config.DeviceFilePath = lastFile
        config.Save()
    End Sub


    ''' <summary>
    ''' UploadAll and DownloadAll share this path, which is kept apart from the per-section paths.
    ''' </summary>
    Function GetLastUsedFileName_All() As String

        Return config.AllConfigPath

    End Function


    Sub SetLastUsedFilename_All(ByVal lastFile As String)
        config.AllConfigPath = lastFile
        config.Save()
    End Sub


    ''' <summary>
    ''' Restores section 1 of a chosen backup file to EEPROM addresses 0 to 191. The whole file is
    ''' read into memory first. Then, only if flag 1 is set, the first 192 bytes of the section are
    ''' written in six 32-byte stores, and each section offset equals its target address.
    ''' </summary>
    Private Sub UploadDeviceConfig_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UploadDeviceConfig.Click
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        Dim count As Integer
        Dim byteVals(32) As Byte
        Dim byteReadArray() As Byte = New Byte(33024) {}
        Dim readVals() As Byte = New Byte(64) {}
        Dim readBuffer() As Byte = New Byte(2113536) {}  ' 2113537
        Dim readCnt As Integer

        Dim ReadCount As Integer
        Dim BytesRead As Integer

        count = 0

        ' The dialog opens at the last path used for this section.
        OpenFileDialog1.FileName = GetLastUsedFilename_Device()
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            SetLastUsedFilename_Device(OpenFileDialog1.FileName)
            Dim FileName As String = OpenFileDialog1.FileName
            Try
                ' Any failure while reading shows "Corrupt NCD File" with its cause, and nothing is
                ' sent. BinaryReader.ReadBytes returns fewer bytes at end of
                ' stream instead of throwing, so a short file only shows up as short arrays after
                ' this block.
                Using binReader As New BinaryReader(File.Open(FileName, FileMode.Open))

                    ReadCount = binReader.ReadInt32
                    BytesRead = binReader.ReadInt32
                    If BytesRead <> 2000 Then
                    End If

                    readVals = binReader.ReadBytes(64)
                    readBuffer = binReader.ReadBytes(2113536)

                    binReader.Close()
                End Using
            Catch ex As Exception
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try

            ' readVals(1) is flag 1. When it is clear, the file is accepted but nothing is written
            ' to the controller.
            If readVals(1) = 1 Then
                For cnt = 0 To 33024 Step 1
                    byteReadArray(cnt) = 0
                Next

                readCnt = 0

                ' Section 1 starts at 1 * 33024 = 33024 in the data block.
                Array.Copy(readBuffer, 33024, byteReadArray, 0, 33024)

                count = 0
                ' count runs 0, 32, ..., 160, giving six passes that cover addresses 0 to 191, and
                ' the progress bar shows 16, 32, ..., 96. The loop ends when count reaches 192.
                Do
                    readCnt = readCnt + 1
                    ProgressBar1.Value = readCnt * 16
                    Dim bufsize As Integer = 32
                    ' byteVals is resized to exactly bufsize elements, 0 to 31, and that array is
                    ' all the store call receives. The declaration above allocated 33.
                    ReDim byteVals(bufsize - 1)
                    Array.Copy(byteReadArray, count - 0, byteVals, 0, bufsize)
                    ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, count, byteVals)
                    count = count + 32
                Loop Until count > 191
            End If

        End If
        ProgressBar1.Visible = False

    End Sub


    ''' <summary>
    ''' Reads EEPROM addresses 0 to 191 from the controller in six 32-byte reads and saves them as
    ''' section 1 of a new backup file, with only flag 1 set. A failed read shows a message and
    ''' returns before any file is written.
    ''' </summary>
    Private Sub DownloadDeviceConfig_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownloadDeviceConfig.Click
        Dim count As Integer
        Dim count2 As Integer

        Dim byteVals() As Byte = New Byte(32) {}
        Dim byteWriteArray() As Byte = New Byte(33024) {}
        Dim bufsize As Integer

        Dim configBytes() As Byte = New Byte(64) {}
        Dim fBuffer() As Byte = New Byte(2113536) {}

        SaveFileDialog1.FileName = GetLastUsedFilename_Device()
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True

            count = 0
            count2 = 0

            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next

            count2 = 0

            ' count2 is both the EEPROM address and the offset in byteWriteArray: it runs 0, 32,
            ' ..., 160, and at 192 the loop stops.
            Do
                bufsize = 32
                count = count + 1
                ProgressBar1.Value = count * 16
                byteVals = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, count2, bufsize)
                If Not byteVals Is Nothing Then
                    Array.Copy(byteVals, 0, byteWriteArray, count2, bufsize)
                    configBytes(1) = 1
                    ' The whole 33024-byte section is copied into fBuffer on every pass, so
                    ' fBuffer ends up holding the state after the last pass. Offsets beyond 191
                    ' stay zero.
                    Array.Copy(byteWriteArray, 0, fBuffer, 33024, 33024)
                Else
                    MsgBox("Error Downloading Configuration from Controller.")
                    Exit Sub
                End If

                count2 = count2 + 32
            Loop Until count2 > 191
            ProgressBar1.Value = 100

            SetLastUsedFilename_Device(SaveFileDialog1.FileName)
            Dim FileName As String = SaveFileDialog1.FileName
            Try
                Dim A As Integer
                Dim total As Integer
                ' FileMode.Create truncates an existing file. The header is the Int32 1, then
                ' total = configBytes.Length + fBuffer.Length = 65 + 2113537 = 2113602, because
                ' New Byte(n) allocates n + 1 elements. After the header, only 64 flag bytes and
                ' 2113536 data bytes are written.
                Using binWrite As New BinaryWriter(File.Open(FileName, FileMode.Create))
                    A = 1
                    total = configBytes.Length + fBuffer.Length
                    count = 0
                    binWrite.Write(A)
                    binWrite.Write(total)
                    binWrite.Write(configBytes, 0, 64)
                    binWrite.Write(fBuffer, 0, 2113536)

                    binWrite.Flush()
                    binWrite.Close()
                End Using

            Catch ex As Exception
                ' Any write error is rethrown as a new exception with a fixed message and no inner
                ' exception, so the original cause is not passed on.
                Throw New Exception("Write ncd file failure")
            End Try
        End If
        ProgressBar1.Visible = False
    End Sub


    ''' <summary>
    ''' Restores section 2. For count = 3000 to 4020 in steps of 4 (256 passes), each pass writes
    ''' the 16 bytes at offset (count - 3000) * 16 to block count and those at (count + 1 - 3000) *
    ''' 16 to block count + 1, as DownloadProXRMacros stores them.
    ''' </summary>
    Private Sub UploadProXRMacros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UploadProXRMacros.Click

        ' A TLEEExpansionModuleInstalled value of 0 stops the handler before any dialog opens. The
        ' same test guards every ProXR, Ixbelio and Remote Access button.
        If frmBASE.TLEEExpansionModuleInstalled = 0 Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.modules.example")
            Exit Sub
        End If

        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        Dim i As Integer
        Dim count As Integer
        Dim readBuffer() As Byte = New Byte(33024) {}
        Dim readVals() As Byte = New Byte(64) {}
        Dim readArray() As Byte = New Byte(2113536) {}  '2113537
        Dim FileName As String
        Dim readCnt As Integer
        Dim BytesRead As Integer

        count = 0

        OpenFileDialog1.FileName = GetLastUsedFilename_ProXR()
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            SetLastUsedFilename_ProXR(OpenFileDialog1.FileName)
            FileName = OpenFileDialog1.FileName
            Try
                Using binReader As New BinaryReader(File.Open(FileName, FileMode.Open))

                    i = binReader.ReadInt32
                    BytesRead = binReader.ReadInt32
                    If BytesRead <> 2000 Then
                    End If

                    readVals = binReader.ReadBytes(64)
                    readArray = binReader.ReadBytes(2113536)

                    binReader.Close()
                End Using
            Catch ex As Exception
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try

            ' And is bitwise here, between the Boolean comparison (True is -1, all bits set) and
            ' the module value. The result is therefore nonzero, and the branch runs, exactly when
            ' flag 2 is 1 and the module value is nonzero or True.
            If readVals(2) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For cnt = 0 To 33024 Step 1
                    readBuffer(cnt) = 0
                Next

                ' Section 2 begins at 2 * 33024 = 66048.
                Array.Copy(readArray, 66048, readBuffer, 0, 33024)

                readCnt = 0
                Dim tmpTLEEArray(15) As Byte

                For count = 3000 To 4023 Step 4
                    ' Progress maps the 1020-wide block range to about 0 to 99: at count 4020,
                    ' 1020 / 10.23 = 99.7, which Int truncates to 99. The Maximum test keeps the
                    ' assignment within the bar's limit.
                    If Int((count - 3000) / 10.23) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int((count - 3000) / 10.23)
                    Array.Copy(readBuffer, (count - 3000) * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, count, tmpTLEEArray)
                    Array.Copy(readBuffer, (count + 1 - 3000) * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, count + 1, tmpTLEEArray)
                Next count
            End If

        End If
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Loads ProXR macro blocks from the controller in the same pairs that UploadProXRMacros writes
    ''' (3000 and 3001, 3004 and 3005, up to 4020 and 4021). It saves them as section 2 with only
    ''' flag 2 set.
    ''' </summary>
    Private Sub DownloadProXRMacros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownloadProXRMacros.Click

        If frmBASE.TLEEExpansionModuleInstalled = 0 Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.modules.example")
            Exit Sub
        End If

        Dim count As Integer
        Dim count2 As Integer
        Dim byteVals(32) As Byte
        Dim byteWriteArray() As Byte = New Byte(33024) {}
        Dim bufsize As Integer
        Dim readCnt As Integer
        Dim tempBuffer() As Byte
        Dim configBytes(64) As Byte
        Dim fBuffer() As Byte = New Byte(2113536) {}
        Dim FileName As String

        SaveFileDialog1.FileName = GetLastUsedFilename_ProXR()
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True

            count = 0
            count2 = 0

            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next


            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next

            readCnt = 0

            If frmBASE.TLEEExpansionModuleInstalled Then

                ' An exception anywhere in this Try skips configBytes(2) and the copy into
                ' fBuffer. The file is still written, but with flag 2 clear and an empty section,
                ' which every Upload button then ignores.
                Try
                    Dim tmpTLEEArray(15) As Byte
                    For count = 3000 To 4023 Step 4
                        If Int((count - 3000) / 10.23) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int((count - 3000) / 10.23)
                        Try
                            tmpTLEEArray = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, count)
                        Catch ex As Exception

                        End Try
                        ' A block that loads as Nothing leaves zeros at its offset. For example,
                        ' block 3005 would fill offsets 80 to 95.
                        If Not tmpTLEEArray Is Nothing Then
                            Array.Copy(tmpTLEEArray, 0, byteWriteArray, (count - 3000) * 16, 16)
                        End If
                        tmpTLEEArray = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, count + 1)
                        If Not tmpTLEEArray Is Nothing Then
                            Array.Copy(tmpTLEEArray, 0, byteWriteArray, (count + 1 - 3000) * 16, 16)
                        End If
                    Next
                    configBytes(2) = 1
                    Array.Copy(byteWriteArray, 0, fBuffer, 66048, 33024)
                Catch ex As Exception

                End Try
            End If

            SetLastUsedFilename_ProXR(SaveFileDialog1.FileName)
            FileName = SaveFileDialog1.FileName
            Try
                Dim A As Integer
                Dim total As Integer
                Using binWrite As New BinaryWriter(File.Open(FileName, FileMode.Create))
                    A = 1
                    total = configBytes.Length + fBuffer.Length
                    count = 0
                    binWrite.Write(A)
                    binWrite.Write(total)
                    binWrite.Write(configBytes, 0, 64)
                    binWrite.Write(fBuffer, 0, 2113536)

                    binWrite.Flush()
                    binWrite.Close()
                End Using

            Catch ex As Exception
                Throw New Exception("Write ncd file failure")
            End Try
        End If
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Restores up to two sections from one file. Section 4 goes to EEPROM addresses 276 to 1015,
    ''' and, when the expansion module is present, section 5 goes to blocks 2600 to 2700. Each part
    ''' runs only when its flag is set, and ReloadLimits follows whenever the file was read without
    ''' error.
    ''' </summary>
    Private Sub UploadReactor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UploadReactor.Click
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        Dim count As Integer
        Dim byteVals(32) As Byte
        Dim byteReadArray() As Byte = New Byte(33024) {}
        Dim readVals() As Byte = New Byte(64) {}
        Dim readBuffer() As Byte = New Byte(2113536) {}  ' 2113537
        Dim readCnt As Integer

        Dim ReadCount As Integer
        Dim BytesRead As Integer

        count = 0

        OpenFileDialog1.FileName = GetLastUsedFilename_Reactor()
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            SetLastUsedFilename_Reactor(OpenFileDialog1.FileName)
            Dim FileName As String = OpenFileDialog1.FileName
            Try
                Using binReader As New BinaryReader(File.Open(FileName, FileMode.Open))

                    ReadCount = binReader.ReadInt32
                    BytesRead = binReader.ReadInt32
                    If BytesRead <> 2000 Then
                    End If

                    readVals = binReader.ReadBytes(64)
                    readBuffer = binReader.ReadBytes(2113536)

                    binReader.Close()
                End Using
            Catch ex As Exception
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try

            ' readVals(4) is flag 4, the Reactor EEPROM section.
            If readVals(4) = 1 Then

                For cnt = 0 To 33024 Step 1
                    byteReadArray(cnt) = 0
                Next

                Array.Copy(readBuffer, 132096, byteReadArray, 0, 33024)

                ' count is the EEPROM address and count - 276 is the section offset. It steps 276,
                ' 308, ..., 980, 1012 for 24 passes. The last pass, at 1012, takes only 4 bytes so
                ' the write ends at 1015, making 23 * 32 + 4 = 740 bytes in all.
                count = 276
                Do
                    ' Progress is the address as a percentage of 1015: 27 at 276 and 99 at 1012.
                    ProgressBar1.Value = Int(count / 1015.0 * 100.0)

                    Dim bufsize As Integer = 32
                    If count = 1012 Then bufsize = 4

                    ReDim byteVals(bufsize - 1)
                    Array.Copy(byteReadArray, count - 276, byteVals, 0, bufsize)
                    ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, count, byteVals)
                    count = count + 32
                Loop Until count > 1015
            End If

            ' Flag 5, the Reactor blocks, also needs the expansion module. The two are combined
            ' bitwise, as in UploadProXRMacros_Click.
            If readVals(5) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For cnt = 0 To 33024 Step 1
                    byteReadArray(cnt) = 0
                Next

                Array.Copy(readBuffer, 165120, byteReadArray, 0, 33024)

                Dim i As Integer
                readCnt = 0
                Dim tmpTLEEArray(15) As Byte

                ' Blocks 2600 to 2700 inclusive are 101 blocks of 16 bytes, taken from offsets 0
                ' to 1615 of the section. Progress is i - 2600, which runs 0 to 100.
                For i = 2600 To 2700 Step 1
                    If i - 2600 <= ProgressBar1.Maximum Then ProgressBar1.Value = i - 2600
                    Array.Copy(byteReadArray, (i - 2600) * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, i, tmpTLEEArray)
                Next i

            End If

            ReloadLimits()

        End If
        ProgressBar1.Visible = False

    End Sub

    ''' <summary>
    ''' Builds a file with section 4 from EEPROM addresses 276 to 1015 and, when the expansion
    ''' module is present, section 5 from blocks 2600 to 2700. A failed EEPROM read shows a message
    ''' and returns with no file written.
    ''' </summary>
    Private Sub DownloadReactor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownloadReactor.Click
        Dim count As Integer
        Dim count2 As Integer

        Dim byteVals() As Byte = New Byte(32) {}
        Dim byteWriteArray(33024) As Byte
        Dim bufsize As Integer

        Dim configBytes() As Byte = New Byte(64) {}
        Dim fBuffer() As Byte = New Byte(2113536) {}

        SaveFileDialog1.FileName = GetLastUsedFilename_Reactor()
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True

            count = 0
            count2 = 0

            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next

            ' Uses the same address walk as UploadReactor_Click: 24 reads, the last one 4 bytes
            ' long at 1012, each stored at count2 - 276.
            count2 = 276
            Do
                bufsize = 32
                If count2 = 1012 Then
                    bufsize = 4
                End If
                count = count + 1

                ProgressBar1.Value = Int(count2 / 1015.0 * 100.0)

                byteVals = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, count2, bufsize)
                If Not byteVals Is Nothing Then
                    Array.Copy(byteVals, 0, byteWriteArray, count2 - 276, bufsize)
                    configBytes(4) = 1
                    Array.Copy(byteWriteArray, 0, fBuffer, 132096, 33024)
                Else
                    MsgBox("Error Downloading Configuration from Controller.")
                    Exit Sub
                End If

                count2 = count2 + 32
            Loop Until count2 > 1015
            ProgressBar1.Value = 100


            ' Cleared again so section 5 starts from zeros instead of holding the EEPROM bytes
            ' copied above. Offsets from 1616 on, and any block that loads as Nothing, stay zero.
            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next

            If frmBASE.TLEEExpansionModuleInstalled Then
                Dim i As Integer
                For i = 2600 To 2700 Step 1
                    If i - 2600 <= ProgressBar1.Maximum Then ProgressBar1.Value = i - 2600
                    byteVals = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, i)
                    If Not byteVals Is Nothing Then
                        Array.Copy(byteVals, 0, byteWriteArray, (i - 2600) * 16, 16)
                    End If
                Next
                ' Flag 5 is set whenever the module is present, even if some blocks came back as
                ' Nothing.
                configBytes(5) = 1
                Array.Copy(byteWriteArray, 0, fBuffer, 165120, 33024)
            End If

            SetLastUsedFilename_Reactor(SaveFileDialog1.FileName)
            Dim FileName As String = SaveFileDialog1.FileName
            Try
                Dim A As Integer
                Dim total As Integer
                Using binWrite As New BinaryWriter(File.Open(FileName, FileMode.Create))
                    A = 1
                    total = configBytes.Length + fBuffer.Length
                    count = 0
                    binWrite.Write(A)
                    binWrite.Write(total)
                    binWrite.Write(configBytes, 0, 64)
                    binWrite.Write(fBuffer, 0, 2113536)

                    binWrite.Flush()
                    binWrite.Close()
                End Using

            Catch ex As Exception
                Throw New Exception("Write ncd file failure")
            End Try
        End If
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Restores section 6 to blocks 2048 to 2559: 512 blocks taken from offset (count - 2048) * 16.
    ''' </summary>
    Private Sub UploadRemoteAccess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UploadRemoteAccess.Click

        If frmBASE.TLEEExpansionModuleInstalled = 0 Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.modules.example")
            Exit Sub
        End If

        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        Dim i As Integer
        Dim count As Integer
        Dim readBuffer() As Byte = New Byte(33024) {}
        Dim readVals() As Byte = New Byte(64) {}
        Dim readArray() As Byte = New Byte(2113536) {}  '2113537
        Dim FileName As String
        Dim readCnt As Integer
        Dim BytesRead As Integer

        count = 0

        OpenFileDialog1.FileName = GetLastUsedFilename_RemoteAccess()
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            SetLastUsedFilename_RemoteAccess(OpenFileDialog1.FileName)
            FileName = OpenFileDialog1.FileName
            Try
                Using binReader As New BinaryReader(File.Open(FileName, FileMode.Open))

                    i = binReader.ReadInt32
                    BytesRead = binReader.ReadInt32
                    If BytesRead <> 2000 Then
                    End If

                    readVals = binReader.ReadBytes(64)
                    readArray = binReader.ReadBytes(2113536)

                    binReader.Close()
                End Using
            Catch ex As Exception
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try

            ' Flag 6 and the module value are combined bitwise, as in UploadProXRMacros_Click.
            If readVals(6) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For cnt = 0 To 33024 Step 1
                    readBuffer(cnt) = 0
                Next

                Array.Copy(readArray, 198144, readBuffer, 0, 33024)

                readCnt = 0
                Dim tmpTLEEArray(15) As Byte

                For count = 2048 To 2559 Step 1
                    ' (count - 2048) / 5 runs from 0 to 102.2 over the 512 blocks, so the Maximum
                    ' test keeps the bar within its limit near the end. Int truncates, so block
                    ' 2559 gives 102.
                    If Int((count - 2048) / 5) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int((count - 2048) / 5)
                    Array.Copy(readBuffer, (count - 2048) * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, count, tmpTLEEArray)
                Next count
            End If

            ' ReloadLimits is sent whether or not flag 6 was set.
            ReloadLimits()

        End If
        ProgressBar1.Visible = False

    End Sub

    ''' <summary>
    ''' Fills section 6 from blocks 2048 to 2559, each stored at (count - 2048) * 16.
    ''' </summary>
    Private Sub DownloadRemoteAccess_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownloadRemoteAccess.Click
        If frmBASE.TLEEExpansionModuleInstalled = 0 Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.modules.example")
            Exit Sub
        End If

        Dim count As Integer
        Dim count2 As Integer
        Dim byteVals(32) As Byte
        Dim byteWriteArray() As Byte = New Byte(33024) {}
        Dim bufsize As Integer
        Dim readCnt As Integer
        Dim tempBuffer() As Byte
        Dim configBytes(64) As Byte
        Dim fBuffer() As Byte = New Byte(2113536) {}
        Dim FileName As String

        SaveFileDialog1.FileName = GetLastUsedFilename_RemoteAccess()
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True

            count = 0
            count2 = 0

            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next


            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next

            readCnt = 0

            If frmBASE.TLEEExpansionModuleInstalled Then
                Dim tmpTLEEArray(15) As Byte
                For count = 2048 To 2559 Step 1
                    If Int((count - 2048) / 5) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int((count - 2048) / 5)
                    tmpTLEEArray = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, count)
                    If Not tmpTLEEArray Is Nothing Then
                        Array.Copy(tmpTLEEArray, 0, byteWriteArray, (count - 2048) * 16, 16)
                    End If
                Next
                ' Flag 6 is set once the loop finishes, however many blocks loaded. Blocks that
                ' load as Nothing stay zero.
                configBytes(6) = 1
                Array.Copy(byteWriteArray, 0, fBuffer, 198144, 33024)
            End If

            SetLastUsedFilename_RemoteAccess(SaveFileDialog1.FileName)
            FileName = SaveFileDialog1.FileName
            Try
                Dim A As Integer
                Dim total As Integer
                Using binWrite As New BinaryWriter(File.Open(FileName, FileMode.Create))
                    A = 1
                    total = configBytes.Length + fBuffer.Length
                    count = 0
                    binWrite.Write(A)
                    binWrite.Write(total)
                    binWrite.Write(configBytes, 0, 64)
                    binWrite.Write(fBuffer, 0, 2113536)

                    binWrite.Flush()
                    binWrite.Close()
                End Using

            Catch ex As Exception
                Throw New Exception("Write ncd file failure")
            End Try
        End If
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Restores section 3 to blocks 0 to 1000, taking block n from offset n * 16. Its 1001 blocks
    ''' use offsets 0 to 16015 of the section.
    ''' </summary>
    Private Sub UploadIxbelio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UploadIxbelio.Click

        If frmBASE.TLEEExpansionModuleInstalled = 0 Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.modules.example")
            Exit Sub
        End If

        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        Dim i As Integer
        Dim count As Integer
        Dim readBuffer() As Byte = New Byte(33024) {}
        Dim readVals() As Byte = New Byte(64) {}
        Dim readArray() As Byte = New Byte(2113536) {}  '2113537
        Dim FileName As String
        Dim readCnt As Integer
        Dim BytesRead As Integer

        count = 0

        OpenFileDialog1.FileName = GetLastUsedFilename_Ixbelio()
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            SetLastUsedFilename_Ixbelio(OpenFileDialog1.FileName)
            FileName = OpenFileDialog1.FileName
            Try
                Using binReader As New BinaryReader(File.Open(FileName, FileMode.Open))

                    i = binReader.ReadInt32
                    BytesRead = binReader.ReadInt32
                    If BytesRead <> 2000 Then
                    End If

                    readVals = binReader.ReadBytes(64)
                    readArray = binReader.ReadBytes(2113536)

                    binReader.Close()
                End Using
            Catch ex As Exception
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try

            If readVals(3) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For cnt = 0 To 33024 Step 1
                    readBuffer(cnt) = 0
                Next

                Array.Copy(readArray, 99072, readBuffer, 0, 33024)

                readCnt = 0
                Dim tmpTLEEArray(15) As Byte

                For count = 0 To 1000 Step 1
                    ' count / 10 moves the bar from 0 to 100 over the 1001 blocks.
                    If Int(count / 10) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int(count / 10)
                    Array.Copy(readBuffer, count * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, count, tmpTLEEArray)
                Next count
            End If

        End If
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Loads blocks 0 to 1000 into section 3 at n * 16 and saves a file with only flag 3 set.
    ''' Blocks that load as Nothing leave zeros.
    ''' </summary>
    Private Sub DownloadIxbelio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownloadIxbelio.Click

        If frmBASE.TLEEExpansionModuleInstalled = 0 Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.modules.example")
            Exit Sub
        End If

        Dim count As Integer
        Dim count2 As Integer
        Dim byteVals(32) As Byte
        Dim byteWriteArray() As Byte = New Byte(33024) {}
        Dim bufsize As Integer
        Dim readCnt As Integer
        Dim tempBuffer() As Byte
        Dim configBytes(64) As Byte
        Dim fBuffer() As Byte = New Byte(2113536) {}
        Dim FileName As String

        SaveFileDialog1.FileName = GetLastUsedFilename_Ixbelio()
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True

            count = 0
            count2 = 0

            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next


            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next

            readCnt = 0

            If frmBASE.TLEEExpansionModuleInstalled Then
                Dim tmpTLEEArray(15) As Byte
                For count = 0 To 1000 Step 1
                    If Int(count / 10) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int(count / 10)
                    tmpTLEEArray = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, count)
                    If Not tmpTLEEArray Is Nothing Then
                        Array.Copy(tmpTLEEArray, 0, byteWriteArray, count * 16, 16)
                    End If
                Next
                ' Flag 3 is set once the loop ends, however many blocks loaded.
                configBytes(3) = 1
                Array.Copy(byteWriteArray, 0, fBuffer, 99072, 33024)
            End If

            SetLastUsedFilename_Ixbelio(SaveFileDialog1.FileName)
            FileName = SaveFileDialog1.FileName
            Try
                Dim A As Integer
                Dim total As Integer
                Using binWrite As New BinaryWriter(File.Open(FileName, FileMode.Create))
                    A = 1
                    total = configBytes.Length + fBuffer.Length
                    count = 0
                    binWrite.Write(A)
                    binWrite.Write(total)
                    binWrite.Write(configBytes, 0, 64)
                    binWrite.Write(fBuffer, 0, 2113536)

                    binWrite.Flush()
                    binWrite.Close()
                End Using

            Catch ex As Exception
                Throw New Exception("Write ncd file failure")
            End Try
        End If
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Applies the flagged sections of one file in the order 1, 2, 5, 3, 6, using the same address
    ''' ranges and loops as the single-section Upload buttons. Sections 2, 5, 3 and 6 also need the
    ''' expansion module. byteReadArray is cleared and refilled from readBuffer for each section,
    ''' and ReloadLimits follows once, after all of them.
    ''' </summary>
    Private Sub UploadAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UploadAll.Click
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True

        Dim count As Integer
        Dim byteVals(32) As Byte
        Dim byteReadArray() As Byte = New Byte(33024) {}
        Dim readVals() As Byte = New Byte(64) {}
        Dim readBuffer() As Byte = New Byte(2113536) {}  ' 2113537
        Dim readCnt As Integer

        Dim ReadCount As Integer
        Dim BytesRead As Integer

        count = 0

        OpenFileDialog1.FileName = GetLastUsedFileName_All()
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            SetLastUsedFilename_All(OpenFileDialog1.FileName)
            Dim FileName As String = OpenFileDialog1.FileName
            Try
                Using binReader As New BinaryReader(File.Open(FileName, FileMode.Open))

                    ReadCount = binReader.ReadInt32
                    BytesRead = binReader.ReadInt32
                    If BytesRead <> 2000 Then
                    End If

                    readVals = binReader.ReadBytes(64)
                    readBuffer = binReader.ReadBytes(2113536)

                    binReader.Close()
                End Using
            Catch ex As Exception
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try

            ' Section 1 is written to EEPROM 0 to 191 in six 32-byte stores, as in
            ' UploadDeviceConfig_Click.
            If readVals(1) = 1 Then
                For cnt = 0 To 33024 Step 1
                    byteReadArray(cnt) = 0
                Next

                readCnt = 0

                Array.Copy(readBuffer, 33024, byteReadArray, 0, 33024)

                count = 0
                Do
                    readCnt = readCnt + 1
                    ProgressBar1.Value = readCnt * 16
                    Dim bufsize As Integer = 32
                    ReDim byteVals(bufsize - 1)
                    Array.Copy(byteReadArray, count - 0, byteVals, 0, bufsize)
                    ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, count, byteVals)
                    count = count + 32
                Loop Until count > 191
            End If

            If readVals(2) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For cnt = 0 To 33024 Step 1
                    byteReadArray(cnt) = 0
                Next

                Array.Copy(readBuffer, 66048, byteReadArray, 0, 33024)

                ' i and tmpTLEEArray are declared inside each If block, so each section has its
                ' own copies and the same names can be used again below.
                Dim i As Integer
                Dim tmpTLEEArray(15) As Byte

                ' Section 2 is written in the same block pairs as UploadProXRMacros_Click.
                For i = 3000 To 4023 Step 4
                    If Int((i - 3000) / 10.23) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int((i - 3000) / 10.23)
                    Array.Copy(byteReadArray, (i - 3000) * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, i, tmpTLEEArray)
                    Array.Copy(byteReadArray, (i + 1 - 3000) * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, i + 1, tmpTLEEArray)
                Next i

            End If

            If readVals(5) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For cnt = 0 To 33024 Step 1
                    byteReadArray(cnt) = 0
                Next

                Array.Copy(readBuffer, 165120, byteReadArray, 0, 33024)

                Dim i As Integer
                Dim tmpTLEEArray(15) As Byte

                ' Section 5 goes to blocks 2600 to 2700 from offsets (i - 2600) * 16.
                For i = 2600 To 2700 Step 1
                    If i - 2600 <= ProgressBar1.Maximum Then ProgressBar1.Value = i - 2600
                    Array.Copy(byteReadArray, (i - 2600) * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, i, tmpTLEEArray)
                Next i

            End If

            If readVals(3) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For cnt = 0 To 33024 Step 1
                    byteReadArray(cnt) = 0
                Next

                Array.Copy(readBuffer, 99072, byteReadArray, 0, 33024)

                Dim i As Integer
                Dim tmpTLEEArray(15) As Byte

                ' Section 3 goes to blocks 0 to 1000 from offsets i * 16.
                For i = 0 To 1000 Step 1
                    If Int(i / 10) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int(i / 10)
                    Array.Copy(byteReadArray, i * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, i, tmpTLEEArray)
                Next i

            End If

            If readVals(6) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For cnt = 0 To 33024 Step 1
                    byteReadArray(cnt) = 0
                Next

                Array.Copy(readBuffer, 198144, byteReadArray, 0, 33024)

                Dim i As Integer
                Dim tmpTLEEArray(15) As Byte

                ' Section 6 goes to blocks 2048 to 2559 from offsets (i - 2048) * 16.
                For i = 2048 To 2559 Step 1
                    If Int((i - 2048) / 5) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int((i - 2048) / 5)
                    Array.Copy(byteReadArray, (i - 2048) * 16, tmpTLEEArray, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, i, tmpTLEEArray)
                Next i

            End If

            ReloadLimits()

        End If
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Reads sections 1, 2, 4, 3 and 6, in that order, into one file, using the same ranges as each
    ''' single-section Download button. A failed EEPROM read in section 1 or 4 shows a message and
    ''' returns with no file written. When the expansion module is absent, sections 2, 3 and 6 are
    ''' skipped and their flags stay clear.
    ''' </summary>
    Private Sub DownloadAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DownloadAll.Click
        Dim count As Integer
        Dim count2 As Integer
        Dim byteVals() As Byte = New Byte(32) {}
        Dim byteWriteArray() As Byte = New Byte(33024) {}
        Dim bufsize As Integer
        Dim configBytes() As Byte = New Byte(64) {}
        Dim fBuffer() As Byte = New Byte(2113536) {}

        SaveFileDialog1.FileName = GetLastUsedFileName_All()
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True

            count = 0
            count2 = 0

            For cnt = 0 To 33024 Step 1
                byteWriteArray(cnt) = 0
            Next

            count2 = 0

            Do
                bufsize = 32
                count = count + 1
                ProgressBar1.Value = count * 16
                byteVals = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, count2, bufsize)
                If Not byteVals Is Nothing Then
                    Array.Copy(byteVals, 0, byteWriteArray, count2, bufsize)
                    configBytes(1) = 1
                    Array.Copy(byteWriteArray, 0, fBuffer, 33024, 33024)
                Else
                    MsgBox("Error Downloading Configuration from Controller.")
                    Exit Sub
                End If

                count2 = count2 + 32
            Loop Until count2 > 191
            ProgressBar1.Value = 100

            If frmBASE.TLEEExpansionModuleInstalled Then
                Dim i As Integer
                ' Section 2 is read in the same block pairs that DownloadProXRMacros_Click uses,
                ' and blocks that load as Nothing keep what byteWriteArray already holds at those
                ' offsets.
                For i = 3000 To 4023 Step 4
                    If Int((i - 3000) / 10.23) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int((i - 3000) / 10.23)
                    byteVals = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, i)
                    If Not byteVals Is Nothing Then
                        Array.Copy(byteVals, 0, byteWriteArray, (i - 3000) * 16, 16)
                    End If
                    byteVals = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, i + 1)
                    If Not byteVals Is Nothing Then
                        Array.Copy(byteVals, 0, byteWriteArray, ((i + 1) - 3000) * 16, 16)
                    End If
                Next
                configBytes(2) = 1
                Array.Copy(byteWriteArray, 0, fBuffer, 66048, 33024)
            End If


            ' count2 restarts at 276 for the Reactor EEPROM walk of 24 reads, the last one 4 bytes
            ' long at 1012.
            count2 = 276
            Do
                bufsize = 32
                If count2 = 1012 Then
                    bufsize = 4
                End If
                count = count + 1
                ProgressBar1.Value = Int(count2 / 1015.0 * 100.0)
                byteVals = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, count2, bufsize)
                If Not byteVals Is Nothing Then
                    Array.Copy(byteVals, 0, byteWriteArray, count2 - 276, bufsize)

                    configBytes(4) = 1
                    Array.Copy(byteWriteArray, 0, fBuffer, 132096, 33024)
                Else

                    MsgBox("Error Downloading Configuration from Controller.")
                    Exit Sub
                End If

                count2 = count2 + 32
            Loop Until count2 > 1015
            ProgressBar1.Value = 100

            If frmBASE.TLEEExpansionModuleInstalled Then
                Dim i As Integer
                ' Section 3 is read from blocks 0 to 1000, each stored at i * 16.
                For i = 0 To 1000 Step 1
                    If Int(i / 10) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int(i / 10)
                    byteVals = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, i)
                    If Not byteVals Is Nothing Then
                        Array.Copy(byteVals, 0, byteWriteArray, i * 16, 16)
                    End If
                Next
                configBytes(3) = 1
                Array.Copy(byteWriteArray, 0, fBuffer, 99072, 33024)
            End If

            If frmBASE.TLEEExpansionModuleInstalled Then
                Dim i As Integer
                ' Section 6 is read from blocks 2048 to 2559, each stored at (i - 2048) * 16.
                For i = 2048 To 2559 Step 1
                    If Int((i - 2048) / 5) <= ProgressBar1.Maximum Then ProgressBar1.Value = Int((i - 2048) / 5)
                    byteVals = ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, i)
                    If Not byteVals Is Nothing Then
                        Array.Copy(byteVals, 0, byteWriteArray, (i - 2048) * 16, 16)
                    End If
                Next
                configBytes(6) = 1
                Array.Copy(byteWriteArray, 0, fBuffer, 198144, 33024)
            End If

            ' The shared all-section path is saved only after every controller read above has
            ' succeeded.
            SetLastUsedFilename_All(SaveFileDialog1.FileName)
            Dim FileName As String = SaveFileDialog1.FileName
            Try
                Dim A As Integer
                Dim total As Integer
                Using binWrite As New BinaryWriter(File.Open(FileName, FileMode.Create))
                    A = 1
                    total = configBytes.Length + fBuffer.Length
                    count = 0
                    binWrite.Write(A)
                    binWrite.Write(total)
                    binWrite.Write(configBytes, 0, 64)
                    binWrite.Write(fBuffer, 0, 2113536)

                    binWrite.Flush()
                    binWrite.Close()
                End Using

            Catch ex As Exception
                Throw New Exception("Write ncd file failure")
            End Try
        End If
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' The powerup handlers are empty, so changing a powerup choice sends nothing and does not call
    ''' ReloadLimits. The choice reaches the controller only when StorePowerupSettings packs it into
    ''' address 142.
    ''' </summary>
    Private Sub RA_PUP_Off_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RA_PUP_Off.CheckedChanged

    End Sub

    Private Sub RA_PUP_On_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RA_PUP_On.CheckedChanged

    End Sub

    Private Sub RE_PUP_On_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RE_PUP_On.CheckedChanged

    End Sub

    Private Sub RE_PUP_Off_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RE_PUP_Off.CheckedChanged

    End Sub

    Private Sub TE_PUP_On_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TE_PUP_On.CheckedChanged

    End Sub

    Private Sub TE_PUP_Off_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TE_PUP_Off.CheckedChanged

    End Sub
End Class
