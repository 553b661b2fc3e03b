' Provides a one-channel PWM controller screen that sends byte commands through the shared NCD
' component and shows each exchange in the status boxes. Five option buttons choose which buffer
' the slider edits. Checking an option reads that buffer from the device into the slider, and
' moving the slider writes the value back with the option number as the last byte. Store and Load
' buttons copy slider values to and from device EEPROM at fixed address bases, and every Store
' path runs between StoreSetup and StoreCancel. NCDComponent1 must be set before the form loads,
' because Load already talks to the device.
Imports ConfigurationUtility.NCDLib
Imports System.Threading
Imports System.Windows.Forms
Imports System.ComponentModel
Public Class frm01Channel
    ''' <summary>
    ''' Must be set before the form is shown. This form also passes it to the tuning and device-mode
    ''' dialogs, so they use the same connection.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Holds the slider controls in channel order, with PWMM_1 at index 0. Every loop indexes it
    ''' from 0 to Channels, so it must hold Channels + 1 entries.
    ''' </summary>
    Private PwmArray As ArrayList
    ''' <summary>
    ''' Only the buffer 1 read sets this. Store1 checks it and refuses to store when that read
    ''' failed.
    ''' </summary>
    Private Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' Highest channel index, not a count: 0 means one channel. Reads therefore ask for Channels +
    ''' 1 bytes, and each loop runs once.
    ''' </summary>
    Private Channels As Integer = 0
    ''' <summary>
    ''' Copied from frmBASE when the form is constructed, so later changes there don't reach an open
    ''' form. It is passed to every NCDLib call.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Picks between the two EEPROM command forms in GetEE_Extended and PutEE_Extended.
    ''' </summary>
    Public APICapable As Boolean = frmBASE.APICapable
    Private Sub frm01Channel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If UsingAPI Then
            Me.Text = Me.Text & " (API Mode)"
        End If

        PwmArray = New ArrayList
        PwmArray.Add(PWMM_1)

        ' Checking option 2 fires its CheckedChanged handler, which reads buffer 2 into the slider
        ' before the mode is queried. This happens only if option 2 was not already checked.
        SliderData2.Checked = True
        CheckMode()
    End Sub


    ''' <summary>
    ''' Reads one reply byte after a command. Callers treat -1 as no reply, as GetEE_Extended does.
    ''' </summary>
    Function Confirm()

        Return ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    ''' <summary>
    ''' Sends the moved slider's id and value, with the checked option's number as the last byte.
    ''' Each checked option sends its own command and reads its reply. id and value go into a Byte
    ''' array, so both must stay within 0 to 255.
    ''' </summary>
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_1.OnScrollChange
        Dim rtn As Integer

        If SliderData1.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, id, value, 1})
            rtn = Confirm()
            CMD_Data("Control PWM Output:", "", False)
        End If

        If SliderData2.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, id, value, 2})
            rtn = Confirm()
            CMD_Data("Control PWM Buffer:", "", False)
        End If
        If SliderData3.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, id, value, 3})
            rtn = Confirm()
            CMD_Data("Control On Speed:", "", False)
        End If
        If SliderData4.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, id, value, 4})
            rtn = Confirm()
            CMD_Data("Control Off Speed:", "", False)
        End If
        If SliderData5.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, id, value, 5})
            rtn = Confirm()
            CMD_Data("Control On and Off Speed:", "", False)
        End If
    End Sub
    ''' <summary>
    ''' id is 1-based, so id 1 updates PwmArray(0).
    ''' </summary>
    Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)
        PwmArray(id - 1).value = value
    End Sub

    ''' <summary>
    ''' Opens the tuning dialog modally on the same connection. This form waits until the dialog
    ''' closes.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim MyForm As New frmACTuning
        MyForm.NCDComponent1 = NCDComponent1
        MyForm.ShowDialog()
    End Sub

   
    ''' <summary>
    ''' This handler never tests Checked, so it runs both when option 1 is checked and when it is
    ''' cleared. Leaving option 1 therefore also runs this read.
    ''' </summary>
    Private Sub SliderData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"
        Try
            ' Asks for Channels + 1 bytes of buffer 1, which is 1 byte with Channels = 0, and
            ' reads back the same count. Any exception is swallowed, so a failure only skips the
            ' remaining slider updates and the status text.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 1, Channels + 1})
            Dim data() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            ' A Nothing reply counts as a failure, just like an exception. Store1 aborts in both
            ' cases.
            Buffer1ReadFailed = data Is Nothing
            If Not data Is Nothing Then
                For i As Integer = 0 To Channels Step 1
                    PwmArray(i).value = data(i)
                Next
            End If
            CMD_Data("Reading Buffer 1:", "", False)
        Catch
            Buffer1ReadFailed = True
        End Try

    End Sub

    ''' <summary>
    ''' Same read as buffer 1 but with option byte 2. Failures here are not recorded, so the Store
    ''' buttons for buffers 2 to 5 go ahead even when their read failed.
    ''' </summary>
    Private Sub SliderData2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"
        Try
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 2, Channels + 1})
            Dim data() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not data Is Nothing Then
                For i As Integer = 0 To Channels Step 1
                    PwmArray(i).value = data(i)
                Next
            End If
            CMD_Data("Reading Buffer 2:", "", False)
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Reads buffer 3 the same way. Its labels describe on-time speed rather than level.
    ''' </summary>
    Private Sub SliderData3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"
        Try
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 3, Channels + 1})
            Dim data() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not data Is Nothing Then
                For i As Integer = 0 To Channels Step 1
                    PwmArray(i).value = data(i)
                Next
            End If
            CMD_Data("Reading Buffer 3:", "", False)
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Reads buffer 4 the same way, with labels for off-time speed.
    ''' </summary>
    Private Sub SliderData4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"
        Try
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 4, Channels + 1})
            Dim data() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not data Is Nothing Then
                For i As Integer = 0 To Channels Step 1
                    PwmArray(i).value = data(i)
                Next
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Reads buffer 5 with option byte 5, even though its EEPROM copy lives at the buffer 3 and 4
    ''' addresses.
    ''' </summary>
    Private Sub SliderData5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"
        Try
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 5, Channels + 1})
            Dim data() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not data Is Nothing Then
                For i As Integer = 0 To Channels Step 1
                    PwmArray(i).value = data(i)
                Next
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Opens frmExcel32 modally. No connection is handed to it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MyFORM As New frmExcel32
        MyFORM.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads one EEPROM byte. Without API capability the command uses code 53 with a trailing 1;
    ''' otherwise it uses code 55 with just the address. A failed read returns -1, which is turned
    ''' into 0, so a silent device loads sliders with 0. Addr must fit in a byte; with Channels = 0
    ''' the highest address used is 160.
    ''' </summary>
    Public Function GetEE_Extended(ByVal Addr As Integer)
        If APICapable = False Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, Addr, 1})
        Else
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 55, Addr})
        End If

        Dim data As Object = Confirm()
        If data = -1 Then
            data = 0
        End If
        Return data
    End Function
    ''' <summary>
    ''' Writes one EEPROM byte in the same two forms: code 54 with a trailing 1, or code 56.
    ''' Confirm's reply, including -1, is returned unchanged, and no caller here checks it.
    ''' </summary>
    Public Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)
        If APICapable = False Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 54, Addr, Dat, 1})
        Else
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 56, Addr, Dat})
        End If
        Return Confirm()
    End Function


    ''' <summary>
    ''' The order matters: disable buttons, run StoreSetup, check option 1 so buffer 1 is read into
    ''' the slider, then write the slider values to addresses 16 + i. If option 1 was already
    ''' checked, no CheckedChanged fires. In that case Buffer1ReadFailed keeps its earlier result,
    ''' and the slider's current value is stored.
    ''' </summary>
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click

        DisableButtons()
        StoreSetup()
        SliderData1.Checked = True
        If Buffer1ReadFailed Then
            ' StoreCancel still runs on the failure path, so StoreSetup is always paired with
            ' StoreCancel, just as on the normal path.
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        Refresh()
        ' With Channels = 0 this writes a single byte at address 16.
        For i As Integer = 0 To Channels Step 1
            PutEE_Extended(i + 16, PwmArray(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Checking option 1 first reads the live buffer, then the EEPROM values overwrite the slider.
    ''' Reads need no StoreSetup.
    ''' </summary>
    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        DisableButtons()
        SliderData1.Checked = True
        Refresh()
        Dim data As Integer
        For i As Integer = 0 To Channels Step 1
            data = GetEE_Extended(i + 16)
            PwmArray(i).value = data
        Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Buffer 2 uses base 64, which is 48 above buffer 1. The same spacing gives bases 112 and 160
    ''' for buffers 3 and 4.
    ''' </summary>
    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click
        DisableButtons()
        StoreSetup()
        SliderData2.Checked = True
        Refresh()
        For i As Integer = 0 To Channels Step 1
            PutEE_Extended(i + 64, PwmArray(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click
        DisableButtons()
        SliderData2.Checked = True
        Refresh()
        Dim data As Integer
        For i As Integer = 0 To Channels Step 1
            data = GetEE_Extended(i + 64)
            PwmArray(i).value = data
        Next
        EnableButtons()
    End Sub

    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click
        DisableButtons()
        StoreSetup()
        SliderData3.Checked = True
        Refresh()
        For i As Integer = 0 To Channels Step 1
            PutEE_Extended(i + 112, PwmArray(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        DisableButtons()
        SliderData3.Checked = True
        Refresh()
        Dim data As Integer
        For i As Integer = 0 To Channels Step 1
            data = GetEE_Extended(i + 112)
            PwmArray(i).value = data
        Next
        EnableButtons()
    End Sub

    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        DisableButtons()
        StoreSetup()
        SliderData4.Checked = True
        Refresh()
        For i As Integer = 0 To Channels Step 1
            PutEE_Extended(i + 160, PwmArray(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click
        DisableButtons()
        SliderData4.Checked = True
        Refresh()
        Dim data As Integer
        For i As Integer = 0 To Channels Step 1
            data = GetEE_Extended(i + 160)
            PwmArray(i).value = data
        Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Buffer 5 has no addresses of its own. Each value is written to both the buffer 3 and buffer
    ''' 4 locations, so storing buffer 5 overwrites stores 3 and 4.
    ''' </summary>
    Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click
        DisableButtons()
        StoreSetup()
        SliderData5.Checked = True
        Refresh()
        For i As Integer = 0 To Channels Step 1
            PutEE_Extended(i + 112, PwmArray(i).value)
            PutEE_Extended(i + 160, PwmArray(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Loads buffer 5 only where the buffer 3 and 4 copies agree. For example, 120 at both 112 and
    ''' 160 sets the slider to 120, while 120 and 90 disable Load5 and stop the loop. This handler
    ''' never calls DisableButtons or EnableButtons, so a disabled Load5 is re-enabled only after
    ''' another Store or Load button finishes.
    ''' </summary>
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click
        SliderData5.Checked = True
        Refresh()
        Dim value1 As Integer
        Dim value2 As Integer
        For i As Integer = 0 To Channels Step 1
            value1 = GetEE_Extended(i + 112)
            value2 = GetEE_Extended(i + 160)

            If value1 <> value2 Then
                Load5.Enabled = False
                Refresh()
                Exit For
            Else
                PwmArray(i).value = value1
            End If
        Next
    End Sub

    Private Sub SliderSelect_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderSelect.Enter

    End Sub

    ''' <summary>
    ''' No reply is read after this command, which is why CMD_Data is called with OneWay True.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 99})
        CMD_Data("Reboot Device", "", True)
    End Sub

    Private Sub AllDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllDown.Click
        Dim rtn As Integer
        ' Sends the two-byte command 148. AllUp sends 149 the same way. Confirm reads the reply
        ' byte, which is only shown through CMD_Data.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 148})
        rtn = Confirm()
        CMD_Data("All Channels Down", "", False)
    End Sub

    Private Sub AllUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllUp.Click
        Dim rtn As Integer
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 149})
        rtn = Confirm()
        CMD_Data("All Channels Up", "", False)
    End Sub

    Private Sub AllOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOff.Click
        Dim rtn As Integer
        ' AllOff and AllOn send the same 253, 0 prefix, with 0 or 255 as the third byte.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 0, 0})
        rtn = Confirm()
        CMD_Data("All Channels Off", "", False)
    End Sub

    Private Sub AllOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOn.Click
        Dim rtn As Integer
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 0, 255})
        rtn = Confirm()
        CMD_Data("All Channels On", "", False)
    End Sub

    ''' <summary>
    ''' Component fills the Method box, and every caller here passes an empty string. When OneWay is
    ''' True, the receive box gets a fixed text instead of the last received bytes.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)

        ' The transmit and receive boxes show NCDLib's last strings, so CMD_Data must run right
        ' after the command it describes.
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString()
        If OneWay = False Then
            CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Any exception from Process.Start is swallowed, so a failed open leaves the click with no
    ''' visible effect.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' The button caption doubles as the expanded/collapsed state, so changing the caption text
        ' breaks the toggle. Expanded height reaches the bottom of GroupBox23 plus
        ' frmBASE.OSOffset plus 20; collapsed height ends at the bottom of AllDown.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = AllDown.Top + AllDown.Height + frmBASE.OSOffset
        End If
        
    End Sub

    ''' <summary>
    ''' Queries the mode with 254, 33 and reads one byte. A reply of 85 shows Run Mode in lime, 86
    ''' shows Configuration Mode in pink, and -1 shows an error box. Any other reply leaves the
    ''' button unchanged.
    ''' </summary>
    Public Sub CheckMode()

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33})
        Dim data As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If data = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If data = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode"
            End If
            If data = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode"
            End If

        End If
    End Sub
    ''' <summary>
    ''' Sends the setup command ending in 60 and discards its reply byte. The 500 ms sleep runs on
    ''' the UI thread, freezing the form, before CheckMode re-reads the mode for the button.
    ''' </summary>
    Public Sub StoreSetup()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 86, 60})
        Dim d As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub
    ''' <summary>
    ''' Same sequence as StoreSetup, but with a final 0 byte.
    ''' </summary>
    Public Sub StoreCancel()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 86, 0})
        Dim d As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub

    ''' <summary>
    ''' Re-queries the mode after the modal dialog closes, so the button reflects whatever state the
    ''' shared connection's device was left in.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim MyForm As New frmDeviceMode
        MyForm.NCDComponent1 = Me.NCDComponent1
        MyForm.ShowDialog()
        CheckMode()
        Refresh()
    End Sub

    ''' <summary>
    ''' Locks all ten Store and Load buttons while a transfer loop runs, so a second click can't
    ''' interleave commands on the connection.
    ''' </summary>
    Public Sub DisableButtons()
        Store1.Enabled = False
        Store2.Enabled = False
        Store3.Enabled = False
        Store4.Enabled = False
        Store5.Enabled = False

        Load1.Enabled = False
        Load2.Enabled = False
        Load3.Enabled = False
        Load4.Enabled = False
        Load5.Enabled = False

    End Sub
    Public Sub EnableButtons()
        Store1.Enabled = True
        Store2.Enabled = True
        Store3.Enabled = True
        Store4.Enabled = True
        Store5.Enabled = True

        Load1.Enabled = True
        Load2.Enabled = True
        Load3.Enabled = True
        Load4.Enabled = True
        Load5.Enabled = True
    End Sub


    Private Sub PWMM_1_Load(sender As System.Object, e As System.EventArgs) Handles PWMM_1.Load

    End Sub
End Class
