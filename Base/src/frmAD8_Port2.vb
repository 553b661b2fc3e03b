' Reads an eight-channel analog-to-digital device through NCDLib in either 8-bit or 10-bit mode
' and shows each channel as a raw count and a voltage. Every read handler follows the same
' pattern. It disables the buttons, sends a three-byte command starting with &HFE, and reads the
' reply as one byte, a two-byte high-first word, or a block for all channels. It then stores the
' counts in AD1 to AD8, logs the exchange with CMD_Data and redraws the labels with RefreshText.
' While chkLoop is checked the handler repeats this cycle. The Application.DoEvents call inside
' RefreshText keeps the form responsive, so unchecking the box or closing the form ends the loop.
' The BIT8 and BIT10 choices set every channel control's Maximum, and they are locked while
' looping.
Imports NCD
Imports ConfigurationUtility

Public Class frmAD8_Port2
    ''' <summary>
    ''' Every write and read in this form goes through this component, and nothing here assigns it,
    ''' so it must be set before any read button is used.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport once, when the form instance is created, so a later change
    ''' there does not affect an open form. It is passed to every NCDLib call and also changes the
    ''' title and the command description text.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Reads the eight channels one after another, sending a separate command for each and waiting
    ''' for its reply before sending the next. In 8-bit mode the command byte is 150 plus the
    ''' channel index, so channel 1 uses 150 and channel 8 uses 157. In 10-bit mode it is 158 plus
    ''' the index, so channel 1 uses 158 and channel 8 uses 165.
    ''' </summary>
    Private Sub btnReadOneInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadOneInput.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            ' A Do ... Loop While runs at least once, so one full pass happens even when chkLoop
            ' is unchecked.
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 150, 2})
                AD1.Value = CInt(GetByte())
                ' CMD_Data is called after each channel so that the transmit and receive strings
                ' it shows belong to that one channel's exchange.
                CMD_Data("Read 8-Bit Channel 1:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 151, 2})
                AD2.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 2:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 152, 2})
                AD3.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 3:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 153, 2})
                AD4.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 4:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 154, 2})
                AD5.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 5:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 155, 2})
                AD6.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 6:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 156, 2})
                AD7.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 7:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 157, 2})
                AD8.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 8:", "", False)

                ' The labels are redrawn once per pass, after all eight values are in place. The
                ' DoEvents inside RefreshText is what lets a click on chkLoop reach this loop's
                ' condition.
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 158, 2})
                ' GetWord consumes two reply bytes, high byte first, so a reply of 3 and 255 gives
                ' 3 * 256 + 255 = 1023.
                AD1.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 1:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 159, 2})
                AD2.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 2:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 160, 2})
                AD3.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 3:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 161, 2})
                AD4.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 4:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 162, 2})
                AD5.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 5:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 163, 2})
                AD6.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 6:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 164, 2})
                AD7.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 7:", "", False)

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 165, 2})
                AD8.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 8:", "", False)

                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Builds each label from the raw count and its voltage, scaling to a 5 V full range. For
    ''' example, 8-bit count 128 gives 128 * (5 / 255) = 2.5098..., and Str adds a leading space for
    ''' positive numbers. Mid then keeps the first 7 characters, " 2.5098", so the label reads " 128
    ''' 2.5098V". In 10-bit mode, count 512 gives " 512  2.5024V".
    ''' </summary>
    Public Sub RefreshText()
        Dim _resolution As Integer
        ' The scale divisor is read from the radio buttons on every call. The caller's chosen mode
        ' and the displayed voltage therefore only agree while the buttons stay unchanged, which
        ' chkLoop_CheckedChanged enforces during looping.
        If (BIT8.Checked = True) Then _resolution = 255
        If (BIT10.Checked = True) Then _resolution = 1023

        ADT1.Text = Str(AD1.Value) & " " & Mid(Str((AD1.Value * (5 / _resolution))), 1, 7) & "V"
        ADT2.Text = Str(AD2.Value) & " " & Mid(Str((AD2.Value * (5 / _resolution))), 1, 7) & "V"
        ADT3.Text = Str(AD3.Value) & " " & Mid(Str((AD3.Value * (5 / _resolution))), 1, 7) & "V"
        ADT4.Text = Str(AD4.Value) & " " & Mid(Str((AD4.Value * (5 / _resolution))), 1, 7) & "V"
        ADT5.Text = Str(AD5.Value) & " " & Mid(Str((AD5.Value * (5 / _resolution))), 1, 7) & "V"
        ADT6.Text = Str(AD6.Value) & " " & Mid(Str((AD6.Value * (5 / _resolution))), 1, 7) & "V"
        ADT7.Text = Str(AD7.Value) & " " & Mid(Str((AD7.Value * (5 / _resolution))), 1, 7) & "V"
        ADT8.Text = Str(AD8.Value) & " " & Mid(Str((AD8.Value * (5 / _resolution))), 1, 7) & "V"
        Refresh()
        ' Lets queued UI events run in the middle of a read loop, including unchecking chkLoop and
        ' the FormClosing handler. Without it, a looping handler could never see its stop
        ' condition change.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads all eight channels with a single command and a single block reply, instead of eight
    ''' round trips. Command 166 asks for eight 8-bit bytes and 167 asks for sixteen bytes holding
    ''' eight high-first words.
    ''' </summary>
    Private Sub btnRead8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead8.Click
        DisableInterface()
        Dim data8() As Byte, data10() As Byte, tmp() As Byte

        If BIT8.Checked = True Then
            ' Maximum is set here as well as in the radio-button handlers, so that counts up to
            ' the chosen range fit every channel control before any value is assigned.
            AD1.Maximum = 255 : AD2.Maximum = 255 : AD3.Maximum = 255 : AD4.Maximum = 255
            AD5.Maximum = 255 : AD6.Maximum = 255 : AD7.Maximum = 255 : AD8.Maximum = 255
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 166, 2})
                data8 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
                CMD_Data("Read 8-Bit 8-Channels at a Time:", "", False)

                ' When the read returns Nothing, the previous values are kept and only the labels
                ' are redrawn. The indexing below expects at least 8 bytes in this branch and 16
                ' in the other.
                If (data8 IsNot Nothing) Then
                    AD1.Value = CInt(data8(0))
                    AD2.Value = CInt(data8(1))
                    AD3.Value = CInt(data8(2))
                    AD4.Value = CInt(data8(3))
                    AD5.Value = CInt(data8(4))
                    AD6.Value = CInt(data8(5))
                    AD7.Value = CInt(data8(6))
                    AD8.Value = CInt(data8(7))
                End If
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            AD1.Maximum = 1023 : AD2.Maximum = 1023 : AD3.Maximum = 1023 : AD4.Maximum = 1023
            AD5.Maximum = 1023 : AD6.Maximum = 1023 : AD7.Maximum = 1023 : AD8.Maximum = 1023
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 167, 2})
                data10 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 10-Bit 8-Channels at a Time:", "", False)

                If (data10 IsNot Nothing) Then
                    ' Channel n takes bytes 2(n-1) and 2(n-1)+1, for example channel 8 takes bytes
                    ' 14 and 15, and ConvertWord treats the first of each pair as the high byte.
                    AD1.Value = CInt(ConvertWord(data10(0), data10(1)))
                    AD2.Value = CInt(ConvertWord(data10(2), data10(3)))
                    AD3.Value = CInt(ConvertWord(data10(4), data10(5)))
                    AD4.Value = CInt(ConvertWord(data10(6), data10(7)))
                    AD5.Value = CInt(ConvertWord(data10(8), data10(9)))
                    AD6.Value = CInt(ConvertWord(data10(10), data10(11)))
                    AD7.Value = CInt(ConvertWord(data10(12), data10(13)))
                    AD8.Value = CInt(ConvertWord(data10(14), data10(15)))
                End If
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Returns the single reply byte as an Object. Any value below zero from ReadByteAPI is shown
    ''' as 0, so the channel control never receives a negative count.
    ''' </summary>
    Public Function GetByte()
        Dim Data As Object = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Data < 0 Then Data = 0
        Return Data
    End Function

    ''' <summary>
    ''' Reads a two-byte reply and combines the bytes high-first. It returns 0 when the read gives
    ''' Nothing, so the control shows zero instead of keeping an old value.
    ''' </summary>
    Public Function GetWord()
        Dim Data As Object
        Dim LowByte, HighByte As Integer
        Dim tmp() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        Data = 0
        If tmp IsNot Nothing Then
            HighByte = tmp(0)
            LowByte = tmp(1)
            Data = HighByte * 256 + LowByte
        End If
        If Data < 0 Then Data = 0
        Return Data
    End Function

    ''' <summary>
    ''' Button1 through Button8 each read a single channel, repeating while chkLoop is checked. They
    ''' use the same command bytes as the per-channel steps in btnReadOneInput_Click: 150 to 157 for
    ''' 8-bit and 158 to 165 for 10-bit. Unlike btnRead8_Click, they rely on the BIT8 and BIT10
    ''' handlers to have set Maximum.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 150, 2})
                AD1.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 1:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 158, 2})
                AD1.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 1:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 151, 2})
                AD2.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 2:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 159, 2})
                AD2.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 2:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 152, 2})
                AD3.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 3:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 160, 2})
                AD3.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 3:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 153, 2})
                AD4.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 4:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 161, 2})
                AD4.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 4:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 154, 2})
                AD5.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 5:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 162, 2})
                AD5.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 5:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 155, 2})
                AD6.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 6:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 163, 2})
                AD6.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 6:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 156, 2})
                AD7.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 7:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 164, 2})
                AD7.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 7:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        DisableInterface()
        Dim tmp() As Byte
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 157, 2})
                AD8.Value = CInt(GetByte())
                CMD_Data("Read 8-Bit Channel 8:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 165, 2})
                AD8.Value = CInt(GetWord())
                CMD_Data("Read 10-Bit Channel 8:", "", False)
                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the radio button being cleared. Because the two handlers run
    ''' for the same switch, the final Maximum depends on which one the framework raises last.
    ''' </summary>
    Private Sub BIT10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT10.CheckedChanged
        AD1.Maximum = 1023
        AD2.Maximum = 1023
        AD3.Maximum = 1023
        AD4.Maximum = 1023
        AD5.Maximum = 1023
        AD6.Maximum = 1023
        AD7.Maximum = 1023
        AD8.Maximum = 1023
    End Sub

    Private Sub BIT8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8.CheckedChanged
        AD1.Maximum = 255
        AD2.Maximum = 255
        AD3.Maximum = 255
        AD4.Maximum = 255
        AD5.Maximum = 255
        AD6.Maximum = 255
        AD7.Maximum = 255
        AD8.Maximum = 255

    End Sub

    ''' <summary>
    ''' Locks the resolution choice while looping, because the running loop picked its command set
    ''' at the start but RefreshText rescales from the radio buttons on every pass. Unchecking
    ''' re-enables the read buttons directly, in addition to the re-enable that follows when the
    ''' running loop exits.
    ''' </summary>
    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
        If chkLoop.Checked = True Then
            BIT8.Enabled = False
            BIT10.Enabled = False
        Else
            BIT8.Enabled = True
            BIT10.Enabled = True
            EnableInterface()
        End If
    End Sub


    ''' <summary>
    ''' Disables the read buttons before a handler starts reading. Because DoEvents runs during
    ''' loops, this stops a second read handler from starting while the first is still sending and
    ''' receiving.
    ''' </summary>
    Public Sub DisableInterface()
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        btnReadOneInput.Enabled = False
        btnRead8.Enabled = False
    End Sub

    ''' <summary>
    ''' Called when a read handler returns, and also when chkLoop is unchecked.
    ''' </summary>
    Public Sub EnableInterface()
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        btnReadOneInput.Enabled = True
        btnRead8.Enabled = True
    End Sub

    ''' <summary>
    ''' Combines a high byte and a low byte into one value. For example, MSB 2 and LSB 10 give 2 *
    ''' 256 + 10 = 522.
    ''' </summary>
    Public Function ConvertWord(ByVal MSB, ByVal LSB)
        Return MSB * 256 + LSB
    End Function

    Private Sub frmAD8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Marks the title so the user knows the command and receive strings are shown in API form.
        If (UsingAPI) Then Text = Text & " (API Mode)"
    End Sub

    Private Sub frmAD8_Port2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Ends any running read loop when the form closes.
        chkLoop.Checked = False
    End Sub

    ''' <summary>
    ''' Shows what the last command did by copying NCDLib's last transmitted and received strings
    ''' into the labels. In API mode a note is added to the description. Every call in this form
    ''' passes an empty Component and OneWay False, so the transmit label always shows the last
    ''' transmit string.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "  Data Shown in API Format"
        End If

        If (OneWay = False) Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Opens the given address with the shell. Any exception from Process.Start is caught and
    ''' ignored, so a failure to open it leaves the form unchanged.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.vendor.example/QSG/AD8_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles the form between an expanded height and a collapsed height, using the button's own
    ''' text as the state flag. Expanded height is the bottom of GroupBox23 plus frmBASE.OSOffset
    ''' plus 20. Collapsed height is the bottom of Res plus frmBASE.OSOffset.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = Res.Top + Res.Height + frmBASE.OSOffset
        End If
    End Sub

End Class
