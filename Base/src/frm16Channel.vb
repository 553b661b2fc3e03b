' Edits sixteen PWM channel values on a controller through sixteen sliders plus a master slider,
' with five SliderData options choosing which of five settings the sliders show and write.
' Switching options sends a read request and copies the 16 reply bytes into the sliders through
' PwmArray. Moving a slider sends that single value at once and reads one reply byte through
' Confirm. Store and Load buttons copy slider values to or from four blocks of extended EEPROM
' addresses, bracketing writes with StoreSetup and StoreCancel and locking the buttons meanwhile.
' CheckMode queries the device mode to recolor the mode button, and CMD_Data echoes the last
' transmitted and received strings after most commands.
Imports System.ComponentModel
Imports ConfigurationUtility
Public Class frm16Channel
    ''' <summary>
    ''' Callers assign this before showing the form, as the dialogs opened below are handled. The
    ''' Load event already talks to the device through it, so it must be set first.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Holds PWMM_1 to PWMM_16 in order, so index 0 to 15 maps to slider 1 to 16. Elements are
    ''' reached late-bound through .value.
    ''' </summary>
    Dim PwmArray As ArrayList
    ''' <summary>
    ''' Set by the option-1 handler when its read returns Nothing or throws, and checked by Store1
    ''' before it writes anything.
    ''' </summary>
    Dim Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' This is the last zero-based channel index, not a count. Loops run 0 To Channels (16 passes),
    ''' and Channels + 1 gives the 16-byte transfer length.
    ''' </summary>
    Dim Channels As Integer = 15
    ''' <summary>
    ''' Both flags are copied from frmBASE once, when the form is created, and are not read from
    ''' frmBASE again afterwards.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public APICapable As Boolean = frmBASE.APICapable
    Private Sub frm32Channel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If

        ' PwmArray must be filled before SliderData2 is checked below. That check raises
        ' SliderData2_CheckedChanged, which writes the device reply into PwmArray.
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
        ' Makes option 2 the starting view, so its handler reads the 16 current option-2 values
        ' from the device into the sliders. The event fires only if the option was not already
        ' checked.
        SliderData2.Checked = True
        Call CheckMode()
    End Sub
    ''' <summary>
    ''' Reads one reply byte after a write so the exchange is finished. Callers treat -1 as no
    ''' reply.
    ''' </summary>
    Function Confirm()
        Return ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    ''' <summary>
    ''' Shared handler for every slider move, including PWMM_ALL. The last byte of each 253 command
    ''' is the option number 1 to 5, so the same id and value go to a different setting depending on
    ''' which SliderData option is checked. A block runs for each checked option.
    ''' </summary>
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_1.OnScrollChange, PWMM_2.OnScrollChange, PWMM_3.OnScrollChange, PWMM_4.OnScrollChange, PWMM_5.OnScrollChange, PWMM_6.OnScrollChange, PWMM_7.OnScrollChange, PWMM_8.OnScrollChange, PWMM_9.OnScrollChange, PWMM_10.OnScrollChange, PWMM_11.OnScrollChange, PWMM_12.OnScrollChange, PWMM_13.OnScrollChange, PWMM_14.OnScrollChange, PWMM_15.OnScrollChange, PWMM_16.OnScrollChange, PWMM_ALL.OnScrollChange
        Dim Result As Integer
        Dim i As Integer, i2 As Integer, i3 As Integer, i4 As Integer, i5 As Integer, i6 As Integer

        If SliderData1.Checked = True Then
            'Control Direct
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 1)
            Result = Confirm() 'Required to Complete Missing Receive Value, Debug
            CMD_Data("Control PWM Output:", "", False)
            'Update PWM_ALL
            If id = 0 Then
                For i6 = 0 To Channels
                    PwmArray.Item(i6).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData2.Checked = True Then
            'Control Setting (PWM)
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 2)
            Result = Confirm() 'Required to Complete Missing Receive Value, Debug
            CMD_Data("Control PWM Buffer:", "", False)
            'Update PWM_ALL
            If id = 0 Then
                For i5 = 0 To Channels
                    PwmArray.Item(i5).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData3.Checked = True Then
            'ON Speed
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 3)
            Result = Confirm() 'Required to Complete Missing Receive Value, Debug
            CMD_Data("Control On Speed:", "", False)
            'Update PWM_ALL
            If id = 0 Then
                For i4 = 0 To Channels
                    PwmArray.Item(i4).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData4.Checked = True Then
            'Off Speed
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 4)
            Result = Confirm() 'Required to Complete Missing Receive Value, Debug
            CMD_Data("Control Off Speed:", "", False)
            'Update PWM_ALL
            If id = 0 Then
                For i3 = 0 To Channels
                    PwmArray.Item(i3).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData5.Checked = True Then
            'On AND Off Speed = Store #3/#4
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, id, value, 5)
            Result = Confirm() 'Required to Complete Missing Receive Value, Debug
            CMD_Data("Control On and Off Speed:", "", False)
            'Update PWM_ALL
            If id = 0 Then
                For i2 = 0 To Channels
                    PwmArray.Item(i2).value = PWMM_ALL.Value
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The id is one-based, so id 1 sets PwmArray(0), which is PWMM_1. An id of 0 or above 16 is
    ''' out of range for the list.
    ''' </summary>
    Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)
        PwmArray.Item(id - 1).value = value
    End Sub
    ''' <summary>
    ''' Opens the dialog modally with the same component, so this form waits until it closes.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim NewForm As New frmACTuning
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Relabels the slider ends, then requests all 16 values of setting 1 by sending 253, 1, 0, 1,
    ''' 16 and copies byte i into slider i. A Nothing reply leaves the sliders unchanged, and
    ''' exceptions are swallowed.
    ''' </summary>
    Private Sub SliderData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 1, Channels + 1)
            Dim Buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            ' Only this option records a read failure, which Store1 relies on before saving.
            Buffer1ReadFailed = Buffer Is Nothing
            If Buffer Is Nothing Then
            Else
                For i As Integer = 0 To Channels
                    PwmArray.Item(i).value = Buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 1:", "", False)
        Catch
            Buffer1ReadFailed = True
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same request and copy as option 1 with setting number 2. A failed read is not
    ''' recorded, so the sliders simply keep their previous values.
    ''' </summary>
    Private Sub SliderData2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 2, Channels + 1)
            Dim Buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Buffer Is Nothing Then
            Else
                For i As Integer = 0 To Channels
                    PwmArray.Item(i).value = Buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 2:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same read pattern with setting number 3, and failures are silently ignored.
    ''' </summary>
    Private Sub SliderData3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 3, Channels + 1)
            Dim Buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Buffer Is Nothing Then
            Else
                For i As Integer = 0 To Channels
                    PwmArray.Item(i).value = Buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 3:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same read pattern with setting number 4.
    ''' </summary>
    Private Sub SliderData4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 4, Channels + 1)
            Dim Buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Buffer Is Nothing Then
            Else
                For i As Integer = 0 To Channels
                    PwmArray.Item(i).value = Buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same read pattern with setting number 5.
    ''' </summary>
    Private Sub SliderData5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"
        Try
            WriteBytesAPI(NCDComponent1, UsingAPI, 253, 1, 0, 5, Channels + 1)
            Dim Buffer = ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
            If Buffer Is Nothing Then
            Else
                For i As Integer = 0 To Channels
                    PwmArray.Item(i).value = Buffer(i)
                Next
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch
        End Try
    End Sub

    Private Sub FastFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastFX.Click
        Dim NewForm As New frmFastFX
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim NewForm As New frmExcel32
        NewForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reads one EEPROM byte at Addr, choosing between two command forms by APICapable. A -1 reply
    ''' becomes 0, so a failed read looks like a stored zero to the Load handlers.
    ''' </summary>
    Function GetEE_Extended(ByVal Addr As Integer)
        If APICapable = False Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr, 1)
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 55, Addr)
        End If

        Dim Result
        Result = Confirm()

        If Result = -1 Then
            Result = 0
        End If

        Return Result
    End Function

    ''' <summary>
    ''' Writes Dat to Addr using the form matching APICapable and returns the raw reply byte. The
    ''' Store handlers ignore that reply.
    ''' </summary>
    Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)
        If APICapable = False Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 54, Addr, Dat, 1)
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 56, Addr, Dat)
        End If
        Return Confirm()
    End Function

    ''' <summary>
    ''' EEPROM blocks start at 16, 64, 112 and 160, and each address is the slider index plus the
    ''' block base. For example, index 5 stored by Store3 goes to address 117.
    ''' </summary>
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click
        DisableButtons()
        StoreSetup()
        ' Checking option 1 reloads buffer 1 from the device before saving, but only if the option
        ' was not already checked. If it was already checked, Buffer1ReadFailed keeps whatever
        ' value it last had.
        SliderData1.Checked = True
        ' StoreCancel runs before the message, so the command StoreSetup sent is undone even when
        ' nothing is written.
        If Buffer1ReadFailed Then
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        ' Repaints the disabled buttons and current slider values before the EEPROM loop, which
        ' blocks the UI thread.
        Me.Refresh()
        For i1 As Integer = 0 To Channels
            PutEE_Extended(i1 + 16, PwmArray(i1).value)

        Next
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Reads addresses 16 to 31 one call at a time into the sliders. Any missing reply shows as 0.
    ''' </summary>
    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        DisableButtons()
        ' If this changes the option, the device read of buffer 1 happens first, and the EEPROM
        ' values then overwrite it.
        SliderData1.Checked = True
        Me.Refresh()
        Dim output As Integer

        For i As Integer = 0 To Channels
            output = GetEE_Extended(i + 16)
            PwmArray.Item(i).value = output
        Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Follows the Store1 pattern with base 64, but has no read-failure check, so values are
    ''' written even if the option-2 read failed.
    ''' </summary>
    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click
        DisableButtons()
        StoreSetup()
        SliderData2.Checked = True
        Me.Refresh()
        For i1 As Integer = 0 To Channels
            PutEE_Extended(i1 + 64, PwmArray(i1).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click
        DisableButtons()
        SliderData2.Checked = True
        Me.Refresh()
        Dim output As Integer
        For i As Integer = 0 To Channels
            output = GetEE_Extended(i + 64)
            PwmArray.Item(i).value = output
        Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Follows the Store1 pattern with base 112, writing addresses 112 to 127.
    ''' </summary>
    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click
        DisableButtons()
        StoreSetup()
        SliderData3.Checked = True
        Me.Refresh()
        For i1 As Integer = 0 To Channels
            PutEE_Extended(i1 + 112, PwmArray(i1).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        DisableButtons()
        SliderData3.Checked = True
        Me.Refresh()
        Dim output As Integer
        For i As Integer = 0 To Channels
            output = GetEE_Extended(i + 112)
            PwmArray.Item(i).value = output
        Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Follows the Store1 pattern with base 160, writing addresses 160 to 175.
    ''' </summary>
    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        DisableButtons()
        StoreSetup()
        SliderData4.Checked = True
        Me.Refresh()
        For i1 As Integer = 0 To Channels
            PutEE_Extended(i1 + 160, PwmArray(i1).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click
        DisableButtons()
        SliderData4.Checked = True
        Me.Refresh()
        Dim output As Integer
        For i As Integer = 0 To Channels
            output = GetEE_Extended(i + 160)
            PwmArray.Item(i).value = output
        Next
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Writes each value into both the 112 block and the 160 block so the two hold identical data.
    ''' Load5 checks for exactly that.
    ''' </summary>
    Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click
        DisableButtons()
        StoreSetup()
        SliderData5.Checked = True
        Me.Refresh()
        For i1 As Integer = 0 To Channels
            PutEE_Extended(i1 + 112, PwmArray(i1).value)
            PutEE_Extended(i1 + 160, PwmArray(i1).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Unlike the other Load handlers, this one does not lock the buttons. It reads the pair i+112
    ''' and i+160 and accepts a channel only when the two match. At the first mismatch it stops and
    ''' disables Load5 until EnableButtons runs again. For example, if 114 and 162 differ, sliders 0
    ''' and 1 are updated and 2 to 15 keep their old values.
    ''' </summary>
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click
        SliderData5.Checked = True
        Me.Refresh()
        Dim output1 As Integer
        Dim output2 As Integer
        For i As Integer = 0 To Channels
            output1 = GetEE_Extended(i + 112)
            output2 = GetEE_Extended(i + 160)
            If output1 <> output2 Then
                Load5.Enabled = False
                Me.Refresh()
                Exit For
            Else
                PwmArray.Item(i).value = output1
            End If
        Next
    End Sub

    ''' <summary>
    ''' No reply is read after this command, so CMD_Data is told it was one-way.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
        CMD_Data("Reboot Device", "", True)
    End Sub

    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        ' One-way commands show a fixed note in the receive box. The transmit box is always filled
        ' from the library's last transmitted string.
        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Exceptions from starting the address are dropped, so a failed launch does nothing visible.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Call LinkTo("http://assets.vendor.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' The button text records the current state. The height toggles between ending below
    ''' GroupBox23 (plus 20) and ending at SliderSelect, with frmBASE.OSOffset added in both cases.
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
    ''' Sends 254, 33 and reads one byte. A reply of 85 shows Run Mode in lime, 86 shows
    ''' Configuration Mode in pink, -1 shows a message, and any other value leaves the button
    ''' unchanged.
    ''' </summary>
    Public Sub CheckMode()
        Dim Mode As Integer
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)
        Mode = ReadByteAPI(NCDComponent1, UsingAPI)
        If Mode = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If Mode = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode"
            End If
            If Mode = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode"
            End If
        End If
    End Sub
    ''' <summary>
    ''' StoreSetup and StoreCancel send the same command, differing only in the last byte (60 versus
    ''' 0). Each reads and discards one reply, waits half a second, then re-queries the mode so the
    ''' button shows the reported state. The Store handlers call StoreSetup before writing and
    ''' StoreCancel after.
    ''' </summary>
    Public Sub StoreSetup()
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 60)
        Dim Mode As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Me.Refresh()
    End Sub
    Public Sub StoreCancel()
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
        Dim Mode As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Re-queries the mode after the dialog closes, so the button shows whatever the device now
    ''' reports.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim NewForm As New frmDeviceMode
        NewForm.NCDComponent1 = NCDComponent1
        NewForm.ShowDialog()
        Call CheckMode()
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' Greys out all ten Store and Load buttons while a Store or Load sequence runs. EnableButtons
    ''' also re-enables Load5 after a mismatch has disabled it.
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
