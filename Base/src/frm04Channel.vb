' Drives a four-channel PWM controller from a form: four channel sliders and an all-channels
' slider edit one of five value sets, selected by the SliderData1 to SliderData5 options. Choosing
' an option reads that set's four values from the controller into the sliders, and moving a slider
' writes the new value straight back. The Store and Load buttons copy slider values to and from
' fixed stored address blocks, and each store is wrapped in the StoreSetup and StoreCancel mode
' switches. All controller traffic goes through WriteBytesAPI, ReadByteAPI or ReadBytesAPI with
' the shared NCDComponent1 and UsingAPI, and CMD_Data echoes the last bytes sent and received on
' screen.
Imports ConfigurationUtility

Public Class frm04Channel
    ''' <summary>
    ''' Connection shared with the tuning, FastFX and mode dialogs. It must be set before the form
    ''' loads, because Load ends in CheckMode, which talks to the controller.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    Dim PwmArray As ArrayList
    ''' <summary>
    ''' Set by SliderData1_CheckedChanged when its read of buffer 1 returns nothing or throws.
    ''' Store1_Click checks it before writing anything.
    ''' </summary>
    Dim Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' Highest slider index rather than a count: loops run 0 To Channels over the four entries of
    ''' PwmArray, and reads ask for Channels + 1 = 4 bytes.
    ''' </summary>
    Dim Channels As Integer = 3

    ''' <summary>
    ''' Both flags are copied from frmBASE when this form is constructed, so later changes on
    ''' frmBASE don't reach an open instance. UsingAPI goes to every read and write, and APICapable
    ''' picks the command form in GetEE_Extended and PutEE_Extended.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public APICapable As Boolean = frmBASE.APICapable

    Private Sub frm06Channel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If

        ' PwmArray must be filled before SliderData2 is checked below, because that can raise
        ' SliderData2_CheckedChanged, which loads buffer 2 values into these four sliders.
        PwmArray = New ArrayList
        PwmArray.Add(PWMM_1)
        PwmArray.Add(PWMM_2)
        PwmArray.Add(PWMM_3)
        PwmArray.Add(PWMM_4)
        SliderData2.Checked = True
        CheckMode()
    End Sub

    ''' <summary>
    ''' Returns the single reply byte read after a command. GetEE_Extended maps a -1 result to 0.
    ''' </summary>
    Public Function Confirm()
        Return ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    ''' <summary>
    ''' Each checked SliderData option sends {&amp;HFD, id, value, k}, where k (1 to 5) matches that
    ''' option, then reads one reply byte and shows the exchange. For a change with id 0, the four
    ''' channel sliders are then set to PWMM_ALL's value. For example, id 0 with value 120 while
    ''' SliderData2 is checked sends {&amp;HFD, 0, 120, 2} and sets PWMM_1 to PWMM_4 to 120. Both id
    ''' and value must fit in 0 to 255, or the conversion into the Byte array throws.
    ''' </summary>
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_ALL.OnScrollChange, PWMM_1.OnScrollChange, PWMM_2.OnScrollChange, PWMM_3.OnScrollChange, PWMM_4.OnScrollChange
        If SliderData1.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 1})
            Dim Reply As Integer = Confirm()
            CMD_Data("Control PWM Output:", "", False)

            If id = 0 Then
                For m As Integer = 0 To Channels
                    PwmArray(m).value = PWMM_ALL.Value
                Next m
            End If
        End If

        If SliderData2.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 2})
            Dim Reply As Integer = Confirm()
            CMD_Data("Control PWM Buffer:", "", False)

            If id = 0 Then
                For m As Integer = 0 To Channels
                    PwmArray(m).value = PWMM_ALL.Value
                Next m
            End If
        End If

        If SliderData3.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 3})
            Dim Reply As Integer = Confirm()
            CMD_Data("Control On Speed:", "", False)

            If id = 0 Then
                For m As Integer = 0 To Channels
                    PwmArray(m).value = PWMM_ALL.Value
                Next m
            End If
        End If

        If SliderData4.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 4})
            Dim Reply As Integer = Confirm()
            CMD_Data("Control Off Speed:", "", False)

            If id = 0 Then
                For m As Integer = 0 To Channels
                    PwmArray(m).value = PWMM_ALL.Value
                Next m
            End If
        End If

        If SliderData5.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 5})
            Dim Reply As Integer = Confirm()
            CMD_Data("Control On and Off Speed:", "", False)

            If id = 0 Then
                For m As Integer = 0 To Channels
                    PwmArray(m).value = PWMM_ALL.Value
                Next m
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps a 1-based channel id to PwmArray's 0-based index, so id 1 sets PWMM_1 and id 4 sets
    ''' PWMM_4.
    ''' </summary>
    Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)
        PwmArray.Item(id - 1).value = value
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim parameterPage As New frmACTuning
        parameterPage.NCDComponent1 = NCDComponent1
        parameterPage.ShowDialog()
    End Sub

    ''' <summary>
    ''' The labels describe what the slider ends mean for buffer 1. The read below then replaces all
    ''' four slider values with the controller's current buffer 1 contents.
    ''' </summary>
    Private Sub SliderData1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"


        Try
            ' The fourth byte selects buffer 1, as in the scroll handler. The last byte asks for
            ' Channels + 1 = 4 values, the same count passed to ReadBytesAPI.
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 1, Channels + 1})
            Dim portValuesIn As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            Buffer1ReadFailed = portValuesIn Is Nothing

            ' If nothing comes back, the sliders keep their old values. Any exception is
            ' swallowed; either failure stops a following Store1.
            If portValuesIn IsNot Nothing Then
                For m As Integer = 0 To Channels
                    PwmArray(m).value = portValuesIn(m)
                Next m
            End If

            CMD_Data("Reading Buffer 1:", "", False)
        Catch
            Buffer1ReadFailed = True
        End Try
    End Sub

    ''' <summary>
    ''' Same read as SliderData1_CheckedChanged but for buffer 2. A missing reply or an exception is
    ''' ignored without touching Buffer1ReadFailed, so the sliders simply keep their values.
    ''' </summary>
    Private Sub SliderData2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"

        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 2, Channels + 1})
            Dim portValues As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)

            If portValues IsNot Nothing Then
                For m As Integer = 0 To Channels
                    PwmArray.Item(m).value = portValues(m)
                Next m
            End If

            CMD_Data("Reading Buffer 2:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads buffer 3 into the sliders the same way, with failures ignored.
    ''' </summary>
    Private Sub SliderData3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"

        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 3, Channels + 1})
            Dim portValues As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)

            If portValues IsNot Nothing Then
                For m As Integer = 0 To Channels
                    PwmArray.Item(m).value = portValues(m)
                Next m
            End If

            CMD_Data("Reading Buffer 3:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads buffer 4 into the sliders the same way, with failures ignored.
    ''' </summary>
    Private Sub SliderData4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"

        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 4, Channels + 1})
            Dim portValues As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)

            If portValues IsNot Nothing Then
                For m As Integer = 0 To Channels
                    PwmArray.Item(m).value = portValues(m)
                Next m
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads buffer 5 into the sliders the same way, with failures ignored.
    ''' </summary>
    Private Sub SliderData5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"

        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 5, Channels + 1})
            Dim portValues As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)

            If portValues IsNot Nothing Then
                For m As Integer = 0 To Channels
                    PwmArray.Item(m).value = portValues(m)
                Next m
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch
        End Try
    End Sub

    Private Sub FastFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastFX.Click
        Dim parameterPage As New frmFastFX
        parameterPage.NCDComponent1 = NCDComponent1
        parameterPage.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim parameterPage As New frmExcel32
        parameterPage.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads one stored byte at Addr. Without APICapable it sends &amp;H35 with a trailing 1; with
    ''' it, &amp;H37 and no trailing byte. A failed read (-1) comes back as 0, so the Load buttons
    ''' then set that slider to 0 instead of skipping it.
    ''' </summary>
    Public Function GetEE_Extended(ByVal Addr As Integer)
        Dim Reply As Object
        If APICapable = False Then
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, Addr, 1})
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H37, Addr})
        End If
        Reply = Confirm()
        If Reply = -1 Then Reply = 0
        Return Reply
    End Function

    ''' <summary>
    ''' Writes Dat at Addr, choosing &amp;H36 or &amp;H38 by the same APICapable rule. It returns
    ''' the reply byte, which the Store buttons don't check.
    ''' </summary>
    Public Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)
        If APICapable = False Then
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H36, Addr, Dat, 1})
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H38, Addr, Dat})
        End If
        Return Confirm()
    End Function

    ''' <summary>
    ''' Order matters here. StoreSetup switches the controller mode first, and checking SliderData1
    ''' then reads buffer 1 into the sliders, so the values written are the controller's own. The
    ''' four values go to addresses 16 to 19 (16 + n for n = 0 to 3), and StoreCancel runs before
    ''' the buttons come back.
    ''' </summary>
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click
        DisableButtons()
        StoreSetup()
        SliderData1.Checked = True
        ' On a failed read, the mode switch is undone and no address is written.
        If Buffer1ReadFailed Then
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        ' Repaints so the sliders show the values about to be stored before the blocking device
        ' calls in the loop.
        Me.Refresh()
        For n As Integer = 0 To Channels
            PutEE_Extended(16 + n, PwmArray(n).value)
        Next n
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Selects buffer 1, then reads addresses 16 to 19 into the four sliders, without the
    ''' StoreSetup mode switch that storing uses.
    ''' </summary>
    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        DisableButtons()
        SliderData1.Checked = True
        Me.Refresh()
        Dim x As Integer
        For n As Integer = 0 To Channels
            x = GetEE_Extended(16 + n)
            PwmArray(n).value = x
        Next n
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Stores the four buffer 2 values at addresses 64 to 67, using the same setup and cancel steps
    ''' as Store1_Click.
    ''' </summary>
    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click
        DisableButtons()
        StoreSetup()
        SliderData2.Checked = True
        Me.Refresh()
        For n As Integer = 0 To Channels
            PutEE_Extended(64 + n, PwmArray(n).value)
        Next n
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Reads addresses 64 to 67 into the sliders after selecting buffer 2.
    ''' </summary>
    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click
        DisableButtons()
        SliderData2.Checked = True
        Me.Refresh()
        Dim x As Integer
        For n As Integer = 0 To Channels
            x = GetEE_Extended(64 + n)
            PwmArray(n).value = x
        Next n
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Buffer 3 is stored at addresses 112 to 115.
    ''' </summary>
    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click
        DisableButtons()
        StoreSetup()
        SliderData3.Checked = True
        Me.Refresh()
        For n As Integer = 0 To Channels
            PutEE_Extended(112 + n, PwmArray(n).value)
        Next n
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Reads addresses 112 to 115 into the sliders after selecting buffer 3.
    ''' </summary>
    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        DisableButtons()
        SliderData3.Checked = True
        Me.Refresh()
        Dim x As Integer
        For n As Integer = 0 To Channels
            x = GetEE_Extended(112 + n)
            PwmArray(n).value = x
        Next n
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Buffer 4 is stored at addresses 160 to 163.
    ''' </summary>
    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        DisableButtons()
        StoreSetup()
        SliderData4.Checked = True
        Me.Refresh()
        For n As Integer = 0 To Channels
            PutEE_Extended(160 + n, PwmArray(n).value)
        Next n
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Reads addresses 160 to 163 into the sliders after selecting buffer 4.
    ''' </summary>
    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click
        DisableButtons()
        SliderData4.Checked = True
        Me.Refresh()
        Dim x As Integer
        For n As Integer = 0 To Channels
            x = GetEE_Extended(160 + n)
            PwmArray(n).value = x
        Next n
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Buffer 5 has no block of its own. Each value is written to both the buffer 3 block (112 + n)
    ''' and the buffer 4 block (160 + n), so storing it overwrites what Store3 and Store4 saved.
    ''' </summary>
    Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click
        DisableButtons()
        StoreSetup()
        SliderData5.Checked = True
        Me.Refresh()
        For n As Integer = 0 To Channels
            PutEE_Extended(112 + n, PwmArray(n).value)
            PutEE_Extended(160 + n, PwmArray(n).value)
        Next n
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Shows stored buffer 5 values only where the buffer 3 and buffer 4 blocks agree. If, say,
    ''' address 112 holds 40 and 160 holds 90, the loop stops at channel 0. That slider and the
    ''' later ones keep their values, and Load5 stays disabled until EnableButtons runs.
    ''' </summary>
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click
        SliderData5.Checked = True
        Me.Refresh()
        Dim x, y As Integer
        For n As Integer = 0 To Channels
            x = GetEE_Extended(112 + n)
            y = GetEE_Extended(160 + n)
            If x <> y Then
                Load5.Enabled = False
                Me.Refresh()
                Exit For
            End If
            PwmArray(n).value = x
        Next
    End Sub

    ''' <summary>
    ''' Sends a reboot command. No reply is read, so CMD_Data is called with OneWay True.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H63})
        CMD_Data("Reboot Device", "", True)
    End Sub

    ''' <summary>
    ''' The transmit box shows the last transmit string from NCDLib. With OneWay False the receive
    ''' box shows NCDLib's last received string; with OneWay True it shows a no-reply message.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        ' These strings are whatever NCDLib recorded for the most recent exchange, so CMD_Data
        ' must be called right after the command it describes.
        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If

        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Opens Address with the system's default handler. Any failure, such as no handler being
    ''' available, is silently ignored.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between a tall layout ending below GroupBox23 and a short one ending below
    ''' SliderSelect. frmBASE.OSOffset is added in both cases.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = (GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20)
        Else
            MORE.Text = "MORE"
            Me.Height = (SliderSelect.Top + SliderSelect.Height + frmBASE.OSOffset)
        End If
    End Sub

    ''' <summary>
    ''' Queries the controller mode with {&amp;HFE, &amp;H21}. A reply of &amp;H55 shows Run Mode in
    ''' green and &amp;H56 shows Configuration Mode in pink. No reply (-1) shows an error, and any
    ''' other value leaves the button unchanged.
    ''' </summary>
    Public Sub CheckMode()
        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})
        Dim x As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        If x = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If

        If x = &H55 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode"
        End If
        If x = &H56 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode"
        End If
    End Sub

    ''' <summary>
    ''' Sends the mode command ending &amp;H3C that the Store buttons issue before writing. The
    ''' reply byte is read but not used, and after a 500 ms pause CheckMode refreshes the mode
    ''' button.
    ''' </summary>
    Public Sub StoreSetup()
        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H56, &H3C})
        Dim x As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Same sequence as StoreSetup but ending &amp;H0. The Store buttons send it after each store
    ''' finishes or is abandoned.
    ''' </summary>
    Public Sub StoreCancel()
        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H56, &H0})
        Dim x As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' The mode dialog may change the controller mode, so the mode button is re-read once the
    ''' dialog closes.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim parameterPage As New frmDeviceMode
        parameterPage.NCDComponent1 = NCDComponent1
        parameterPage.ShowDialog()
        CheckMode()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Keeps Store and Load clicks from overlapping a running transfer. EnableButtons re-enables
    ''' all ten, including Load5 if it was disabled.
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
