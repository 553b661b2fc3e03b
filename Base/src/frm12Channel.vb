' Shows twelve sliders that read and write five per-channel value sets on a controller reached
' through NCDComponent1, using plain or API framing as UsingAPI selects. Checking one of the five
' SliderData options relabels the scale and reads that set's 12 bytes into the sliders. Moving a
' slider sends the new value to every checked set. Store and Load buttons copy the sliders to and
' from EEPROM blocks starting at 16, 64, 112 and 160, and stores are wrapped in StoreSetup and
' StoreCancel, which change the device mode and re-query it through CheckMode. After an exchange,
' CMD_Data shows the last bytes sent and received.
Imports NCD
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Threading
Imports ConfigurationUtility

Public Class frm12Channel
    ''' <summary>
    ''' Must be assigned before the form loads, because the Load handler already talks to the device
    ''' through it.
    ''' </summary>
    Public NCDComponent1 As NCDComponent
    ''' <summary>
    ''' Highest slider index, not the count: loops run 0 to 11 over twelve sliders, and Channels + 1
    ''' = 12 is the byte count requested from the device.
    ''' </summary>
    Dim Channels As Integer = 11
    ''' <summary>
    ''' Holds PWMM_1 to PWMM_12 in order, so index i is channel i + 1. Items are read and set late
    ''' bound through .value.
    ''' </summary>
    Dim PwmArray As ArrayList
    ''' <summary>
    ''' Set by the SliderData1 read and checked by Store1_Click before it writes buffer 1 to EEPROM.
    ''' </summary>
    Dim Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' Copied once when the form is created, so later changes to frmBASE.APISupport do not reach
    ''' this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public APICapable As Boolean = frmBASE.APICapable

    Private Sub frm12Channel_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


        If UsingAPI Then Text = Text & " (API Mode)"

        ' Every handler that indexes PwmArray depends on this list having been filled here first.
        PwmArray = New ArrayList()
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
        ' Checking SliderData2 raises its CheckedChanged if it was not already checked, which
        ' reads set 2 into the sliders before the mode query.
        SliderData2.Checked = True
        CheckMode()
    End Sub
    ''' <summary>
    ''' Returns the one-byte reply, with -1 meaning no reply, as CheckMode and GetEE_Extended treat
    ''' it.
    ''' </summary>
    Function Confirm()

        Return ReadByteAPI(NCDComponent1, UsingAPI)

    End Function

    ''' <summary>
    ''' For each checked SliderData option n (1 to 5), sends 253, id, value, n and waits for a
    ''' one-byte reply. For example, an event with id 3 and value 100 while only SliderData2 is
    ''' checked sends 253, 3, 100, 2.
    ''' </summary>
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_10.OnScrollChange, PWMM_11.OnScrollChange, PWMM_12.OnScrollChange, PWMM_2.OnScrollChange, PWMM_3.OnScrollChange, PWMM_4.OnScrollChange, PWMM_5.OnScrollChange, PWMM_6.OnScrollChange, PWMM_7.OnScrollChange, PWMM_8.OnScrollChange, PWMM_9.OnScrollChange, PWMM_1.OnScrollChange, PWMM_ALL.OnScrollChange
        Dim ack As Integer
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim l As Integer
        Dim m As Integer
        If SliderData1.Checked = True Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 1})
            ack = Confirm()
            CMD_Data("Control PWM Output:", "", False)
            ' An id of 0 is handled as the all-channel slider: after the write, every slider is
            ' moved locally to PWMM_ALL's value.
            If id = 0 Then
                For i = 0 To Channels
                    PwmArray(i).value = PWMM_ALL.Value

                Next
            End If
        End If
        ' The options are tested independently, so each checked option causes its own write and
        ' reply.
        If SliderData2.Checked = True Then

            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 2})
            ack = Confirm()
            CMD_Data("Control PWM Buffer:", "", False)
            If id = 0 Then
                For j = 0 To Channels
                    PwmArray(j).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData3.Checked = True Then

            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 3})
            ack = Confirm()
            CMD_Data("Control On Speed:", "", False)
            If id = 0 Then
                For k = 0 To Channels
                    PwmArray(k).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData4.Checked = True Then

            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 4})
            ack = Confirm()
            CMD_Data("Control Off Speed:", "", False)
            If id = 0 Then
                For l = 0 To Channels
                    PwmArray(l).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData5.Checked = True Then

            WriteBytesAPI(NCDComponent1, UsingAPI, {253, id, value, 5})
            ack = Confirm()
            CMD_Data("Control On and Off Speed:", "", False)
            If id = 0 Then
                For m = 0 To Channels
                    PwmArray(m).value = PWMM_ALL.Value
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Converts a 1-based id to the 0-based list index, so id 1 sets PWMM_1 at PwmArray(0).
    ''' </summary>
    Private Sub ChangeValue(id As Integer, value As Integer)

        PwmArray(id - 1).value = value

    End Sub

   
    ''' <summary>
    ''' Opens the tuning dialog modally on the same component connection.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Dim parametersForm As New frmACTuning
        parametersForm.NCDComponent1 = NCDComponent1
        parametersForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Requests set 1 with 253, 1, 0, 1, 12, then reads 12 bytes, one per slider in PwmArray order.
    ''' </summary>
    Private Sub SliderData1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SliderData1.CheckedChanged
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 1, Channels + 1})
            Dim valueArr As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            ' A Nothing reply or an exception sets the flag, and a successful read clears it.
            ' Store1 relies on this flag.
            Buffer1ReadFailed = valueArr Is Nothing
            If valueArr IsNot Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = valueArr(i)
                Next
            End If
            CMD_Data("Reading Buffer 1:", "", False)
        Catch
            Buffer1ReadFailed = True
        End Try
    End Sub

    ''' <summary>
    ''' Same read pattern for set 2, without a failure flag. An exception is ignored, and the
    ''' sliders keep their previous values.
    ''' </summary>
    Private Sub SliderData2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 2, Channels + 1})
            Dim valueArr As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If valueArr IsNot Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = valueArr(i)
                Next
            End If
            CMD_Data("Reading Buffer 2:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads set 3 the same way. Only the label texts and the final byte of the request differ.
    ''' </summary>
    Private Sub SliderData3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 3, Channels + 1})
            Dim valueArr As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If valueArr IsNot Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = valueArr(i)
                Next
            End If
            CMD_Data("Reading Buffer 3:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads set 4 with request byte 4.
    ''' </summary>
    Private Sub SliderData4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 4, Channels + 1})
            Dim valueArr As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If valueArr IsNot Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = valueArr(i)
                Next
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reads set 5 with request byte 5.
    ''' </summary>
    Private Sub SliderData5_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, {253, 1, 0, 5, Channels + 1})
            Dim valueArr As Byte() = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If valueArr IsNot Nothing Then
                For i = 0 To Channels
                    PwmArray(i).value = valueArr(i)
                Next
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch
        End Try
    End Sub

   
    ''' <summary>
    ''' Opens the FastFX dialog modally, sharing the component.
    ''' </summary>
    Private Sub FastFX_Click(sender As System.Object, e As System.EventArgs) Handles FastFX.Click

        Dim Fast As New frmFastFX
        Fast.NCDComponent1 = NCDComponent1
        Fast.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows frmExcel32 modally, without passing the component.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs)
        Dim ext As New frmExcel32
        ext.ShowDialog()

    End Sub

    ''' <summary>
    ''' Reads one EEPROM byte at Addr. APICapable selects which command form is sent. A missing
    ''' reply (-1) is returned as 0, so a failed read looks the same as a stored 0.
    ''' </summary>
    Public Function GetEE_Extended(Addr As Integer)

        If Not APICapable Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 53, Addr, 1})
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 55, Addr})
        End If

        GetEE_Extended = Confirm()

        If GetEE_Extended = -1 Then GetEE_Extended = 0

    End Function

    ''' <summary>
    ''' Writes Dat at Addr and returns the reply byte, or -1 for none. The Store handlers ignore
    ''' this result.
    ''' </summary>
    Public Function PutEE_Extended(Addr As Integer, Dat As Integer)

        If Not APICapable Then
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 54, Addr, Dat, 1})
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 56, Addr, Dat})
        End If

        PutEE_Extended = Confirm()

    End Function

    ''' <summary>
    ''' The order is: lock the buttons, enter store mode, select set 1 so the live values are read
    ''' into the sliders, abort if that read failed, then write the twelve slider values to EEPROM.
    ''' </summary>
    Private Sub Store1_Click(sender As System.Object, e As System.EventArgs) Handles Store1.Click
        DisableButtons()
        StoreSetup()
        SliderData1.Checked = True
        ' CheckedChanged fires only when Checked actually changes. If SliderData1 was already
        ' checked, no new read happens and the flag keeps its earlier value.
        If Buffer1ReadFailed Then
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        Refresh()


        ' Buffer 1 occupies addresses 16 to 27: i = 0 stores PWMM_1 at 16, and i = 11 stores
        ' PWMM_12 at 27.
        For i = 0 To Channels
            PutEE_Extended(16 + i, PwmArray(i).value)
        Next

        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Selecting set 1 may first read live values, then the EEPROM bytes at 16 to 27 overwrite the
    ''' sliders. The loop itself sends only read commands.
    ''' </summary>
    Private Sub Load1_Click(sender As System.Object, e As System.EventArgs) Handles Load1.Click

        Dim value As Integer


        DisableButtons()
        SliderData1.Checked = True
        Refresh()


        For i = 0 To Channels
            value = GetEE_Extended(16 + i)
            PwmArray(i).value = value
        Next

        EnableButtons()
    End Sub

    ''' <summary>
    ''' Stores set 2 at addresses 64 to 75, with no read-failure check before writing.
    ''' </summary>
    Private Sub Store2_Click(sender As System.Object, e As System.EventArgs) Handles Store2.Click
        DisableButtons()
        StoreSetup()
        SliderData2.Checked = True
        Refresh()


        For i = 0 To Channels
            PutEE_Extended(64 + i, PwmArray(i).value)
        Next

        StoreCancel()
        EnableButtons()

    End Sub

    ''' <summary>
    ''' Fills the sliders from addresses 64 to 75.
    ''' </summary>
    Private Sub Load2_Click(sender As System.Object, e As System.EventArgs) Handles Load2.Click
        Dim value As Integer


        DisableButtons()
        SliderData2.Checked = True
        Refresh()

        For i = 0 To Channels
            value = GetEE_Extended(64 + i)
            PwmArray(i).value = value
        Next
        EnableButtons()

    End Sub

    ''' <summary>
    ''' Stores set 3 at addresses 112 to 123.
    ''' </summary>
    Private Sub Store3_Click(sender As System.Object, e As System.EventArgs) Handles Store3.Click
        DisableButtons()
        StoreSetup()
        SliderData3.Checked = True
        Refresh()


        For i = 0 To Channels
            PutEE_Extended(112 + i, PwmArray(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Fills the sliders from addresses 112 to 123.
    ''' </summary>
    Private Sub Load3_Click(sender As System.Object, e As System.EventArgs) Handles Load3.Click

        Dim value As Integer


        DisableButtons()
        SliderData3.Checked = True
        Refresh()


        For i = 0 To Channels
            value = GetEE_Extended(112 + i)
            PwmArray(i).value = value
        Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Stores set 4 at addresses 160 to 171.
    ''' </summary>
    Private Sub Store4_Click(sender As System.Object, e As System.EventArgs) Handles Store4.Click
        DisableButtons()
        StoreSetup()
        SliderData4.Checked = True
        Refresh()


        For i = 0 To Channels
            PutEE_Extended(160 + i, PwmArray(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Fills the sliders from addresses 160 to 171.
    ''' </summary>
    Private Sub Load4_Click(sender As System.Object, e As System.EventArgs) Handles Load4.Click

        Dim value As Integer
        DisableButtons()
        SliderData4.Checked = True
        Refresh()


        For i = 0 To Channels
            value = GetEE_Extended(160 + i)
            PwmArray(i).value = value
        Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Set 5 has no block of its own: each slider value goes to both the set 3 block and the set 4
    ''' block.
    ''' </summary>
    Private Sub Store5_Click(sender As System.Object, e As System.EventArgs) Handles Store5.Click
        DisableButtons()
        StoreSetup()
        SliderData5.Checked = True
        Refresh()

        For i = 0 To Channels
            PutEE_Extended(112 + i, PwmArray(i).value)
            PutEE_Extended(160 + i, PwmArray(i).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Shows a value only where the 112 and 160 blocks agree. At the first mismatch, for example i
    ''' = 1 with address 113 differing from address 161, it disables Load5 and stops. Sliders before
    ''' that point are updated, and later ones keep their values.
    ''' </summary>
    Private Sub Load5_Click(sender As System.Object, e As System.EventArgs) Handles Load5.Click
        Dim Buffer4 As Integer
        Dim Buffer5 As Integer


        SliderData5.Checked = True
        Refresh()


        For i = 0 To Channels
            Buffer4 = GetEE_Extended(112 + i)
            Buffer5 = GetEE_Extended(160 + i)
            If (Buffer4 <> Buffer5) Then
                ' Load5 stays disabled until EnableButtons runs again, for example after another
                ' Store or Load.
                Load5.Enabled = False
                Refresh()
                Exit For
            Else
                PwmArray(i).value = Buffer4

            End If
        Next

    End Sub

    
    ''' <summary>
    ''' Sends a four-byte command and reads no reply, which is why CMD_Data is told OneWay.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33, 140, 99})
        CMD_Data("Reboot Device", "", True)
    End Sub

    ''' <summary>
    ''' When OneWay is True, the receive box shows a fixed note in place of received bytes. The
    ''' transmit box is always refreshed.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        ' In API mode a note is appended, because the displayed bytes include API framing.
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        " & _
                                    "NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If

        ' The transmit and receive texts come from the last-exchange helpers, so this call must
        ' follow the exchange it describes.
        CMD_Transmit.Text = GetLastTransmitString()

        If OneWay = False Then
            CMD_Receive.Text = GetLastReceivingString()
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If

        CMD_Method.Text = Component

    End Sub
    ''' <summary>
    ''' Opens the address with the system's default handler. Any exception is swallowed, so a
    ''' failure leaves the form running.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try

            Process.Start(Address)

        Catch ex As System.Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        LinkTo("http://assets.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")

    End Sub

    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click

        ' The button text doubles as the expanded or collapsed state. Expanding sizes the form to
        ' the bottom of GroupBox23, and collapsing sizes it to the bottom of SliderSelect.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = SliderSelect.Top + SliderSelect.Height + frmBASE.OSOffset
        End If

    End Sub

    ''' <summary>
    ''' Sends the two-byte mode query and reads one byte. Reply -1 shows an error, 85 marks Run
    ''' Mode, and 86 marks Configuration Mode.
    ''' </summary>
    Public Sub CheckMode()
        Dim ack As Integer
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33})
        ack = ReadByteAPI(NCDComponent1, UsingAPI)
        If ack = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            ' Any other reply leaves the button's color and text unchanged.
            If ack = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode"
            End If
            If ack = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The reply byte is read and discarded. The 500 ms pause comes before CheckMode re-queries, so
    ''' the button shows the mode after the switch.
    ''' </summary>
    Public Sub StoreSetup()
        Dim ack As Integer
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33, 140, 86, 60})
        ack = ReadByteAPI(NCDComponent1, UsingAPI)
        Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub

    ''' <summary>
    ''' Same exchange as StoreSetup but with a final byte of 0. Every Store handler calls it after
    ''' StoreSetup, including Store1's abort path.
    ''' </summary>
    Public Sub StoreCancel()
        Dim ack As Integer
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33, 140, 86, 0})
        ack = ReadByteAPI(NCDComponent1, UsingAPI)
        Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub

    ''' <summary>
    ''' Re-queries the mode after the modal dialog closes, so the button reflects any change made
    ''' there.
    ''' </summary>
    Private Sub btnChangeMode_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeMode.Click
        Dim modeSetting As New frmDeviceMode
        modeSetting.NCDComponent1 = NCDComponent1
        modeSetting.ShowDialog()
        CheckMode()
        Refresh()
    End Sub

    ''' <summary>
    ''' Locks all Store and Load buttons while an EEPROM loop runs, so a second one cannot start
    ''' mid-transfer.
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

    ''' <summary>
    ''' Re-enables every Store and Load button, including a Load5 that was disabled by a mismatch.
    ''' </summary>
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

    Private Sub PWMM_ALL_Load(sender As System.Object, e As System.EventArgs) Handles PWMM_ALL.Load

    End Sub
End Class
