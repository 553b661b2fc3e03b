' Drives eight PWM outputs on a connected controller from a form with one slider per channel and a
' master slider. A group of bank buttons picks one of five value banks. Checking one reads that
' bank's eight bytes into the sliders, and moving a slider writes its value to the same bank.
' Store and Load buttons copy the sliders to and from fixed addresses through PutEE_Extended and
' GetEE_Extended. Each store is wrapped in StoreSetup and StoreCancel, which switch the device
' mode and refresh the mode button through CheckMode. Every exchange uses the shared NCDComponent1
' and UsingAPI, and CMD_Data shows the last bytes sent and received.
Imports NCD
Imports ConfigurationUtility

Public Class frm08Channel
    ''' <summary>
    ''' Connection used by every command here, and handed on to each child dialog opened from this
    ''' form.
    ''' </summary>
    Public NCDComponent1 As NCDComponent
    ''' <summary>
    ''' Highest zero-based channel index, not the count. Loops run 0 To Channels over eight sliders,
    ''' and bank reads ask for Channels + 1 = 8 bytes.
    ''' </summary>
    Dim Channels As Integer = 7
    ''' <summary>
    ''' Holds PWMM_1 to PWMM_8 in order, so index i is channel i + 1. It is filled in the Load
    ''' handler, so nothing may index it before the form loads.
    ''' </summary>
    Dim PwmArray As ArrayList
    ''' <summary>
    ''' Set only by the bank 1 read. Store1 refuses to write while it is True.
    ''' </summary>
    Dim Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' Both flags are Boolean values taken from frmBASE when the form is constructed, so later
    ''' changes there are not seen here.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public APICapable As Boolean = frmBASE.APICapable
    ''' <summary>
    ''' Builds the slider list before any read can index it. It then checks bank 2, which runs that
    ''' bank's CheckedChanged read when the check state changes. Last, it queries the device mode.
    ''' </summary>
    Private Sub frm12Channel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then Me.Text = Me.Text & " (API Mode)"
        PwmArray = New ArrayList
        PwmArray.Add(PWMM_1)
        PwmArray.Add(PWMM_2)
        PwmArray.Add(PWMM_3)
        PwmArray.Add(PWMM_4)
        PwmArray.Add(PWMM_5)
        PwmArray.Add(PWMM_6)
        PwmArray.Add(PWMM_7)
        PwmArray.Add(PWMM_8)
        'Refresh Controller Information
        SliderData2.Checked = True
        CheckMode()
    End Sub
    ''' <summary>
    ''' Returns the single reply byte as read. Callers treat -1 as no reply, as GetEE_Extended and
    ''' CheckMode do.
    ''' </summary>
    Public Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    ''' <summary>
    ''' Shared by all eight channel sliders and the master slider. For each checked bank button it
    ''' sends the slider id and value, with that bank number (1 to 5) as the fourth byte, then
    ''' consumes the one-byte reply. An id of 0 also copies PWMM_ALL's value to all eight sliders,
    ''' e.g. master at 120 sets PWMM_1 to PWMM_8 to 120.
    ''' </summary>
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_1.OnScrollChange, PWMM_2.OnScrollChange, PWMM_3.OnScrollChange, PWMM_4.OnScrollChange, PWMM_5.OnScrollChange, PWMM_6.OnScrollChange, PWMM_7.OnScrollChange, PWMM_8.OnScrollChange, PWMM_ALL.OnScrollChange
        Dim responce, i, j, k, l, m As Integer
        If SliderData1.Checked Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 1})
            ' The reply byte is read so it does not linger on the connection, but its value is not
            ' used.
            responce = Confirm()
            CMD_Data("Control PWM Output:", "", False)
            If id = 0 Then
                For i = 0 To Channels
                    PwmArray(i).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData2.Checked Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 2})
            responce = Confirm()
            CMD_Data("Control PWM Buffer:", "", False)
            If id = 0 Then
                For j = 0 To Channels
                    PwmArray(j).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData3.Checked Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 3})
            responce = Confirm()
            CMD_Data("Control On Speed:", "", False)
            If id = 0 Then
                For k = 0 To Channels
                    PwmArray(k).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData4.Checked Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 4})
            responce = Confirm()
            CMD_Data("Control Off Speed:", "", False)
            If id = 0 Then
                For l = 0 To Channels
                    PwmArray(l).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData5.Checked Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 5})
            responce = Confirm()
            CMD_Data("Control On and Off Speed:", "", False)
            If id = 0 Then
                For m = 0 To Channels
                    PwmArray(m).value = PWMM_ALL.Value
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps a one-based channel number to the zero-based list index, so id 1 sets PWMM_1. An id of
    ''' 0 or above 8 is outside the ArrayList and throws.
    ''' </summary>
    Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)
        PwmArray(id - 1).value = value
    End Sub
    ''' <summary>
    ''' Opens the tuning dialog modally on the same connection.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim NewForm As New frmACTuning
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
    End Sub

    Private Sub SliderData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"
        ' The labels above change even if this read fails, because the Catch swallows every
        ' error. A reply shorter than 8 bytes stops the loop partway. Sliders already set keep
        ' their new values, and the rest keep old ones.
        Try
            ' Requests bank 1, asking for Channels + 1 = 8 bytes, and reads that many back. Byte i
            ' goes to slider i.
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 1, Channels + 1})
            Dim responce() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            ' A Nothing reply marks the failure so Store1 can stop. An exception sets the same
            ' flag in the Catch.
            Buffer1ReadFailed = responce Is Nothing
            Dim i As Integer
            If Not responce Is Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = responce(i)
                Next
            End If
            CMD_Data("Reading Buffer 1:", "", False)
        Catch
            Buffer1ReadFailed = True
        End Try
    End Sub

    ''' <summary>
    ''' Same read as bank 1 but for bank 2. Errors are swallowed here too, and the failure flag is
    ''' not touched.
    ''' </summary>
    Private Sub SliderData2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 2, Channels + 1})
            Dim responce() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            Dim i As Integer
            If Not responce Is Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = responce(i)
                Next
            End If
            CMD_Data("Reading Buffer 2:", "", False)
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Reads bank 3 into the sliders in the same way, with errors swallowed.
    ''' </summary>
    Private Sub SliderData3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 3, Channels + 1})
            Dim responce() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            Dim i As Integer
            If Not responce Is Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = responce(i)
                Next
            End If
            CMD_Data("Reading Buffer 3:", "", False)
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Reads bank 4 into the sliders in the same way, with errors swallowed.
    ''' </summary>
    Private Sub SliderData4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 4, Channels + 1})
            Dim responce() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            Dim i As Integer
            If Not responce Is Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = responce(i)
                Next
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Reads bank 5 into the sliders in the same way, with errors swallowed.
    ''' </summary>
    Private Sub SliderData5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 5, Channels + 1})
            Dim responce() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            Dim i As Integer
            If Not responce Is Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = responce(i)
                Next
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Opens the FastFX dialog modally on the same connection.
    ''' </summary>
    Private Sub FastFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastFX.Click
        Dim NewForm As New frmFastFX
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewForm As New frmExcel32
        NewForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Reads one stored byte at Addr. APICapable picks between two command forms, and the form used
    ''' when it is False carries a trailing 1. A reply of -1 becomes 0, so a failed read shows as a
    ''' zero slider rather than an error.
    ''' </summary>
    Function GetEE_Extended(ByVal Addr As Integer)
        Dim responce
        If Not APICapable Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 53, Addr, 1})
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 55, Addr})
        End If
        responce = Confirm()
        If responce = -1 Then responce = 0
        GetEE_Extended = responce
    End Function
    ''' <summary>
    ''' Writes Dat at Addr using the same two command forms as GetEE_Extended and returns the raw
    ''' reply, which every caller here ignores.
    ''' </summary>
    Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)
        If Not APICapable Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 54, Addr, Dat, 1})
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 56, Addr, Dat})
        End If
        PutEE_Extended = Confirm()
    End Function
    ''' <summary>
    ''' Writing is bracketed by StoreSetup before and StoreCancel after, with all Store and Load
    ''' buttons disabled in between.
    ''' </summary>
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click
        'Setup for Storing
        DisableButtons()
        StoreSetup()
        'Make Sure Current Data Control is Selected
        SliderData1.Checked = True
        ' Checking bank 1 re-reads it only if the check state changed. If the latest bank 1 read
        ' failed, this leaves setup mode and stops before writing anything.
        If Buffer1ReadFailed Then
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' Bank 1 lives at addresses 16 to 23, so channel 3 (i = 2) goes to 18.
            PutEE_Extended(16 + i, PwmArray(i).value)
        Next
        'Cancel Store Function
        StoreCancel()
        EnableButtons()
    End Sub
    ''' <summary>
    ''' Reads addresses 16 to 23 into the sliders. No setup mode is entered for reads.
    ''' </summary>
    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        DisableButtons()
        'Make Sure Current Data Control is Selected
        SliderData1.Checked = True
        Refresh()
        Dim temp, i As Integer
        For i = 0 To Channels
            temp = GetEE_Extended(16 + i)
            PwmArray(i).value = temp
        Next
        EnableButtons()
    End Sub
    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click
        'Setup for Storing
        DisableButtons()
        StoreSetup()
        'Make Sure Current Data Control is Selected
        SliderData2.Checked = True
        Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' Bank 2 occupies 64 to 71. Bank bases are 48 apart: 16, 64, 112 and 160.
            PutEE_Extended(64 + i, PwmArray(i).value)
        Next
        'Cancel Store Function
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click
        DisableButtons()
        'Make Sure Current Data Control is Selected
        SliderData2.Checked = True
        Refresh()
        Dim temp, i As Integer
        For i = 0 To Channels
            ' A failed read yields 0 from GetEE_Extended, so that slider is set to 0.
            temp = GetEE_Extended(64 + i)
            PwmArray(i).value = temp
        Next
        EnableButtons()
    End Sub
    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click
        'Setup for Storing
        DisableButtons()
        StoreSetup()
        'Make Sure Current Data Control is Selected
        SliderData3.Checked = True
        Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' Bank 3 occupies 112 to 119.
            PutEE_Extended(112 + i, PwmArray(i).value)
        Next
        'Cancel Store Function
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        DisableButtons()
        'Make Sure Current Data Control is Selected
        SliderData3.Checked = True
        Refresh()
        Dim temp, i As Integer
        For i = 0 To Channels
            ' Reads 112 to 119, the same addresses Store5 also writes.
            temp = GetEE_Extended(112 + i)
            PwmArray(i).value = temp
        Next
        EnableButtons()
    End Sub
    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        'Setup for Storing
        DisableButtons()
        StoreSetup()
        'Make Sure Current Data Control is Selected
        SliderData4.Checked = True
        Refresh()
        Dim i As Integer
        For i = 0 To Channels
            ' Bank 4 occupies 160 to 167.
            PutEE_Extended(160 + i, PwmArray(i).value)
        Next
        'Cancel Store Function
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click
        DisableButtons()
        'Make Sure Current Data Control is Selected
        SliderData4.Checked = True
        Refresh()
        Dim temp, i As Integer
        For i = 0 To Channels
            ' Reads 160 to 167, the same addresses Store5 also writes.
            temp = GetEE_Extended(160 + i)
            PwmArray(i).value = temp
        Next
        EnableButtons()
    End Sub
    ''' <summary>
    ''' Bank 5 has no addresses of its own. Each value is written to both the bank 3 and bank 4
    ''' addresses, so afterwards both hold the same eight bytes.
    ''' </summary>
    Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click
        'Setup for Storing
        DisableButtons()
        StoreSetup()
        'Make Sure Current Data Control is Selected
        SliderData5.Checked = True
        Refresh()
        Dim i As Integer
        For i = 0 To Channels
            PutEE_Extended(112 + i, PwmArray(i).value)
            PutEE_Extended(160 + i, PwmArray(i).value)
        Next
        'Cancel Store Function
        StoreCancel()
        EnableButtons()
    End Sub
    ''' <summary>
    ''' Loads only while the bank 3 and bank 4 copies agree, e.g. if address 115 holds 50 and 163
    ''' holds 80, channels 1 to 3 load and then it stops. It never calls DisableButtons or
    ''' EnableButtons, so Load5 stays off until another Store or Load re-enables it.
    ''' </summary>
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click
        Dim temp, tempb As Integer
        'Make Sure Current Data Control is Selected
        SliderData5.Checked = True
        Refresh()
        Dim i As Integer
        For i = 0 To Channels
            temp = GetEE_Extended(112 + i)
            tempb = GetEE_Extended(160 + i)
            If temp <> tempb Then
                'We Have a Switch Mode Config Change
                Load5.Enabled = False
                Refresh()
                Exit Sub
            Else
                PwmArray(i).value = temp
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sends the reboot sequence without reading a reply, so CMD_Data is told OneWay and shows the
    ''' fixed no-reply text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33, 140, 99})
        CMD_Data("Reboot Device", "", True)
    End Sub
    ''' <summary>
    ''' OneWay True replaces the receive text with a fixed message. The transmit box always shows
    ''' the last transmitted string.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        ' In API mode a note is appended so the user knows the shown bytes are in API format.
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        ' NCDLib keeps the last strings sent and received, so this must run after the command's
        ' write and read.
        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub
    ''' <summary>
    ''' Opens Address with the shell's default handler. Any exception is ignored, so a failed launch
    ''' leaves the form running.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the quick start guide through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.vendor.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' Toggles between a compact height ending at SliderSelect and a full height ending 20 pixels
    ''' below GroupBox23. Both add frmBASE.OSOffset.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Height = SliderSelect.Top + SliderSelect.Height + frmBASE.OSOffset
        End If
    End Sub
    ''' <summary>
    ''' Asks the device for its mode and colours the mode button: 'U' shows Run Mode in lime, 'V'
    ''' shows Configuration Mode in pink. A reply of -1 means no reply, and any other byte leaves
    ''' the button unchanged.
    ''' </summary>
    Sub CheckMode()
        Dim responce As Integer
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33})
        responce = ReadByteAPI(NCDComponent1, UsingAPI)
        If responce = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        If responce = AscW("U") Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode"
        End If
        If responce = AscW("V") Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode"
        End If
    End Sub
    ''' <summary>
    ''' Sends the sequence ending in 60 and discards its one-byte reply. It waits half a second
    ''' before querying the mode, then repaints. StoreCancel is the same with a final 0, and every
    ''' Store button calls it after writing.
    ''' </summary>
    Sub StoreSetup()
        Dim responce As Integer
        'Enter Setup Mode
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33, 140, 86, 60})
        responce = ReadByteAPI(NCDComponent1, UsingAPI)
        'Pause for 1/2 Sec
        System.Threading.Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub
    Sub StoreCancel()
        Dim responce As Integer
        'Cancel Setup Mode
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33, 140, 86, 0})
        responce = ReadByteAPI(NCDComponent1, UsingAPI)
        'Pause for 1/2 Sec
        System.Threading.Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub
    ''' <summary>
    ''' Re-reads the mode after the modal dialog closes, so the button reflects any mode change made
    ''' there.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim NewForm As New frmDeviceMode
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
        CheckMode()
        Refresh()
    End Sub
    ''' <summary>
    ''' Blocks all ten Store and Load buttons while a transfer runs. EnableButtons restores all ten
    ''' together.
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
