' Reads analog channels from up to three devices over the NCDLib link and shows each reading on
' one of 48 meter pairs. Readings come either one channel per request or as a block of sixteen
' channels per request, at 8-bit or 12-bit resolution. Each of the four button handlers disables
' the interface, sets up the meters, then repeats a pass over the devices ticked in MD0, MD1 and
' MD2 until chkLoop is cleared, and finally enables the interface again. Single-channel passes
' read through GetByte or GetWord, which add each received byte to Checksum, while block passes
' read raw arrays directly. Every reading ends in SetLevel, which places it on the meter numbered
' by device offset (0, 16 or 32) plus channel.
Imports System.Math
Imports ConfigurationUtility

Partial Public Class frmAD1216_Port2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows one reading. Item 0 to 47 selects meter AD(Item+1) and label ADT(Item+1). Level
    ''' becomes the meter value, and the label gets the level followed by the voltage Level times 5
    ''' / Divisor. An Item outside 0 to 47 matches no branch and changes nothing.
    ''' </summary>
    Public Sub SetLevel(ByVal Item As Integer, ByVal Level As Integer, ByVal Divisor As Integer)
        ' Yields to the message loop only at the first meter of each device block (0, 16, 32). The
        ' bulk-read handlers also yield once per pass, so a click on chkLoop gets through while
        ' the loop runs.
        If Item = 0 Or Item = 16 Or Item = 32 Then
            Application.DoEvents()
        End If
        If Item = 0 Then
            AD1.Value = Level
            ' Str puts a leading space before positive numbers and Mid keeps the first seven
            ' characters. So Level 128 with Divisor 255 gives 128 * 5 / 255 = 2.5098039…, and the
            ' label reads " 128  2.5098V". Level 0 gives " 0  0V".
            ADT1.Text = Str(AD1.Value) & " " & Mid(Str(AD1.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        ' Each following block repeats the same pattern for the next meter pair, so Item n always
        ' drives AD(n+1) and ADT(n+1).
        If Item = 1 Then
            AD2.Value = Level
            ADT2.Text = Str(AD2.Value) & " " & Mid(Str(AD2.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 2 Then
            AD3.Value = Level
            ADT3.Text = Str(AD3.Value) & " " & Mid(Str(AD3.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 3 Then
            AD4.Value = Level
            ADT4.Text = Str(AD4.Value) & " " & Mid(Str(AD4.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 4 Then
            AD5.Value = Level
            ADT5.Text = Str(AD5.Value) & " " & Mid(Str(AD5.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 5 Then
            AD6.Value = Level
            ADT6.Text = Str(AD6.Value) & " " & Mid(Str(AD6.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 6 Then
            AD7.Value = Level
            ADT7.Text = Str(AD7.Value) & " " & Mid(Str(AD7.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 7 Then
            AD8.Value = Level
            ADT8.Text = Str(AD8.Value) & " " & Mid(Str(AD8.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 8 Then
            AD9.Value = Level
            ADT9.Text = Str(AD9.Value) & " " & Mid(Str(AD9.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 9 Then
            AD10.Value = Level
            ADT10.Text = Str(AD10.Value) & " " & Mid(Str(AD10.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 10 Then
            AD11.Value = Level
            ADT11.Text = Str(AD11.Value) & " " & Mid(Str(AD11.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 11 Then
            AD12.Value = Level
            ADT12.Text = Str(AD12.Value) & " " & Mid(Str(AD12.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 12 Then
            AD13.Value = Level
            ADT13.Text = Str(AD13.Value) & " " & Mid(Str(AD13.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 13 Then
            AD14.Value = Level
            ADT14.Text = Str(AD14.Value) & " " & Mid(Str(AD14.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 14 Then
            AD15.Value = Level
            ADT15.Text = Str(AD15.Value) & " " & Mid(Str(AD15.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 15 Then
            AD16.Value = Level
            ADT16.Text = Str(AD16.Value) & " " & Mid(Str(AD16.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        ' Items 16 to 31 show the second device's channels, since the handlers add 16 to its
        ' channel number.
        If Item = 16 Then
            AD17.Value = Level
            ADT17.Text = Str(AD17.Value) & " " & Mid(Str(AD17.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 17 Then
            AD18.Value = Level
            ADT18.Text = Str(AD18.Value) & " " & Mid(Str(AD18.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 18 Then
            AD19.Value = Level
            ADT19.Text = Str(AD19.Value) & " " & Mid(Str(AD19.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 19 Then
            AD20.Value = Level
            ADT20.Text = Str(AD20.Value) & " " & Mid(Str(AD20.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 20 Then
            AD21.Value = Level
            ADT21.Text = Str(AD21.Value) & " " & Mid(Str(AD21.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 21 Then
            AD22.Value = Level
            ADT22.Text = Str(AD22.Value) & " " & Mid(Str(AD22.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 22 Then
            AD23.Value = Level
            ADT23.Text = Str(AD23.Value) & " " & Mid(Str(AD23.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 23 Then
            AD24.Value = Level
            ADT24.Text = Str(AD24.Value) & " " & Mid(Str(AD24.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 24 Then
            AD25.Value = Level
            ADT25.Text = Str(AD25.Value) & " " & Mid(Str(AD25.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 25 Then
            AD26.Value = Level
            ADT26.Text = Str(AD26.Value) & " " & Mid(Str(AD26.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 26 Then
            AD27.Value = Level
            ADT27.Text = Str(AD27.Value) & " " & Mid(Str(AD27.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 27 Then
            AD28.Value = Level
            ADT28.Text = Str(AD28.Value) & " " & Mid(Str(AD28.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 28 Then
            AD29.Value = Level
            ADT29.Text = Str(AD29.Value) & " " & Mid(Str(AD29.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 29 Then
            AD30.Value = Level
            ADT30.Text = Str(AD30.Value) & " " & Mid(Str(AD30.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 30 Then
            AD31.Value = Level
            ADT31.Text = Str(AD31.Value) & " " & Mid(Str(AD31.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 31 Then
            AD32.Value = Level
            ADT32.Text = Str(AD32.Value) & " " & Mid(Str(AD32.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        ' Items 32 to 47 show the third device's channels (channel plus 32).
        If Item = 32 Then
            AD33.Value = Level
            ADT33.Text = Str(AD33.Value) & " " & Mid(Str(AD33.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 33 Then
            AD34.Value = Level
            ADT34.Text = Str(AD34.Value) & " " & Mid(Str(AD34.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 34 Then
            AD35.Value = Level
            ADT35.Text = Str(AD35.Value) & " " & Mid(Str(AD35.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 35 Then
            AD36.Value = Level
            ADT36.Text = Str(AD36.Value) & " " & Mid(Str(AD36.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 36 Then
            AD37.Value = Level
            ADT37.Text = Str(AD37.Value) & " " & Mid(Str(AD37.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 37 Then
            AD38.Value = Level
            ADT38.Text = Str(AD38.Value) & " " & Mid(Str(AD38.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 38 Then
            AD39.Value = Level
            ADT39.Text = Str(AD39.Value) & " " & Mid(Str(AD39.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 39 Then
            AD40.Value = Level
            ADT40.Text = Str(AD40.Value) & " " & Mid(Str(AD40.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 40 Then
            AD41.Value = Level
            ADT41.Text = Str(AD41.Value) & " " & Mid(Str(AD41.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 41 Then
            AD42.Value = Level
            ADT42.Text = Str(AD42.Value) & " " & Mid(Str(AD42.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 42 Then
            AD43.Value = Level
            ADT43.Text = Str(AD43.Value) & " " & Mid(Str(AD43.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 43 Then
            AD44.Value = Level
            ADT44.Text = Str(AD44.Value) & " " & Mid(Str(AD44.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 44 Then
            AD45.Value = Level
            ADT45.Text = Str(AD45.Value) & " " & Mid(Str(AD45.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 45 Then
            AD46.Value = Level
            ADT46.Text = Str(AD46.Value) & " " & Mid(Str(AD46.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 46 Then
            AD47.Value = Level
            ADT47.Text = Str(AD47.Value) & " " & Mid(Str(AD47.Value * (5 / Divisor)), 1, 7) & "V"
        End If
        If Item = 47 Then
            AD48.Value = Level
            ADT48.Text = Str(AD48.Value) & " " & Mid(Str(AD48.Value * (5 / Divisor)), 1, 7) & "V"
        End If

    End Sub

    ''' <summary>
    ''' Reads one value through NCDLib, adds it as read to Checksum, and returns it with any
    ''' negative result raised to 0. The clamp changes only the returned value, not what Checksum
    ''' already received. It yields to the message loop after every read.
    ''' </summary>
    Public Function GetByte()
        GetByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Me.Checksum = Me.Checksum + GetByte
        If GetByte < 0 Then GetByte = 0
        Application.DoEvents()
    End Function

    ''' <summary>
    ''' Reads two bytes, low byte first, and returns MSB * 256 + LSB limited to 0 to 4095, adding
    ''' both bytes to Checksum. For example LSB 52 and MSB 3 give 820, while MSB 16 and LSB 0 give
    ''' 4096, which is returned as 4095. If the read returns Nothing, it returns 0 without touching
    ''' Checksum or yielding.
    ''' </summary>
    Public Function GetWord()
        Dim ReturnArray As Byte()
        ReturnArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        If Not ReturnArray Is Nothing Then
            Dim LSB As Integer = ReturnArray(0)
            Me.Checksum = Me.Checksum + LSB
            Dim MSB As Integer = ReturnArray(1)
            Me.Checksum = Me.Checksum + MSB
            GetWord = MSB * 256 + LSB
            If GetWord > 4095 Then
                GetWord = 4095
            End If
            If GetWord < 0 Then
                GetWord = 0
            End If
            Application.DoEvents()
        Else
            GetWord = 0
        End If
    End Function

    ''' <summary>
    ''' Combines a low and a high byte the same way GetWord does, so bytes 255 and 15 give 15 * 256
    ''' + 255 = 4095. Unlike GetWord, it neither limits the result nor adds to Checksum. The untyped
    ''' parameters are Object, so the arithmetic is late-bound.
    ''' </summary>
    Public Function ConvertWord(ByVal LSB, ByVal MSB)
        ConvertWord = MSB * 256 + LSB
    End Function
    ''' <summary>
    ''' Polls every channel of each ticked device one at a time as 8-bit readings. For each channel
    ''' it sends a four-byte request naming device and channel, takes the reply through GetByte, and
    ''' shows it on meter channel plus device offset, scaled by 255. The Do...Loop Until body runs
    ''' once before chkLoop is tested, so a click with chkLoop cleared still gives one full pass.
    ''' </summary>
    Private Sub BIT8A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8A.Click
        Dim Card As Byte
        Dim Chan As Integer

        ' DisableInterface runs before the meters are set up and the first request is sent.
        ' EnableInterface is reached only after the loop ends, so whatever it disables stays that
        ' way through every pass.
        DisableInterface()
        Setup8BitMeters()

        Do
            If MD0.Checked = True Then

                For Chan = 0 To 15
                    ' The second request byte is 192 plus Card, so this device is addressed with
                    ' 195, the second with 203 and the third with 208. The third byte is the
                    ' channel number 0 to 15.
                    Card = 3

                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), Chan, 2})
                    ' The reply is read straight after its request. SetLevel yields at channel 0
                    ' and GetByte yields after each read, so the form keeps handling messages
                    ' between channels.
                    SetLevel(Chan, GetByte(), 255)
                    CMD_Data("Read 8-Bit One Channel at a Time Device 1:", "", False)
                    Me.Refresh()
                Next
            End If

            If MD1.Checked = True Then
                For Chan = 0 To 15
                    Card = 11
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), Chan, 2})
                    ' Adding 16 moves the second device onto meters AD17 to AD32.
                    SetLevel(Chan + 16, GetByte(), 255)
                    CMD_Data("Read 8-Bit One Channel at a Time Device 2:", "", False)
                    Me.Refresh()
                Next
            End If

            If MD2.Checked = True Then
                For Chan = 0 To 15
                    Card = 16
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), Chan, 2})
                    SetLevel(Chan + 32, GetByte(), 255)
                    CMD_Data("Read 8-Bit One Channel at a Time Device 3:", "", False)
                    Me.Refresh()
                Next
            End If

            Me.Refresh()
            ' A final yield at the end of each pass lets a change to chkLoop, MD0, MD1 or MD2 take
            ' effect before the next pass picks its devices.
            Application.DoEvents()
        Loop Until chkLoop.Checked = False

        EnableInterface()
    End Sub

    ''' <summary>
    ''' Runs the same one-channel-at-a-time poll as BIT8A, but each reply is a two-byte word read
    ''' through GetWord. The devices are addressed with 192 plus 7, 15 and 17, so the request bytes
    ''' are 199, 207 and 209.
    ''' </summary>
    Private Sub BIT12A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12A.Click
        Dim Card As Integer
        Dim Chan As Integer

        DisableInterface()
        Setup12BitMeters()

        Do
            If MD0.Checked = True Then
                For Chan = 0 To 15
                    Card = 7
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), Chan, 2})
                    ' GetWord already limits the reading to 0 to 4095, or returns 0 on no reply,
                    ' so 4095 is the full-scale divisor.
                    SetLevel(Chan, GetWord(), 4095)
                    CMD_Data("Read 12-Bit One Channel at a Time Device 1:", "", False)
                    Me.Refresh()
                Next
            End If

            If MD1.Checked = True Then
                For Chan = 0 To 15
                    Card = 15
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), Chan, 2})
                    SetLevel(Chan + 16, GetWord(), 4095)
                    CMD_Data("Read 12-Bit One Channel at a Time Device 2:", "", False)
                    Me.Refresh()
                Next
            End If

            If MD2.Checked = True Then
                For Chan = 0 To 15
                    Card = 17
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), Chan, 2})
                    SetLevel(Chan + 32, GetWord(), 4095)
                    CMD_Data("Read 12-Bit One Channel at a Time Device 3:", "", False)
                    Me.Refresh()
                Next
            End If
            Me.Refresh()
            Application.DoEvents()
        Loop Until chkLoop.Checked = False

        EnableInterface()
    End Sub

    ''' <summary>
    ''' Reads all sixteen channels of each ticked device with one three-byte request (no channel
    ''' byte) and one 16-byte read, where byte n is channel n's 8-bit reading. These reads go
    ''' straight through NCDLib rather than GetByte, so Checksum is not changed here.
    ''' </summary>
    Private Sub BIT8B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8B.Click
        Dim Card As Byte
        Dim Chan As Integer
        Dim ReturnArray As Byte()
        DisableInterface()
        Setup8BitMeters()

        Do
            If MD0.Checked = True Then
                Card = 0

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), 2})

                ' The 16-byte block is taken straight after the request. If the read returns
                ' Nothing, that device's meters keep their previous values, though CMD_Data is
                ' still called.
                ReturnArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)

                CMD_Data("Read 8-Bit 16-Channels at a Time RAW Format Device 1:", "", False)
                If Not ReturnArray Is Nothing Then
                    For Chan = 0 To 15
                        ' ReturnArray(Chan) is a Byte from 0 to 255, which matches the 255
                        ' divisor, so byte 255 shows as 5V.
                        SetLevel(Chan, ReturnArray(Chan), 255)
                    Next
                End If
            End If

            If MD1.Checked = True Then
                Card = 1
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), 2})
                ReturnArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)

                CMD_Data("Read 8-Bit 16-Channels at a Time RAW Format Device 2:", "", False)
                If Not ReturnArray Is Nothing Then
                    For Chan = 0 To 15
                        SetLevel(Chan + 16, ReturnArray(Chan), 255)
                    Next
                End If
            End If

            If MD2.Checked = True Then
                Card = 2

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), 2})
                ReturnArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)


                CMD_Data("Read 8-Bit 16-Channels at a Time RAW Format Device 3:", "", False)
                If Not ReturnArray Is Nothing Then
                    For Chan = 0 To 15
                        SetLevel(Chan + 32, ReturnArray(Chan), 255)
                    Next
                End If
            End If
            Me.Refresh()
            Application.DoEvents()
        Loop Until chkLoop.Checked = False

        EnableInterface()
    End Sub

    ''' <summary>
    ''' Block read for 12-bit readings: one three-byte request per ticked device, addressed with 192
    ''' plus 4, 5 or 6, answered by 32 bytes holding sixteen low-byte, high-byte pairs. Like BIT8B,
    ''' it bypasses GetByte, GetWord and Checksum.
    ''' </summary>
    Private Sub BIT12B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12B.Click
        Dim Card As Byte
        Dim ReturnArray As Byte()
        DisableInterface()
        Setup12BitMeters()

        Do
            If MD0.Checked = True Then
                Card = 4

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), 2})
                ' Thirty-two bytes are requested because each channel takes two.
                ReturnArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

                CMD_Data("Read 12-Bit 16-Channels at a Time RAW Format Device 1:", "", False)
                If Not ReturnArray Is Nothing Then
                    ' MeterNo is re-initialised each time the block runs, so every pass starts
                    ' again at the device's first meter.
                    Dim MeterNo As Integer = 0
                    Dim ArrayNo As Integer
                    ' ArrayNo steps 0, 2, … 30 while MeterNo counts 0 to 15, so bytes 6 and 7
                    ' become channel 3. With those bytes at 0 and 8, that reading is 8 * 256 + 0 =
                    ' 2048, shown as " 2048  2.5006V".
                    For ArrayNo = 0 To 31 Step 2
                        SetLevel(MeterNo, ConvertWord(ReturnArray(ArrayNo), ReturnArray(ArrayNo + 1)), 4095)
                        MeterNo = MeterNo + 1
                    Next
                End If
            End If

            If MD1.Checked = True Then
                Card = 5
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), 2})
                ReturnArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

                CMD_Data("Read 12-Bit 16-Channels at a Time RAW Format Device 2:", "", False)
                If Not ReturnArray Is Nothing Then
                    Dim MeterNo As Integer = 0
                    Dim ArrayNo As Integer
                    For ArrayNo = 0 To 31 Step 2
                        SetLevel(MeterNo + 16, ConvertWord(ReturnArray(ArrayNo), ReturnArray(ArrayNo + 1)), 4095)
                        MeterNo = MeterNo + 1
                    Next
                End If
            End If

            If MD2.Checked = True Then
                Card = 6

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, (192 + Card), 2})
                ReturnArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

                CMD_Data("Read 12-Bit 16-Channels at a Time RAW Format Device 3:", "", False)
                If Not ReturnArray Is Nothing Then
                    Dim MeterNo As Integer = 0
                    Dim ArrayNo As Integer
                    For ArrayNo = 0 To 31 Step 2
                        SetLevel(MeterNo + 32, ConvertWord(ReturnArray(ArrayNo), ReturnArray(ArrayNo + 1)), 4095)
                        MeterNo = MeterNo + 1
                    Next
                End If
            End If
            Me.Refresh()
            Application.DoEvents()
        Loop Until chkLoop.Checked = False

        ' Reached only once chkLoop is found cleared at the end of a pass.
        EnableInterface()
    End Sub

End Class
