' Provides a window for adjusting a six-channel PWM controller through NCDComponent1. Five
' selectors choose which per-channel data set the sliders edit, and Store/Load buttons copy a set
' to and from the device's second EEPROM block. Each exchange sends bytes with WriteBytesAPI and
' reads a reply with ReadByteAPI or ReadBytesAPI, passing UsingAPI every time. CMD_Data then shows
' the last transmitted and received strings. PwmArray, filled in Load, is shared by every handler,
' and Buffer1ReadFailed passes the outcome of the set 1 read to Store1.
Imports ConfigurationUtility.NCDLib
Imports System.Threading
Imports NCD.NCDComponent

Public Class frm06Channel
    ''' <summary>
    ''' Used by every read and write and handed on to each child dialog. It needs to be assigned
    ''' before Load runs, because Load already talks to the device through CheckMode.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Holds the six channel sliders in order, so index i (0 to Channels) is channel i+1 and byte i
    ''' of a read buffer. Its elements are Object, so the .value accesses are late-bound and resolve
    ''' at run time.
    ''' </summary>
    Private PwmArray As ArrayList
    ''' <summary>
    ''' Set by the set 1 selector when its read returns Nothing or throws. Store1 checks it so it
    ''' can abort before writing slider values to EEPROM.
    ''' </summary>
    Private Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' This is the highest zero-based channel index, not the count. Loops run 0 To 5 over six
    ''' sliders, and reads ask for Channels + 1 = 6 bytes.
    ''' </summary>
    Private Channels As Integer = 5
    ''' <summary>
    ''' Copied from frmBASE when the form is created and passed with every read and write call.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Selects which command codes GetEE_Extended and PutEE_Extended send.
    ''' </summary>
    Public APICapable As Boolean = frmBASE.APICapable


    Private Sub frm06Channel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            Text = Text & " (API Mode)"
        End If

        ' The list has to exist before SliderData2 is checked below, because that selector's
        ' handler writes the values it reads into PwmArray.
        PwmArray = New ArrayList
        PwmArray.Add(PWMM_1)
        PwmArray.Add(PWMM_2)
        PwmArray.Add(PWMM_3)
        PwmArray.Add(PWMM_4)
        PwmArray.Add(PWMM_5)
        PwmArray.Add(PWMM_6)

        ' Checking set 2 raises its CheckedChanged handler, but only if the state actually
        ' changes. That handler loads the set into the sliders, and CheckMode then shows the
        ' device mode.
        SliderData2.Checked = True
        CheckMode()
    End Sub


    ''' <summary>
    ''' Reads one reply byte and returns it. Callers treat -1 as no reply.
    ''' </summary>
    Public Function Confirm()
        Return ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    ''' <summary>
    ''' Shared by the all-channels slider and the six channel sliders; id and value come from the
    ''' slider that moved. For each checked selector from 1 to 5, it sends 253, id, value and the
    ''' set number, then reads the reply byte and logs the exchange.
    ''' </summary>
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_ALL.OnScrollChange, PWMM_1.OnScrollChange, PWMM_2.OnScrollChange, PWMM_3.OnScrollChange, PWMM_4.OnScrollChange, PWMM_5.OnScrollChange, PWMM_6.OnScrollChange
        Dim error_flag As Integer
        If SliderData1.Checked = True Then
            ' The last argument is the set number, matching the selector. For example, a slider
            ' reporting id 3 at 120 with set 2 selected sends 253, 3, 120, 2.
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 1)
            error_flag = Confirm()
            CMD_Data("Control PWM Output:", "", False)
            ' When id is 0, the device got the single write above, and PWMM_ALL.Value is copied
            ' into all six channel sliders (indices 0 to Channels) so the display matches.
            If id = 0 Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = PWMM_ALL.Value
                Next
            End If
        End If

        If SliderData2.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 2)
            error_flag = Confirm()
            CMD_Data("Control PWM Buffer:", "", False)
            If id = 0 Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = PWMM_ALL.Value
                Next
            End If
        End If

        If SliderData3.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 3)
            error_flag = Confirm()
            CMD_Data("Control On Speed:", "", False)
            If id = 0 Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = PWMM_ALL.Value
                Next
            End If
        End If

        If SliderData4.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 4)
            error_flag = Confirm()
            CMD_Data("Control Off Speed:", "", False)
            If id = 0 Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = PWMM_ALL.Value
                Next
            End If
        End If


        ' Set 5 follows the same pattern. On the EEPROM side, Store5 and Load5 keep it in the
        ' address ranges of sets 3 and 4.
        If SliderData5.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 5)
            error_flag = Confirm()
            CMD_Data("Control On and Off Speed:", "", False)
            If id = 0 Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = PWMM_ALL.Value
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Maps a one-based channel number to the zero-based list, so id 1 sets PWMM_1. It expects id
    ''' from 1 to 6, since 0 would index -1.
    ''' </summary>
    Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)
        PwmArray(id - 1).value = value
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim frmpara As New frmACTuning
        frmpara.NCDComponent1 = Me.NCDComponent1
        frmpara.ShowDialog()
    End Sub

    ''' <summary>
    ''' Relabels the slider ends for set 1, then asks the device for all six values of that set and
    ''' shows them.
    ''' </summary>
    Private Sub SliderData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"

        ' Update the Slider buffer values for all Channels
        Try
            ' Sends the read request for set 1. The final Channels + 1 (6) matches the number of
            ' bytes read next.
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 1, Channels + 1)
            Dim buffer() As Byte
            buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            ' A missing reply leaves the sliders unchanged and marks set 1 as unreadable for
            ' Store1. An exception does the same through the Catch.
            Buffer1ReadFailed = buffer Is Nothing
            If Not (buffer Is Nothing) Then
                For i As Integer = 0 To Channels
                    ' Byte i goes to channel i+1. For example, a reply of 10,20,30,40,50,60 sets
                    ' PWMM_1 to 10 and PWMM_6 to 60.
                    PwmArray(i).value = buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 1:", "", False)
        Catch ex As Exception
            Buffer1ReadFailed = True
        End Try

    End Sub

    ''' <summary>
    ''' Same request and display for set 2. Read failures end in the empty Catch and do not touch
    ''' Buffer1ReadFailed.
    ''' </summary>
    Private Sub SliderData2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"

        ' Update the Slider buffer values for all Channels
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 2, Channels + 1)
            Dim buffer() As Byte
            buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not (buffer Is Nothing) Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 2:", "", False)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SliderData3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"

        ' Update the Slider buffer values for all Channels
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 3, Channels + 1)
            Dim buffer() As Byte
            buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not (buffer Is Nothing) Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 3:", "", False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SliderData4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"

        ' Update the Slider buffer values for all Channels
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 4, Channels + 1)
            Dim buffer() As Byte
            buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not (buffer Is Nothing) Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub SliderData5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"

        ' Update the Slider buffer values for all Channels
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 5, Channels + 1)
            Dim buffer() As Byte
            buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Not (buffer Is Nothing) Then
                For i As Integer = 0 To Channels
                    PwmArray(i).value = buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FastFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastFX.Click
        Dim frm As New frmFastFX
        frm.NCDComponent1 = Me.NCDComponent1
        frm.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim xls As New frmExcel32
        xls.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads one byte from the second 256-byte EEPROM block. Without APICapable it sends command 53
    ''' with an extra trailing 1, otherwise command 55. Confirm reads the reply, and -1 becomes 0,
    ''' so callers get 0 both for a failed read and for a stored zero.
    ''' </summary>
    Public Function GetEE_Extended(ByVal Addr As Integer)
        Dim dbuf As Integer

        ' Return The 2nd 256Byte EEPROM block Data
        If APICapable = False Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr, 1)
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 55, Addr)
        End If

        dbuf = Confirm()
        If dbuf = -1 Then dbuf = 0
        GetEE_Extended = dbuf
    End Function

    ''' <summary>
    ''' Writes Dat at Addr, choosing command 54 or 56 the same way GetEE_Extended does. It returns
    ''' Confirm's reply byte unchanged, unlike GetEE_Extended, which maps -1 to 0.
    ''' </summary>
    Public Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)
        ' Write To the 2nd 256Byte EEPROM block
        If APICapable = False Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 54, Addr, Dat, 1)
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 56, Addr, Dat)
        End If

        PutEE_Extended = Confirm()
    End Function

    ''' <summary>
    ''' EEPROM layout used by the Store/Load pairs: set 1 at 16-21, set 2 at 64-69, set 3 at
    ''' 112-117, set 4 at 160-165, and set 5 in both the set 3 and set 4 ranges.
    ''' </summary>
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click
        DisableButtons()
        ' Puts the device into configuration mode before any EEPROM write. StoreCancel returns it
        ' to run mode on both the abort path and the normal path.
        StoreSetup()

        ' Selecting set 1 re-reads it from the device into the sliders. If set 1 was already
        ' selected, no CheckedChanged fires and Buffer1ReadFailed keeps its earlier value.
        SliderData1.Checked = True
        If Buffer1ReadFailed Then
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        Me.Refresh()
        For i As Integer = 0 To Channels
            ' Channel index i goes to address i + 16, so index 3 (PWMM_4) is stored at 19.
            PutEE_Extended(i + 16, PwmArray(i).value)
        Next

        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        DisableButtons()
        Dim buf As Integer

        ' Selecting set 1 first reads the device's live values, which the EEPROM values then
        ' overwrite.
        SliderData1.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            ' A failed read yields 0 (see GetEE_Extended), so the slider is set to 0 rather than
            ' left as it was.
            buf = GetEE_Extended(i + 16)
            PwmArray(i).value = buf
        Next
        EnableButtons()
    End Sub

    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click
        DisableButtons()
        StoreSetup()

        SliderData2.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            ' Set 2 occupies addresses 64 to 69, e.g. index 5 at 69.
            PutEE_Extended(i + 64, PwmArray(i).value)
        Next

        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click
        DisableButtons()
        Dim buf As Integer

        SliderData2.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            buf = GetEE_Extended(i + 64)
            PwmArray(i).value = buf
        Next
        EnableButtons()
    End Sub

    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click
        DisableButtons()
        StoreSetup()

        SliderData3.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            PutEE_Extended(i + 112, PwmArray(i).value)
        Next

        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        DisableButtons()
        Dim buf As Integer

        SliderData3.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            buf = GetEE_Extended(i + 112)
            PwmArray(i).value = buf
        Next
        EnableButtons()
    End Sub

    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        DisableButtons()
        StoreSetup()

        SliderData4.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            PutEE_Extended(i + 160, PwmArray(i).value)
        Next

        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click
        DisableButtons()
        Dim buf As Integer

        SliderData4.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            buf = GetEE_Extended(i + 160)
            PwmArray(i).value = buf
        Next
        EnableButtons()
    End Sub

    Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click
        DisableButtons()
        StoreSetup()

        SliderData5.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            ' Set 5 is written twice, into the set 3 and set 4 addresses. Load5 later accepts a
            ' channel only when both copies match.
            PutEE_Extended(i + 112, PwmArray(i).value)
            PutEE_Extended(i + 160, PwmArray(i).value)
        Next

        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Reads both copies for each channel and stops at the first channel whose copies differ,
    ''' disabling Load5 until another Store or Load calls EnableButtons. For example, if index 2
    ''' reads 40 at 114 and 55 at 162, PWMM_1 and PWMM_2 are loaded and the rest keep their values.
    ''' </summary>
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click
        Dim buf1 As Integer
        Dim buf2 As Integer

        SliderData5.Checked = True
        Me.Refresh()
        For i As Integer = 0 To Channels
            buf1 = GetEE_Extended(i + 112)
            buf2 = GetEE_Extended(i + 160)
            If buf1 <> buf2 Then
                Load5.Enabled = False
                Me.Refresh()
                Exit For
            End If
            PwmArray(i).value = buf1
        Next
    End Sub

    ''' <summary>
    ''' Sends the reboot command and logs it as one-way, because no reply is read.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)

        CMD_Data("Reboot Device", "", True)
    End Sub

    ''' <summary>
    ''' OneWay marks commands with no reply. The receive box then shows a no-reply notice
    ''' instead of GetLastReceivingString.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        " & "NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If

        ' Takes the last transmitted and received strings from the library, so this has to be
        ' called right after the exchange it describes.
        CMD_Transmit.Text = GetLastTransmitString()
        If OneWay = False Then CMD_Receive.Text = GetLastReceivingString()
        If OneWay = True Then CMD_Receive.Text = "No Bytes Received from This Command"
        CMD_Method.Text = Component

    End Sub

    ''' <summary>
    ''' Opens the address with the shell's default handler and ignores any failure to start it.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub


    ''' <summary>
    ''' Toggles between a collapsed height ending at SliderSelect and an expanded height reaching
    ''' the bottom of GroupBox23 plus 20 pixels. frmBASE.OSOffset is added in both cases.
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
    ''' Asks the device for its mode byte and updates btnChangeMode: 85 shows Run Mode, 86 shows
    ''' Configuration Mode, and -1 reports a communication error. Any other value leaves the button
    ''' as it was.
    ''' </summary>
    Sub CheckMode()
        Dim ModeByte As Integer

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)
        ModeByte = ReadByteAPI(NCDComponent1, UsingAPI)

        If ModeByte = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Return
        End If

        If ModeByte = 85 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode"
        End If

        If ModeByte = 86 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode"
        End If
    End Sub

    ''' <summary>
    ''' Sends the configuration-mode request with final argument 60 and consumes its reply byte. It
    ''' then waits 500 ms, reads the mode back through CheckMode and repaints.
    ''' </summary>
    Sub StoreSetup() ' Places Controller in Configuration Mode
        Dim ModeByte As Integer

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 60)
        ModeByte = ReadByteAPI(NCDComponent1, UsingAPI)
        Thread.Sleep(500)
        CheckMode()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Same sequence as StoreSetup, but with a final argument of 0 instead of 60.
    ''' </summary>
    Sub StoreCancel() ' Places Controller in Run Mode
        Dim ModeByte As Integer

        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
        ModeByte = ReadByteAPI(NCDComponent1, UsingAPI)
        Thread.Sleep(500)
        CheckMode()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Reads the mode again once the modal dialog closes, so the button shows the device state
    ''' after the dialog.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim frmDeviceMode As New frmDeviceMode
        frmDeviceMode.NCDComponent1 = Me.NCDComponent1
        frmDeviceMode.ShowDialog()

        CheckMode()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Locks all ten Store and Load buttons during an EEPROM transfer; EnableButtons restores them.
    ''' </summary>
    Sub DisableButtons()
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


    Sub EnableButtons()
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
