' Reads eight analog input channels from a device through NCDLib and shows each reading as a raw
' count and a voltage on the form. Each button handler calls DisableInterface, sends two-byte
' commands with WriteBytesAPI, and reads the reply either per channel (through GetByte or GetWord)
' or for all channels at once (through ReadBytesAPI). The handlers then store the counts in AD1 to
' AD8 and call RefreshText. The BIT8 check state picks between the 8-bit and 10-bit commands, and
' RefreshText uses BIT8 or BIT10 for scaling. While chkLoop is checked, each handler repeats its
' reads, and all calls share the NCDComponent1 and UsingAPI connection settings.
Imports System.Security.Cryptography
Imports NCD
Imports System.ComponentModel
Imports System.Drawing.Font
Imports System.Math
Imports ConfigurationUtility.NCDLib


Partial Public Class frmDataCollector
    Inherits System.Windows.Forms.Form

#Region "Analog"
    ''' <summary>
    ''' Reads the channels one at a time, each with its own command: 8-bit commands run from
    ''' &amp;H96 for channel 1 up by one per channel to &amp;H9D. Every write must be followed by
    ''' its read, because each read takes the reply to the command just sent.
    ''' </summary>
    Private Sub btnReadOneInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadOneInput.Click

        DisableInterface()

        If BIT8.Checked Then
            ' Do...Loop While runs the reads at least once. chkLoop is tested only after
            ' RefreshText, whose DoEvents lets a click that unchecks it take effect.
            Do
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H96})
                AD1.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 1:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H97})
                AD2.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 2:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H98})
                AD3.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 3:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H99})
                AD4.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 4:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9A})
                AD5.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 5:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9B})
                AD6.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 6:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9C})
                AD7.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 7:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9D})
                AD8.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 8:", "", False)

                ' The labels are redrawn once per pass, after all eight channels have been read.
                RefreshText()

            Loop While chkLoop.Checked
        Else
            Do

                ' The 10-bit commands run from &H9E for channel 1 to &HA5 for channel 8, and each
                ' reply is two bytes, which GetWord consumes.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9E})
                AD1.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 1:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9F})
                AD2.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 2:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA0})
                AD3.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 3:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA1})
                AD4.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 4:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA2})
                AD5.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 5:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA3})
                AD6.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 6:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA4})
                AD7.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 7:", "", False)

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA5})
                AD8.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 8:", "", False)

                RefreshText()

            Loop While chkLoop.Checked
        End If


        EnableInterface()


    End Sub

    ''' <summary>
    ''' NV is the full-scale count, 255 for 8-bit or 1023 for 10-bit, and the voltage is count * 5 /
    ''' NV. For example, 512 in 10-bit mode gives 2.502443..., and Str of that has a leading space,
    ''' so Mid(..., 1, 7) keeps " 2.5024".
    ''' </summary>
    Public Sub RefreshText()
        Dim NV As Integer
        If BIT8.Checked Then
            NV = 255
        End If
        If BIT10.Checked Then
            NV = 1023
        End If
        ADT1.Text = Str(AD1.Value) + " " + Mid(Str(AD1.Value * (5 / NV)), 1, 7) + "V"
        ADT2.Text = Str(AD2.Value) + " " + Mid(Str(AD2.Value * (5 / NV)), 1, 7) + "V"
        ADT3.Text = Str(AD3.Value) + " " + Mid(Str(AD3.Value * (5 / NV)), 1, 7) + "V"
        ADT4.Text = Str(AD4.Value) + " " + Mid(Str(AD4.Value * (5 / NV)), 1, 7) + "V"
        ADT5.Text = Str(AD5.Value) + " " + Mid(Str(AD5.Value * (5 / NV)), 1, 7) + "V"
        ADT6.Text = Str(AD6.Value) + " " + Mid(Str(AD6.Value * (5 / NV)), 1, 7) + "V"
        ADT7.Text = Str(AD7.Value) + " " + Mid(Str(AD7.Value * (5 / NV)), 1, 7) + "V"
        ADT8.Text = Str(AD8.Value) + " " + Mid(Str(AD8.Value * (5 / NV)), 1, 7) + "V"


        ' Refresh repaints at once, and DoEvents processes pending messages so the form keeps
        ' responding during the button loops and chkLoop can be cleared.
        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Reads all eight channels with a single command. In 8-bit mode &amp;HA6 is answered by 8
    ''' bytes, one per channel; in 10-bit mode &amp;HA7 is answered by 16 bytes, two per channel.
    ''' </summary>
    Private Sub btnRead8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead8.Click
        DisableInterface()

        If BIT8.Checked Then
            ' The Maximum values are set before any Value is assigned, so a 10-bit count up to
            ' 1023 fits the control.
            AD1.Maximum = 255
            AD2.Maximum = 255
            AD3.Maximum = 255
            AD4.Maximum = 255
            AD5.Maximum = 255
            AD6.Maximum = 255
            AD7.Maximum = 255
            AD8.Maximum = 255

            Dim btReturn8 As Byte()
            Do
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA6})
                btReturn8 = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
                CMD_Data("Read 8-Bit 8-Channels at a Time:", "", False)


                ' When the read returns Nothing, the controls keep their previous values, and
                ' RefreshText shows those again.
                If btReturn8 IsNot Nothing Then
                    AD1.Value = btReturn8(0)
                    AD2.Value = btReturn8(1)
                    AD3.Value = btReturn8(2)
                    AD4.Value = btReturn8(3)
                    AD5.Value = btReturn8(4)
                    AD6.Value = btReturn8(5)
                    AD7.Value = btReturn8(6)
                    AD8.Value = btReturn8(7)
                End If

                RefreshText()
            Loop While (chkLoop.Checked)

        Else

            AD1.Maximum = 1023
            AD2.Maximum = 1023
            AD3.Maximum = 1023
            AD4.Maximum = 1023
            AD5.Maximum = 1023
            AD6.Maximum = 1023
            AD7.Maximum = 1023
            AD8.Maximum = 1023

            Dim btReturn As Byte()
            Do
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA7})
                ' The reply is taken as one block of 16 bytes, so the byte offsets below depend on
                ' the device sending the channels in order.
                btReturn = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 10-Bit 8-Channels at a Time:", "", False)

                If btReturn IsNot Nothing Then
                    ' Each consecutive byte pair, in received order, goes to ConvertWord: bytes 0
                    ' and 1 for channel 1, up to bytes 14 and 15 for channel 8.
                    AD1.Value = ConvertWord(btReturn(0), btReturn(1))
                    AD2.Value = ConvertWord(btReturn(2), btReturn(3))
                    AD3.Value = ConvertWord(btReturn(4), btReturn(5))
                    AD4.Value = ConvertWord(btReturn(6), btReturn(7))
                    AD5.Value = ConvertWord(btReturn(8), btReturn(9))
                    AD6.Value = ConvertWord(btReturn(10), btReturn(11))
                    AD7.Value = ConvertWord(btReturn(12), btReturn(13))
                    AD8.Value = ConvertWord(btReturn(14), btReturn(15))
                End If

                RefreshText()

            Loop While (chkLoop.Checked)

        End If
        EnableInterface()
    End Sub
    ''' <summary>
    ''' Reads the single reply byte for a per-channel 8-bit command. btIn is untyped, so the value
    ''' is late bound, and a negative result from ReadByteAPI becomes 0.
    ''' </summary>
    Function GetByte()
        Dim btIn
        btIn = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If btIn < 0 Then btIn = 0
        Return btIn
    End Function

    ''' <summary>
    ''' Reads the two-byte reply for a per-channel 10-bit command. The first byte is the high byte,
    ''' so the bytes 3 and 255 give 3 * 256 + 255 = 1023. If the read returns Nothing, the result
    ''' stays 0.
    ''' </summary>
    Function GetWord()

        Dim word
        Dim btLowByte As Integer
        Dim btHighByte As Integer

        Dim btReturn As Byte()
        btReturn = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)

        word = 0
        If btReturn IsNot Nothing Then
            btHighByte = btReturn(0)
            btLowByte = btReturn(1)
            word = btHighByte * 256 + btLowByte
        End If

        If word < 0 Then word = 0

        Return word

    End Function

    ''' <summary>
    ''' Reads only channel 1, with the same commands as the first step of btnReadOneInput. Only AD1
    ''' changes, but RefreshText still rewrites all eight labels from their current values.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DisableInterface()



        If BIT8.Checked Then

            Do

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H96})
                AD1.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 1:", "", False)

                RefreshText()

            Loop While chkLoop.Checked
        Else

            Do

                ' &H9E is the 10-bit command for channel 1, and GetWord reads its two-byte reply.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9E})
                AD1.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 1:", "", False)

                RefreshText()

            Loop While chkLoop.Checked

        End If

        ' EnableInterface runs only after the loop ends, that is, once chkLoop is unchecked or was
        ' never checked.
        EnableInterface()

    End Sub

#End Region
End Class
