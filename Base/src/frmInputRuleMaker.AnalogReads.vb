' Reads eight analog input channels from a device through NCDLib and shows each reading as a
' progress bar plus a text line with the raw count and a voltage. Readings are taken either with
' one command per channel (btnReadOneInput) or with one command for all eight (btnRead8), at 8- or
' 10-bit resolution as chosen by BIT8. Both read paths disable the read buttons, repeat while
' chkLoop is checked, and call RefreshText after each pass. CMD_Data runs after each command and
' shows NCDLib's last transmitted and received strings. NCDComponent1 and UsingAPI are the shared
' state passed to every NCDLib call.
Imports ConfigurationUtility

Partial Public Class frmInputRuleMaker
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls for the channel 5 to 7 display and the groups around them; their events are bound
    ''' only through Handles clauses elsewhere in the class.
    ''' </summary>
    Friend WithEvents ADT7 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents AD6 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT6 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox50 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox51 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox52 As System.Windows.Forms.ComboBox
    Friend WithEvents AD5 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT5 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox53 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox54 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox55 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox56 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Passed to every NCDLib read and write on this form, together with UsingAPI.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is constructed, so a later change to that value
    ''' does not reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Each channel is read by writing its own command and then reading the reply at once. The
    ''' write-then-read order per channel must stay paired, or a reply would land on the wrong bar.
    ''' The bar maximums are not set here; they must already match BIT8, which BIT8_CheckedChanged
    ''' keeps true.
    ''' </summary>
    Private Sub btnReadOneInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadOneInput.Click
        DisableInterface()

        ' 8-bit path: commands &H96 through &H9D, one per channel in order, each answered by a
        ' single byte read with GetByte.
        If BIT8.Checked = True Then
            Do
                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H96})
                AD1.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 1:", "")


                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H97})
                AD2.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 2:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H98})
                AD3.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 3:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H99})
                AD4.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 4:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9A})
                AD5.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 5:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9B})
                AD6.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 6:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9C})
                AD7.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 7:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9D})
                AD8.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 8:", "")


                ' RefreshText pumps the message queue, which is the only point where a click on
                ' chkLoop is handled, so unchecking it stops the loop after the current pass.
                RefreshText()
            Loop While chkLoop.Checked = True
        Else
            ' 10-bit path: commands &H9E through &HA5, each answered by two bytes that GetWord
            ' combines.
            Do
                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9E})
                AD1.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 1:", "")


                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9F})
                AD2.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 2:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA0})
                AD3.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 3:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA1})
                AD4.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 4:", "")

                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA2})
                AD5.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 5:", "")


                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA3})
                AD6.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 6:", "")


                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA4})
                AD7.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 7:", "")
                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA5})
                AD8.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 8:", "")


                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()


    End Sub
    Public Sub RefreshText()
        Dim Max As Integer


        ' Full-scale count for the selected resolution; counts are scaled linearly onto 0 to 5
        ' volts.
        If BIT8.Checked = True Then Max = 255 Else Max = 1023

        ' Str puts a leading space on positive numbers, and Mid keeps the first seven characters.
        ' For example, 512 in 10-bit mode gives 512*5/1023 = 2.502443..., which is cut to "
        ' 2.5024", so the text reads " 512  2.5024V".
        ADT1.Text = Str(AD1.Value) & " " & Mid(Str(AD1.Value * (5 / Max)), 1, 7) & "V"
        ADT2.Text = Str(AD2.Value) & " " & Mid(Str(AD2.Value * (5 / Max)), 1, 7) & "V"
        ADT3.Text = Str(AD3.Value) & " " & Mid(Str(AD3.Value * (5 / Max)), 1, 7) & "V"
        ADT4.Text = Str(AD4.Value) & " " & Mid(Str(AD4.Value * (5 / Max)), 1, 7) & "V"
        ADT5.Text = Str(AD5.Value) & " " & Mid(Str(AD5.Value * (5 / Max)), 1, 7) & "V"
        ADT6.Text = Str(AD6.Value) & " " & Mid(Str(AD6.Value * (5 / Max)), 1, 7) & "V"
        ADT7.Text = Str(AD7.Value) & " " & Mid(Str(AD7.Value * (5 / Max)), 1, 7) & "V"
        ADT8.Text = Str(AD8.Value) & " " & Mid(Str(AD8.Value * (5 / Max)), 1, 7) & "V"

        ' DoEvents lets the looping read handlers respond to chkLoop and repaint while they run on
        ' the UI thread.
        Me.Refresh()
        Application.DoEvents()

    End Sub

    Private Sub btnRead8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead8.Click
        Dim ByteArray() As Byte
        Dim WordArray() As Byte

        DisableInterface()

        If BIT8.Checked = True Then

            ' The maximums are set before any value is assigned, because a ProgressBar throws when
            ' Value exceeds Maximum.
            AD1.Maximum = 255
            AD2.Maximum = 255
            AD3.Maximum = 255
            AD4.Maximum = 255
            AD5.Maximum = 255
            AD6.Maximum = 255
            AD7.Maximum = 255
            AD8.Maximum = 255

            Do
                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 166})
                ' One command returns all eight channels, one byte each, in channel order.
                ByteArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)

                CMD_Data("Read 8-Bit 8-Channels at a Time:", "")

                ' If the read returns Nothing, the bars keep their previous values, but the text
                ' and command display are still refreshed.
                If ByteArray Is Nothing = False Then
                    AD1.Value = ByteArray(0)
                    AD2.Value = ByteArray(1)
                    AD3.Value = ByteArray(2)
                    AD4.Value = ByteArray(3)
                    AD5.Value = ByteArray(4)
                    AD6.Value = ByteArray(5)
                    AD7.Value = ByteArray(6)
                    AD8.Value = ByteArray(7)

                End If
                RefreshText()
            Loop While chkLoop.Checked = True

        Else


            AD1.Maximum = 1023
            AD2.Maximum = 1023
            AD3.Maximum = 1023
            AD4.Maximum = 1023
            AD5.Maximum = 1023
            AD6.Maximum = 1023
            AD7.Maximum = 1023
            AD8.Maximum = 1023

            Do
                Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 167})
                ' Sixteen bytes come back as eight pairs, most significant byte first, and
                ' ConvertWord combines each pair.
                WordArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 10-Bit 8-Channels at a Time:", "")
                If WordArray Is Nothing = False Then
                    AD1.Value = ConvertWord(WordArray(0), WordArray(1))
                    AD2.Value = ConvertWord(WordArray(2), WordArray(3))
                    AD3.Value = ConvertWord(WordArray(4), WordArray(5))
                    AD4.Value = ConvertWord(WordArray(6), WordArray(7))
                    AD5.Value = ConvertWord(WordArray(8), WordArray(9))
                    AD6.Value = ConvertWord(WordArray(10), WordArray(11))
                    AD7.Value = ConvertWord(WordArray(12), WordArray(13))
                    AD8.Value = ConvertWord(WordArray(14), WordArray(15))

                End If

                RefreshText()
            Loop While chkLoop.Checked = True
        End If
        EnableInterface()

    End Sub
    ''' <summary>
    ''' Returns one reply byte as an untyped value. A negative result from ReadByteAPI is clamped to
    ''' 0 so it can be assigned to a progress bar.
    ''' </summary>
    Public Function GetByte()


        GetByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If GetByte < 0 Then GetByte = 0

    End Function

    Public Function GetWord()
        Dim DataLSB As Integer
        Dim DataMSB As Integer
        Dim Data() As Byte

        ' The first byte is the high part. For example, bytes 3 and 255 give 3*256+255 = 1023. If
        ' the read returns Nothing, the result is 0.
        Data = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        GetWord = 0

        If Data Is Nothing = False Then
            DataMSB = Data(0)
            DataLSB = Data(1)
            GetWord = DataMSB * 256 + DataLSB
        End If
        If GetWord < 0 Then GetWord = 0

    End Function

    ''' <summary>
    ''' Has no Handles clause; it runs only when BIT8_CheckedChanged calls it after BIT8 is cleared.
    ''' </summary>
    Private Sub BIT10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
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
        ' The handler fires on both check and uncheck, so the unchecked case switches every bar to
        ' the 10-bit range.
        If BIT8.Checked = False Then
            BIT10_CheckedChanged(sender, e)
            Exit Sub
        End If
        AD1.Maximum = 255
        AD2.Maximum = 255
        AD3.Maximum = 255
        AD4.Maximum = 255
        AD5.Maximum = 255
        AD6.Maximum = 255
        AD7.Maximum = 255
        AD8.Maximum = 255
    End Sub

    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
        ' While looping, BIT8 is locked so the resolution and bar maximums cannot change mid-loop.
        ' Unchecking also re-enables the read buttons.
        If chkLoop.Checked = True Then
            BIT8.Enabled = False
        Else
            BIT8.Enabled = True
            EnableInterface()
        End If

    End Sub
    Public Sub DisableInterface()
        btnReadOneInput.Enabled = False
        btnRead8.Enabled = False


    End Sub
    Public Sub EnableInterface()
        btnReadOneInput.Enabled = True
        btnRead8.Enabled = True

    End Sub

    ''' <summary>
    ''' Untyped parameters and result. It is the same high-then-low combination as GetWord, applied
    ''' to bytes already read.
    ''' </summary>
    Function ConvertWord(ByVal MSB, ByVal LSB)
        Return (MSB * 256) + LSB
    End Function

    Private Sub frmAD8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs once per load, so the suffix is added a single time to the designer title.
        If UsingAPI Then
            Me.Text = Me.Text & " (API Mode)"
        End If


    End Sub

    ''' <summary>
    ''' Fills the four command display boxes. Every call on this form passes an empty Component and
    ''' leaves OneWay False.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, Optional ByVal OneWay As Boolean = False)

        If UsingAPI Then
            CMD_Description.Text = Description & "  Data Shown in API Format"
        Else
            CMD_Description.Text = Description
        End If

        ' When OneWay is True, the transmit box shows a fixed message instead of NCDLib's last
        ' transmit string.
        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If

        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component

    End Sub
    ''' <summary>
    ''' Any exception from Process.Start is swallowed, so a failed launch shows nothing to the user.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch Ex As Exception
        End Try

    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the quick start guide document through LinkTo.
        LinkTo("http://assets.example/QSG/AD8_Quick_Start_Guide.pdf")


    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' The button's own text holds the toggle state and switches the form between its tall
        ' (449) and short (319) heights.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = 449

        Else
            MORE.Text = "MORE"
            Me.Height = 319


        End If

    End Sub
End Class
