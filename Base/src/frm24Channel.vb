' Shows twenty-four PWM sliders and keeps them in step with a controller reached through
' NCDComponent1, with five radio buttons choosing which of five device buffers the sliders edit.
' Checking a radio button sends a read request for that buffer and loads the reply into the
' sliders in channel order. Moving a slider writes that channel's new value back, with the buffer
' number as the last byte. The Store and Load buttons copy slider values to and from four EEPROM
' address ranges through PutEE_Extended and GetEE_Extended, and each Store is wrapped between
' StoreSetup and StoreCancel. Every device exchange goes through ConfigurationUtility.NCDLib, and
' CMD_Data copies the last sent and received strings into the command boxes.
Public Partial Class frm24Channel
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Holds PWMM_1 to PWMM_24 in channel order, so index i is channel i + 1 and matches byte i of
    ''' a buffer read. Items are typed Object, so .value is bound at run time.
    ''' </summary>
    Private PwmArray As ArrayList
    ''' <summary>
    ''' Set by the SliderData1 handler when buffer 1 can't be read, and checked by Store1_Click
    ''' before it writes anything.
    ''' </summary>
    Private Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' Highest channel index, so each For loop runs 24 times and a buffer read asks for Channels +
    ''' 1 = 24 bytes.
    ''' </summary>
    Private Channels As Integer = 23 '(0 start index)

    ''' <summary>
    ''' Both are copied from frmBASE when the form is created, so later changes there don't reach an
    ''' open form; UsingAPI is passed to every NCDLib call.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public APICapable As Boolean = frmBASE.APICapable

    ''' <summary>
    ''' Order matters here: PwmArray must be filled before SliderData2 is checked, because that
    ''' button's CheckedChanged handler writes the buffer it reads into the list. Checking it raises
    ''' the event only if it was not already checked.
    ''' </summary>
    Private Sub frm32Channel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then Text = Text + " (API Mode)"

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


        SliderData2.Checked = True

        ' Reads the device mode once, so btnChangeMode shows it from the start.
        CheckMode()
    End Sub

    ''' <summary>
    ''' Reads the one-byte reply that follows a write; CheckMode treats a result of -1 as no reply.
    ''' </summary>
    Function Confirm()
        Return ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    ''' <summary>
    ''' Handles the ALL slider and every channel slider. For each checked SliderData button it sends
    ''' 253, the slider id, the value and that button's buffer number 1 to 5, then reads the reply.
    ''' CByte throws if id or value falls outside 0 to 255. When the id is 0, all 24 channel sliders
    ''' take PWMM_ALL's value. For example, a move with id 0 and value 120 while buffer 2 is checked
    ''' sends 253, 0, 120, 2 and sets every slider to 120.
    ''' </summary>
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As System.Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_ALL.OnScrollChange, PWMM_1.OnScrollChange, PWMM_2.OnScrollChange, PWMM_3.OnScrollChange, PWMM_4.OnScrollChange, PWMM_5.OnScrollChange, PWMM_6.OnScrollChange, PWMM_7.OnScrollChange, PWMM_8.OnScrollChange, PWMM_9.OnScrollChange, PWMM_10.OnScrollChange, PWMM_11.OnScrollChange, PWMM_12.OnScrollChange, PWMM_13.OnScrollChange, PWMM_14.OnScrollChange, PWMM_15.OnScrollChange, PWMM_16.OnScrollChange, PWMM_17.OnScrollChange, PWMM_18.OnScrollChange, PWMM_19.OnScrollChange, PWMM_20.OnScrollChange, PWMM_21.OnScrollChange, PWMM_22.OnScrollChange, PWMM_23.OnScrollChange, PWMM_24.OnScrollChange
        Dim retval As Integer
        Dim i As Integer

        If SliderData1.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, CByte(id), CByte(value), 1})
            retval = Confirm()
            CMD_Data("Control PWM Output:", "", False)

            If id = 0 Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = PWMM_ALL.Value
                Next
            End If
        End If

        If SliderData2.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, CByte(id), CByte(value), 2})
            retval = Confirm()
            CMD_Data("Control PWM Buffer:", "", False)

            If id = 0 Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = PWMM_ALL.Value
                Next
            End If
        End If

        If SliderData3.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, CByte(id), CByte(value), 3})
            retval = Confirm()
            CMD_Data("Control On Speed:", "", False)

            If id = 0 Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = PWMM_ALL.Value
                Next
            End If
        End If

        If SliderData4.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, CByte(id), CByte(value), 4})
            retval = Confirm()
            CMD_Data("Control Off Speed:", "", False)

            If id = 0 Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = PWMM_ALL.Value
                Next
            End If

        End If

        If SliderData5.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, CByte(id), CByte(value), 5})
            retval = Confirm()
            CMD_Data("Control On and Off Speed:", "", False)

            If id = 0 Then
                For i = 0 To Channels
                    PwmArray.Item(i).value = PWMM_ALL.Value
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Takes a 1-based channel id: id 1 sets PwmArray item 0, which is PWMM_1. An id of 0 or above
    ''' 24 is out of range for the list.
    ''' </summary>
    Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)
        PwmArray.Item(id - 1).value = value
    End Sub

    ''' <summary>
    ''' Opens the tuning dialog modally on the same component, so this form waits until the dialog
    ''' closes.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim _DevicePARAM As New frmACTuning
        _DevicePARAM.NCDComponent1 = NCDComponent1
        _DevicePARAM.ShowDialog()
    End Sub

    ''' <summary>
    ''' The labels change before the device is read, so the new text shows even if the read fails.
    ''' This handler runs when the button gains its check and also when it loses it.
    ''' </summary>
    Private Sub SliderData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"

        Try
            ' Requests Channels + 1 bytes of buffer 1, then reads them back in slider order. A
            ' short or missing reply reads as Nothing, so no slider changes.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 1, CByte(Channels + 1)})

            Dim Values() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            ' A Nothing reply counts as a failure just as an exception does, and a successful read
            ' clears an earlier failure.
            Buffer1ReadFailed = Values Is Nothing
            If Not IsNothing(Values) Then
                Dim i As Integer
                For i = 0 To Channels
                    PwmArray.Item(i).value = Values(i)
                Next
            End If
            CMD_Data("Reading Buffer 1:", "", False)
        Catch
            Buffer1ReadFailed = True
        End Try
    End Sub

    ''' <summary>
    ''' Sends the same request and read as the buffer 1 handler, with 2 as the buffer byte. Failures
    ''' are swallowed and no flag is kept, so a failed read leaves the sliders showing their
    ''' previous values.
    ''' </summary>
    Private Sub SliderData2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"

        Try
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 2, CByte(Channels + 1)})

            Dim Values() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not IsNothing(Values) Then
                Dim i As Integer
                For i = 0 To Channels
                    PwmArray.Item(i).value = Values(i)
                Next
            End If
            CMD_Data("Reading Buffer 2:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Buffer 3 version of the same read; the labels describe on-time speed.
    ''' </summary>
    Private Sub SliderData3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"

        Try
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 3, CByte(Channels + 1)})

            Dim Values() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not IsNothing(Values) Then
                Dim i As Integer
                For i = 0 To Channels
                    PwmArray.Item(i).value = Values(i)
                Next
            End If
            CMD_Data("Reading Buffer 3:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Buffer 4 version of the same read; the labels describe off-time speed.
    ''' </summary>
    Private Sub SliderData4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"

        Try
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 4, CByte(Channels + 1)})

            Dim Values() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not IsNothing(Values) Then
                Dim i As Integer
                For i = 0 To Channels
                    PwmArray.Item(i).value = Values(i)
                Next
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Buffer 5 version of the same read; the labels describe combined speed.
    ''' </summary>
    Private Sub SliderData5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"

        Try
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 5, CByte(Channels + 1)})

            Dim Values() As Byte = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not IsNothing(Values) Then
                Dim i As Integer
                For i = 0 To Channels
                    PwmArray.Item(i).value = Values(i)
                Next
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch
        End Try
    End Sub

    Private Sub FastFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastFX.Click
        Dim _DevicePARAM As New frmFastFX
        _DevicePARAM.NCDComponent1 = NCDComponent1
        _DevicePARAM.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim _Excel As New frmExcel32
        _Excel.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads one EEPROM byte. A controller that isn't APICapable gets the four-byte form ending in
    ''' 1, and any other gets the three-byte form. Either way the reply comes from Confirm, and -1
    ''' becomes 0, so a failed read shows up as slider value 0.
    ''' </summary>
    Function GetEE_Extended(ByVal Addr As Integer)
        If Not APICapable Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, CByte(Addr), 1})
        Else
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 55, CByte(Addr)})
        End If
        Dim retval = Confirm()
        If retval = -1 Then retval = 0
        Return retval
    End Function

    ''' <summary>
    ''' Writes one EEPROM byte using the same two command forms as GetEE_Extended. It returns the
    ''' raw Confirm reply, -1 included.
    ''' </summary>
    Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)
        If Not APICapable Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 54, CByte(Addr), CByte(Dat), 1})
        Else
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 56, CByte(Addr), CByte(Dat)})
        End If
        Return Confirm()
    End Function

    ''' <summary>
    ''' StoreSetup runs first. Checking SliderData1 then reloads the sliders from buffer 1, so the
    ''' stored values come from the device. If SliderData1 was already checked, no event fires and
    ''' Buffer1ReadFailed keeps its last value. Channel i is written to address i + 16, so channels
    ''' 1 to 24 land at 16 to 39.
    ''' </summary>
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click
        DisableButtons()

        StoreSetup()

        SliderData1.Checked = True
        If Buffer1ReadFailed Then
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        ' Repaints before the loop, which blocks the UI thread for 24 device exchanges.
        Refresh()

        Dim i As Integer
        For i = 0 To Channels
            PutEE_Extended((i + 16), PwmArray.Item(i).value)
        Next

        StoreCancel()

        EnableButtons()

    End Sub

    ''' <summary>
    ''' Checking SliderData1 may first fill the sliders from buffer 1; the values read from
    ''' addresses 16 to 39 then overwrite them. There is no failure check here, because
    ''' GetEE_Extended turns a failed read into 0.
    ''' </summary>
    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        DisableButtons()

        Dim Data As Integer
        SliderData1.Checked = True
        Refresh()


        Dim i As Integer
        For i = 0 To Channels
            Data = GetEE_Extended(i + 16)
            PwmArray.Item(i).value = Data
        Next

        EnableButtons()
    End Sub

    ''' <summary>
    ''' Follows the same sequence as Store1, for buffer 2 and addresses 64 to 87, but without the
    ''' Buffer1ReadFailed check.
    ''' </summary>
    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click

        DisableButtons()

        StoreSetup()

        SliderData2.Checked = True
        Refresh()

        Dim i As Integer
        For i = 0 To Channels
            PutEE_Extended((i + 64), PwmArray.Item(i).value)
        Next

        StoreCancel()

        EnableButtons()

    End Sub

    ''' <summary>
    ''' Loads addresses 64 to 87; for example, channel 24 (i = 23) reads address 87.
    ''' </summary>
    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click
        DisableButtons()

        Dim Data As Integer
        SliderData2.Checked = True
        Refresh()

        Dim i As Integer
        For i = 0 To Channels
            Data = GetEE_Extended(i + 64)
            PwmArray.Item(i).value = Data
        Next

        EnableButtons()

    End Sub

    ''' <summary>
    ''' Buffer 3 range: addresses 112 to 135.
    ''' </summary>
    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click

        DisableButtons()

        StoreSetup()

        SliderData3.Checked = True
        Refresh()

        Dim i As Integer
        For i = 0 To Channels
            PutEE_Extended((i + 112), PwmArray.Item(i).value)
        Next

        StoreCancel()

        EnableButtons()

    End Sub

    ''' <summary>
    ''' Reads back the range that Store3 and Store5 write.
    ''' </summary>
    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        DisableButtons()

        Dim Data As Integer
        SliderData3.Checked = True
        Refresh()

        Dim i As Integer
        For i = 0 To Channels
            Data = GetEE_Extended(i + 112)
            PwmArray.Item(i).value = Data
        Next

        EnableButtons()

    End Sub

    ''' <summary>
    ''' Buffer 4 range: addresses 160 to 183. Address 183 is the highest one used and still fits in
    ''' CByte.
    ''' </summary>
    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        DisableButtons()
        StoreSetup()

        SliderData4.Checked = True
        Refresh()

        Dim i As Integer
        For i = 0 To Channels
            PutEE_Extended((i + 160), PwmArray.Item(i).value)
        Next

        StoreCancel()

        EnableButtons()

    End Sub

    ''' <summary>
    ''' Reads back the range that Store4 and Store5 write.
    ''' </summary>
    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click

        DisableButtons()

        Dim Data As Integer
        SliderData4.Checked = True
        Refresh()

        Dim i As Integer
        For i = 0 To Channels
            Data = GetEE_Extended(i + 160)
            PwmArray.Item(i).value = Data
        Next

        EnableButtons()

    End Sub

    ''' <summary>
    ''' Buffer 5 has no range of its own: each value goes to both the buffer 3 and buffer 4
    ''' addresses, so channel 1 writes to 112 and 160.
    ''' </summary>
    Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click

        DisableButtons()

        StoreSetup()

        SliderData5.Checked = True
        Refresh()

        Dim i As Integer
        For i = 0 To Channels
            PutEE_Extended((i + 112), PwmArray.Item(i).value)
            PutEE_Extended((i + 160), PwmArray.Item(i).value)
        Next

        StoreCancel()

        EnableButtons()

    End Sub

    ''' <summary>
    ''' Sets a channel's slider only when its two ranges agree. If channel 1 holds 40 at both 112
    ''' and 160, its slider gets 40. If 160 held 50 instead, Load5 is disabled and the loop stops,
    ''' leaving that channel and all later ones as buffer 5 showed them. Load5 stays disabled until
    ''' another Store or Load handler calls EnableButtons.
    ''' </summary>
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click

        Dim On_Time As Integer
        Dim Off_Time As Integer
        SliderData5.Checked = True
        Refresh()


        Dim i As Integer
        For i = 0 To Channels
            On_Time = GetEE_Extended(i + 112)
            Off_Time = GetEE_Extended(i + 160)
            If On_Time = Off_Time Then
                PwmArray.Item(i).value = On_Time
            Else
                Load5.Enabled = False
                Refresh()
                Exit For
            End If
        Next

    End Sub


    Private Sub PWMM_24_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles PWMM_24.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sends the four-byte command without reading any reply.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 99})
        ' OneWay is True, so the receive box gets a fixed note and the transmit box shows the
        ' bytes sent.
        CMD_Data("Reboot Device", "", True)
    End Sub

    ''' <summary>
    ''' Fills the four command boxes. The description gets an API note appended when UsingAPI is
    ''' set, the transmit and receive boxes are filled from NCDLib's last strings, and Component
    ''' goes into CMD_Method.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If Not UsingAPI Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If

        ' OneWay True writes the fixed note into CMD_Receive; OneWay False copies the last
        ' receiving string there.
        CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString()
        If OneWay = False Then
            CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If

        CMD_Method.Text = Component
    End Sub
    ''' <summary>
    ''' Hands the address to Process.Start, which opens it with the system's default handler; any
    ''' exception is caught and ignored.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
            ' The web page wasn't launched.
        End Try
    End Sub
    ''' <summary>
    ''' Opens a PDF guide through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between a tall layout that ends 20 pixels below GroupBox23 and a short one that ends
    ''' at SliderSelect, adding frmBASE.OSOffset in both. The button text records which layout is
    ''' shown.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = SliderSelect.Top + SliderSelect.Height + frmBASE.OSOffset
        End If
    End Sub

    ''' <summary>
    ''' Sends a two-byte query and reads one byte. A reply of -1 shows an error box, while 85 and 86
    ''' set btnChangeMode's colour and text. Any other reply leaves the button as it was.
    ''' </summary>
    Public Sub CheckMode()
        'Check Device Mode
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33})
        Dim ret As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If ret = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        ElseIf ret = 85 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode"
        ElseIf ret = 86 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode"
        End If
    End Sub
    ''' <summary>
    ''' Sends a five-byte command ending in 60 and reads one reply byte, which is not checked. It
    ''' then waits 500 ms before CheckMode updates btnChangeMode.
    ''' </summary>
    Public Sub StoreSetup()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 86, 60})
        Dim rec As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        System.Threading.Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub
    ''' <summary>
    ''' Performs the same exchange as StoreSetup with 0 as the last byte. Every Store handler calls
    ''' it after its write loop, and Store1 also calls it when the buffer read failed.
    ''' </summary>
    Public Sub StoreCancel()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 86, 0})
        Dim rec As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        System.Threading.Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub

    ''' <summary>
    ''' After the modal dialog closes, CheckMode reads the mode again to refresh the button.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim _Devicemode As New frmDeviceMode
        _Devicemode.NCDComponent1 = NCDComponent1
        _Devicemode.ShowDialog()
        CheckMode()
        Refresh()
    End Sub

    ''' <summary>
    ''' Greys out all ten Store and Load buttons. Store1 to Store5 and Load1 to Load4 call it before
    ''' their loops and call EnableButtons after.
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
End Class
