' Edits and saves PWM settings for a 32-channel controller over NCDLib. On load, PwmArray receives
' the 32 sliders in order, buffer 2 is selected and the device mode is queried. After that, each
' slider change is sent as an &HFD frame whose last byte names the checked setting (1 to 5), and
' selecting a setting reads that setting's 32 bytes back into the sliders. The Store and Load
' buttons copy the sliders to or from fixed EEPROM regions through PutEE_Extended and
' GetEE_Extended; writes are bracketed by StoreSetup and StoreCancel, and the buttons stay locked
' during a transfer. CMD_Data shows the bytes of the last exchange after each command.
Imports ConfigurationUtility.NCDLib

Public Class frm32Channel
    ''' <summary>
    ''' Device link used by every command in this form. It must be assigned before the form loads,
    ''' because Load already sends a mode query through it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' The 32 channel sliders in channel order, so index i holds PWMM_(i+1). It is filled in Load
    ''' and used by every bulk read and store loop.
    ''' </summary>
    Dim PwmArray As ArrayList
    ''' <summary>
    ''' Set only by the buffer 1 selection handler. It becomes True when that handler's read returns
    ''' Nothing or throws, and Store1 checks it before writing EEPROM.
    ''' </summary>
    Dim Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' This is the last zero-based channel index, not a count. Loops run 0 To 31 over 32 sliders,
    ''' and Channels + 1 gives the 32-byte length that is sent and read.
    ''' </summary>
    Dim Channels As Integer = 31
    ''' <summary>
    ''' Both flags are copied from frmBASE when the form is constructed, so later changes there do
    ''' not reach this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public APICapable As Boolean = frmBASE.APICapable

    Private Sub frm32Channel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (UsingAPI) Then
            Me.Text = Me.Text & " (API Mode)"
        End If
        ' The order matches the channel numbers; ChangeValue and the byte loops rely on index i
        ' (or id - 1) mapping to that channel.
        PwmArray = New ArrayList
        PwmArray.Add(PWMM_1)
        PwmArray.Add(PWMM_2)
        PwmArray.Add(PWMM_3)
        PwmArray.Add(PWMM_4)
        PwmArray.Add(PWMM_5)
        PwmArray.Add(PWMM_6)
        PwmArray.Add(PWMM_7)
        PwmArray.Add(PWMM_8)
        PwmArray.Add(PWMM_9)
        PwmArray.Add(PWMM_10)
        PwmArray.Add(PWMM_11)
        PwmArray.Add(PWMM_12)
        PwmArray.Add(PWMM_13)
        PwmArray.Add(PWMM_14)
        PwmArray.Add(PWMM_15)
        PwmArray.Add(PWMM_16)
        PwmArray.Add(PWMM_17)
        PwmArray.Add(PWMM_18)
        PwmArray.Add(PWMM_19)
        PwmArray.Add(PWMM_20)
        PwmArray.Add(PWMM_21)
        PwmArray.Add(PWMM_22)
        PwmArray.Add(PWMM_23)
        PwmArray.Add(PWMM_24)
        PwmArray.Add(PWMM_25)
        PwmArray.Add(PWMM_26)
        PwmArray.Add(PWMM_27)
        PwmArray.Add(PWMM_28)
        PwmArray.Add(PWMM_29)
        PwmArray.Add(PWMM_30)
        PwmArray.Add(PWMM_31)
        PwmArray.Add(PWMM_32)
        ' If this changes the check state, the buffer 2 handler runs and reads the device's 32
        ' bytes into the sliders before CheckMode queries the mode.
        SliderData2.Checked = True
        CheckMode()
    End Sub
    ''' <summary>
    ''' Reads one reply byte after a command, and callers here treat -1 as a failed read. The return
    ''' type is Object because none is declared.
    ''' </summary>
    Public Function Confirm()
        Return ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    ' CONTROL Change PWM VALUE'
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_1.OnScrollChange, PWMM_10.OnScrollChange, PWMM_11.OnScrollChange, PWMM_12.OnScrollChange, PWMM_13.OnScrollChange, PWMM_14.OnScrollChange, PWMM_15.OnScrollChange, PWMM_16.OnScrollChange, PWMM_17.OnScrollChange, PWMM_18.OnScrollChange, PWMM_19.OnScrollChange, PWMM_2.OnScrollChange, PWMM_20.OnScrollChange, PWMM_21.OnScrollChange, PWMM_22.OnScrollChange, PWMM_23.OnScrollChange, PWMM_24.OnScrollChange, PWMM_25.OnScrollChange, PWMM_26.OnScrollChange, PWMM_27.OnScrollChange, PWMM_28.OnScrollChange, PWMM_29.OnScrollChange, PWMM_3.OnScrollChange, PWMM_30.OnScrollChange, PWMM_31.OnScrollChange, PWMM_32.OnScrollChange, PWMM_4.OnScrollChange, PWMM_5.OnScrollChange, PWMM_6.OnScrollChange, PWMM_7.OnScrollChange, PWMM_8.OnScrollChange, PWMM_9.OnScrollChange, PWMM_ALL.OnScrollChange
        ' Each checked setting sends its own frame {&HFD, id, value, setting}, reads one reply
        ' byte and updates the status panel. For example, moving slider 7 to 120 with buffer 2
        ' checked sends {&HFD, 7, 120, 2}. When id is 0, the change is treated as covering all
        ' channels, so every slider is set to PWMM_ALL's value to keep the display in step.
        Dim result As Integer
        Dim Buf As Integer
        Dim OnInt As Integer
        Dim OffInt As Integer
        Dim x As Integer
        Dim i As Integer
        If (SliderData1.Checked = True) Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, id, value, 1})
            result = Confirm()
            CMD_Data("Control PWM Output:", "", False)
            If (id = 0) Then
                For x = 0 To Channels
                    PwmArray.Item(x).value = PWMM_ALL.Value
                Next
            End If
        End If
        If (SliderData2.Checked = True) Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, id, value, 2})
            result = Confirm()
            CMD_Data("Control PWM Buffer:", "", False)
            If (id = 0) Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = PWMM_ALL.Value
                Next
            End If
        End If
        If (SliderData3.Checked = True) Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, id, value, 3})
            result = Confirm()
            CMD_Data("Control On Speed:", "", False)
            If (id = 0) Then
                For Buf = 0 To Channels
                    PwmArray.Item(Buf).value = PWMM_ALL.Value
                Next
            End If
        End If
        If (SliderData4.Checked = True) Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, id, value, 4})
            result = Confirm()
            CMD_Data("Control Off Speed:", "", False)
            If (id = 0) Then
                For OnInt = 0 To Channels
                    PwmArray.Item(OnInt).value = PWMM_ALL.Value
                Next
            End If
        End If
        If (SliderData5.Checked = True) Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, id, value, 5})
            result = Confirm()
            CMD_Data("Control On and Off Speed:", "", False)
            If (id = 0) Then
                For OffInt = 0 To Channels
                    PwmArray.Item(OffInt).value = PWMM_ALL.Value
                Next
            End If
        End If
    End Sub
    Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)
        ' Converts a one-based channel id to the zero-based PwmArray index, so id 1 sets PWMM_1;
        ' valid ids are 1 to 32.
        PwmArray.Item(id - 1).value = value
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Subform As New frmACTuning
        Subform.NCDComponent1 = NCDComponent1
        Subform.ShowDialog()
    End Sub
    ''' <summary>
    ''' CheckedChanged fires both when a button is checked and when it is cleared, so switching
    ''' settings can run two of these read-back handlers in a row.
    ''' </summary>
    Private Sub SliderData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged
        ' Sets the labels for this setting, then sends {&HFD, 1, 0, 1, 32} and reads 32 bytes
        ' back, one per channel, into the sliders.
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, 1, 0, 1, Channels + 1})
            Dim d() As Byte
            Dim i As Integer
            ' READ from BUFFER '
            d = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            ' A Nothing result is recorded here, and the Catch below records a thrown exception,
            ' so Store1 sees either kind of failure.
            Buffer1ReadFailed = d Is Nothing
            If (d IsNot Nothing) Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = d(i)
                Next
            End If
            CMD_Data("Reading Buffer 1:", "", False)
        Catch
            Buffer1ReadFailed = True
        End Try
    End Sub

    ''' <summary>
    ''' Works like the buffer 1 read-back but with setting byte 2; failures are ignored and no flag
    ''' is set.
    ''' </summary>
    Private Sub SliderData2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, 1, 0, 2, Channels + 1})
            Dim d() As Byte
            Dim i As Integer
            ' READ from BUFFER '
            d = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If (d IsNot Nothing) Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = d(i)
                Next
            End If
            CMD_Data("Reading Buffer 2:", "", False)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same read-back with setting byte 3; only the labels and the setting byte differ.
    ''' </summary>
    Private Sub SliderData3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, 1, 0, 3, Channels + 1})
            Dim d() As Byte
            Dim i As Integer
            ' READ from BUFFER '
            d = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If (d IsNot Nothing) Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = d(i)
                Next
            End If
            CMD_Data("Reading Buffer 3:", "", False)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same read-back with setting byte 4.
    ''' </summary>
    Private Sub SliderData4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, 1, 0, 4, Channels + 1})
            Dim d() As Byte
            Dim i As Integer
            ' READ from BUFFER '
            d = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If (d IsNot Nothing) Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = d(i)
                Next
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Same read-back with setting byte 5.
    ''' </summary>
    Private Sub SliderData5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFD, 1, 0, 5, Channels + 1})
            Dim d() As Byte
            Dim i As Integer
            ' READ from BUFFER '
            d = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If (d IsNot Nothing) Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = d(i)
                Next
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch

        End Try
    End Sub
    
    Private Sub FastFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastFX.Click
        Dim Subform As New frmFastFX
        Subform.NCDComponent1 = NCDComponent1
        Subform.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Subform As New frmExcel32
        Subform.ShowDialog()
    End Sub
    
    Public Function GetEE_Extended(ByVal Addr As Integer)
        ' Reads one EEPROM byte at Addr. A controller without API capability gets the four-byte
        ' frame with command 53 and a trailing 1, while others get command 55 with no trailing
        ' byte; either way, one reply byte is read.
        If (APICapable = False) Then
            ' First byte of Transmit Buffer '
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, 53, Addr, 1})
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, 55, Addr})
        End If
        Dim Dat As Object = Confirm()
        ' A failed read (-1) becomes 0, so callers cannot tell a failure from a stored zero.
        If (Dat = -1) Then
            Dat = 0
        End If
        Return Dat
    End Function
    Public Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)
        ' Writes Dat to address Addr, choosing command 54 or 56 in the same way as the read. It
        ' returns the reply byte, which the store loops here ignore.
        If (APICapable = False) Then
            ' First byte of Transmit Buffer '
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, 54, Addr, Dat, 1})
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, 56, Addr, Dat})
        End If
        Return Confirm()
    End Function
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click
        ' Steps run in this order: lock the buttons, call StoreSetup, then select buffer 1 so its
        ' handler refreshes the sliders from the device and sets Buffer1ReadFailed. If buffer 1
        ' was already checked, no event fires and the flag keeps its previous value.
        DisableButtons()
        StoreSetup()
        SliderData1.Checked = True
        ' On failure, StoreCancel still runs so the device receives the closing sequence before
        ' the buttons are unlocked.
        If Buffer1ReadFailed Then
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        Me.Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' Buffer 1 uses addresses 16 to 47, so channel 1 (i = 0) goes to 16 and channel 32
            ' goes to 47.
            PutEE_Extended(i + 16, PwmArray.Item(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        ' Selecting buffer 1 first triggers a device read into the sliders; each slider is then
        ' overwritten by its EEPROM byte, and a failed read shows as 0.
        Dim i As Integer
        Dim Dat As Integer
        DisableButtons()
        SliderData1.Checked = True
        Me.Refresh()
        For i = 0 To Channels
            Dat = GetEE_Extended(i + 16)
            PwmArray.Item(i).value = Dat
        Next
        EnableButtons()
    End Sub
    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click
        DisableButtons()
        StoreSetup()
        SliderData2.Checked = True
        Me.Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' The buffer 2 region is 64 to 95; for example, channel 5 (i = 4) is stored at 68.
            PutEE_Extended(i + 64, PwmArray.Item(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click
        Dim i As Integer
        Dim Dat As Integer
        DisableButtons()
        SliderData2.Checked = True
        Me.Refresh()
        For i = 0 To Channels
            Dat = GetEE_Extended(i + 64)
            PwmArray.Item(i).value = Dat
        Next
        EnableButtons()
    End Sub
    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click
        DisableButtons()
        StoreSetup()
        SliderData3.Checked = True
        Me.Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' The buffer 3 region is 112 to 143.
            PutEE_Extended(i + 112, PwmArray.Item(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        Dim i As Integer
        Dim Dat As Integer
        DisableButtons()
        SliderData3.Checked = True
        Me.Refresh()
        For i = 0 To Channels
            Dat = GetEE_Extended(i + 112)
            PwmArray.Item(i).value = Dat
        Next
        EnableButtons()
    End Sub
    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        DisableButtons()
        StoreSetup()
        SliderData4.Checked = True
        Me.Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' The buffer 4 region is 160 to 191.
            PutEE_Extended(i + 160, PwmArray.Item(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click
        Dim i As Integer
        Dim Dat As Integer
        DisableButtons()
        SliderData4.Checked = True
        Me.Refresh()
        For i = 0 To Channels
            Dat = GetEE_Extended(i + 160)
            PwmArray.Item(i).value = Dat
        Next
        EnableButtons()
    End Sub
    Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click
        DisableButtons()
        StoreSetup()
        SliderData5.Checked = True
        Me.Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' Setting 5 has no region of its own, so each value is written to both the buffer 3
            ' and buffer 4 addresses. For example, channel 1 goes to 112 and 160, replacing what
            ' Store3 and Store4 saved.
            PutEE_Extended(i + 112, PwmArray.Item(i).value)
            PutEE_Extended(i + 160, PwmArray.Item(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    ' Load '
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click
        ' Reads both regions for each channel and stops at the first channel whose two bytes
        ' differ, disabling Load5 at that point. Sliders before that channel have already been
        ' updated, while the rest keep their read-back values.
        Dim i As Integer
        Dim Dat1 As Integer
        Dim Dat2 As Integer
        SliderData5.Checked = True
        Me.Refresh()
        For i = 0 To Channels
            Dat1 = GetEE_Extended(i + 112)
            Dat2 = GetEE_Extended(i + 160)
            If (Dat1 <> Dat2) Then
                Load5.Enabled = False
                Me.Refresh()
                Exit For
            End If
            PwmArray.Item(i).value = Dat1
        Next
    End Sub
    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sends the reboot frame and reads no reply, which is why CMD_Data is called with OneWay
        ' True.
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, 33, 140, &H63})
        CMD_Data("Reboot Device", "", True)
    End Sub

    ' Information and Status
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        ' Fills the status panel from NCDLib's record of the last exchange. When OneWay is True,
        ' no reply was read, so the receive box shows a note instead of a received string.
        If (UsingAPI = False) Then
            Me.CMD_Description.Text = Description
        Else
            Me.CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        Me.CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString()
        If (OneWay = False) Then
            Me.CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()
        Else
            Me.CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        Me.CMD_Method.Text = Component
    End Sub
    Public Sub LinkTo(ByVal Address As String)
        ' Hands the address to the shell to open, and any exception from Process.Start is
        ' swallowed, so a failure to open shows nothing.
        Dim Link As String
        Link = Address
        Try
            System.Diagnostics.Process.Start(Link)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' The button text holds the state. Expanded height reaches GroupBox23 plus 20 pixels,
        ' collapsed height ends at SliderSelect, and frmBASE.OSOffset is added in both cases.
        If (MORE.Text = "MORE") Then
            MORE.Text = "LESS"
            Me.Height = (GroupBox23.Top + GroupBox23.Height) + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = (SliderSelect.Top + SliderSelect.Height) + frmBASE.OSOffset
        End If
    End Sub
    Public Sub CheckMode()
        ' Queries the mode with {&HFE, &H21} and reads one byte. The local Confirm hides the
        ' Confirm function here, so NCDLib's ReadByteAPI is called directly; replies other than
        ' -1, &H55 or &H56 leave the button unchanged.
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})
        ' First byte of Transmit Buffer '
        Dim Confirm As Integer
        Confirm = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If (Confirm = -1) Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        If (Confirm = &H55) Then ' Then in RUN MODE'
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode"
        End If
        If (Confirm = &H56) Then ' Then in CONFIGURATION MODE'
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode"
        End If
    End Sub
    Public Sub StoreSetup()
        ' Sends the &H8C, &H56 frame with final byte 60 and discards the reply. It then blocks for
        ' 500 ms before re-querying the mode so the button shows the device's state. StoreCancel
        ' sends the same frame with final byte 0.
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, 60})
        Dim Confirm As Integer
        Confirm = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Me.Refresh()
    End Sub
    Public Sub StoreCancel()
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, 0})
        Dim Confirm As Integer
        Confirm = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Me.Refresh()
    End Sub
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        ' The mode is re-read after the modal dialog closes so the button reflects the device's
        ' current state.
        Dim Subform As New frmDeviceMode
        Subform.NCDComponent1 = NCDComponent1
        Subform.ShowDialog()
        CheckMode()
        Me.Refresh()
    End Sub
    Public Sub DisableButtons()
        ' Locks all ten Store and Load buttons so none can be clicked during a transfer;
        ' EnableButtons reverses this.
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

End Class
