' Reads analog channels from a device through the NCDComponent1 link and shows each reading on one
' of 48 meters, with a label giving the raw count and a 0–5 V equivalent. Four click handlers
' cover 8-bit and 12-bit readings. Each reads in one of two ways: per channel, by sending a
' three-byte command and reading that channel's reply, or per group, by sending one command and
' reading all 16 channels as a block. Every handler disables the interface and sets each meter's
' Maximum to 255 or 4095. It then scans groups 0, 1 and 2 (meters 1–16, 17–32, 33–48) as chosen by
' MD0–MD2, repeats while chkLoop is ticked, and re-enables the interface. GetByte and GetWord add
' what they read to the shared Checksum; the block reads do not.
Imports ConfigurationUtility.NCDLib
Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets each meter's top to 255 so a full-scale 8-bit reading fills it; both 8-bit handlers
    ''' call this before their first SetLevel so that every byte value fits the range.
    ''' </summary>
    Public Sub Setup8BitMeters()
        AD1.Maximum = 255 : AD2.Maximum = 255 : AD3.Maximum = 255 : AD4.Maximum = 255
        AD5.Maximum = 255 : AD6.Maximum = 255 : AD7.Maximum = 255 : AD8.Maximum = 255
        AD9.Maximum = 255 : AD10.Maximum = 255 : AD11.Maximum = 255 : AD12.Maximum = 255
        AD13.Maximum = 255 : AD14.Maximum = 255 : AD15.Maximum = 255 : AD16.Maximum = 255
        AD17.Maximum = 255 : AD18.Maximum = 255 : AD19.Maximum = 255 : AD20.Maximum = 255
        AD21.Maximum = 255 : AD22.Maximum = 255 : AD23.Maximum = 255 : AD24.Maximum = 255
        AD25.Maximum = 255 : AD26.Maximum = 255 : AD27.Maximum = 255 : AD28.Maximum = 255
        AD29.Maximum = 255 : AD30.Maximum = 255 : AD31.Maximum = 255 : AD32.Maximum = 255
        AD33.Maximum = 255 : AD34.Maximum = 255 : AD35.Maximum = 255 : AD36.Maximum = 255
        AD37.Maximum = 255 : AD38.Maximum = 255 : AD39.Maximum = 255 : AD40.Maximum = 255
        AD41.Maximum = 255 : AD42.Maximum = 255 : AD43.Maximum = 255 : AD44.Maximum = 255
        AD45.Maximum = 255 : AD46.Maximum = 255 : AD47.Maximum = 255 : AD48.Maximum = 255
    End Sub

    ''' <summary>
    ''' Sets each meter's top to 4095 for 12-bit readings; both 12-bit handlers call this before
    ''' reading, so a meter left at 255 never receives a value above its range.
    ''' </summary>
    Public Sub Setup12BitMeters()
        AD1.Maximum = 4095 : AD2.Maximum = 4095 : AD3.Maximum = 4095 : AD4.Maximum = 4095
        AD5.Maximum = 4095 : AD6.Maximum = 4095 : AD7.Maximum = 4095 : AD8.Maximum = 4095
        AD9.Maximum = 4095 : AD10.Maximum = 4095 : AD11.Maximum = 4095 : AD12.Maximum = 4095
        AD13.Maximum = 4095 : AD14.Maximum = 4095 : AD15.Maximum = 4095 : AD16.Maximum = 4095
        AD17.Maximum = 4095 : AD18.Maximum = 4095 : AD19.Maximum = 4095 : AD20.Maximum = 4095
        AD21.Maximum = 4095 : AD22.Maximum = 4095 : AD23.Maximum = 4095 : AD24.Maximum = 4095
        AD25.Maximum = 4095 : AD26.Maximum = 4095 : AD27.Maximum = 4095 : AD28.Maximum = 4095
        AD29.Maximum = 4095 : AD30.Maximum = 4095 : AD31.Maximum = 4095 : AD32.Maximum = 4095
        AD33.Maximum = 4095 : AD34.Maximum = 4095 : AD35.Maximum = 4095 : AD36.Maximum = 4095
        AD37.Maximum = 4095 : AD38.Maximum = 4095 : AD39.Maximum = 4095 : AD40.Maximum = 4095
        AD41.Maximum = 4095 : AD42.Maximum = 4095 : AD43.Maximum = 4095 : AD44.Maximum = 4095
        AD45.Maximum = 4095 : AD46.Maximum = 4095 : AD47.Maximum = 4095 : AD48.Maximum = 4095
    End Sub

    ''' <summary>
    ''' Item is zero-based: 0–47 selects meter AD(Item+1) and its label ADT(Item+1), and any other
    ''' Item changes nothing. The label shows the count and Value*5/Divisor, cut to seven characters
    ''' by Mid. Str puts a leading space on non-negative numbers, and that space counts toward the
    ''' seven. Example: Level 2048 and Divisor 4095 give 2.5006105…, so the label reads " 2048
    ''' 2.5006V".
    ''' </summary>
    Public Sub SetLevel(ByVal Item As Integer, ByVal Level As Integer, ByVal Divisor As Integer)
        ' Divisor is 255 for 8-bit readings and 4095 for 12-bit readings, so a full-scale count
        ' shows 5V. Level 128 with Divisor 255 gives 2.5098039…, shown as " 2.5098".
        If Item = 0 Then AD1.Value = Level : ADT1.Text = Str(AD1.Value) & " " & Mid(Str(AD1.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 1 Then AD2.Value = Level : ADT2.Text = Str(AD2.Value) & " " & Mid(Str(AD2.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 2 Then AD3.Value = Level : ADT3.Text = Str(AD3.Value) & " " & Mid(Str(AD3.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 3 Then AD4.Value = Level : ADT4.Text = Str(AD4.Value) & " " & Mid(Str(AD4.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 4 Then AD5.Value = Level : ADT5.Text = Str(AD5.Value) & " " & Mid(Str(AD5.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 5 Then AD6.Value = Level : ADT6.Text = Str(AD6.Value) & " " & Mid(Str(AD6.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 6 Then AD7.Value = Level : ADT7.Text = Str(AD7.Value) & " " & Mid(Str(AD7.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 7 Then AD8.Value = Level : ADT8.Text = Str(AD8.Value) & " " & Mid(Str(AD8.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 8 Then AD9.Value = Level : ADT9.Text = Str(AD9.Value) & " " & Mid(Str(AD9.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 9 Then AD10.Value = Level : ADT10.Text = Str(AD10.Value) & " " & Mid(Str(AD10.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 10 Then AD11.Value = Level : ADT11.Text = Str(AD11.Value) & " " & Mid(Str(AD11.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 11 Then AD12.Value = Level : ADT12.Text = Str(AD12.Value) & " " & Mid(Str(AD12.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 12 Then AD13.Value = Level : ADT13.Text = Str(AD13.Value) & " " & Mid(Str(AD13.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 13 Then AD14.Value = Level : ADT14.Text = Str(AD14.Value) & " " & Mid(Str(AD14.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 14 Then AD15.Value = Level : ADT15.Text = Str(AD15.Value) & " " & Mid(Str(AD15.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 15 Then AD16.Value = Level : ADT16.Text = Str(AD16.Value) & " " & Mid(Str(AD16.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 16 Then AD17.Value = Level : ADT17.Text = Str(AD17.Value) & " " & Mid(Str(AD17.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 17 Then AD18.Value = Level : ADT18.Text = Str(AD18.Value) & " " & Mid(Str(AD18.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 18 Then AD19.Value = Level : ADT19.Text = Str(AD19.Value) & " " & Mid(Str(AD19.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 19 Then AD20.Value = Level : ADT20.Text = Str(AD20.Value) & " " & Mid(Str(AD20.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 20 Then AD21.Value = Level : ADT21.Text = Str(AD21.Value) & " " & Mid(Str(AD21.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 21 Then AD22.Value = Level : ADT22.Text = Str(AD22.Value) & " " & Mid(Str(AD22.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 22 Then AD23.Value = Level : ADT23.Text = Str(AD23.Value) & " " & Mid(Str(AD23.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 23 Then AD24.Value = Level : ADT24.Text = Str(AD24.Value) & " " & Mid(Str(AD24.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 24 Then AD25.Value = Level : ADT25.Text = Str(AD25.Value) & " " & Mid(Str(AD25.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 25 Then AD26.Value = Level : ADT26.Text = Str(AD26.Value) & " " & Mid(Str(AD26.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 26 Then AD27.Value = Level : ADT27.Text = Str(AD27.Value) & " " & Mid(Str(AD27.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 27 Then AD28.Value = Level : ADT28.Text = Str(AD28.Value) & " " & Mid(Str(AD28.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 28 Then AD29.Value = Level : ADT29.Text = Str(AD29.Value) & " " & Mid(Str(AD29.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 29 Then AD30.Value = Level : ADT30.Text = Str(AD30.Value) & " " & Mid(Str(AD30.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 30 Then AD31.Value = Level : ADT31.Text = Str(AD31.Value) & " " & Mid(Str(AD31.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 31 Then AD32.Value = Level : ADT32.Text = Str(AD32.Value) & " " & Mid(Str(AD32.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 32 Then AD33.Value = Level : ADT33.Text = Str(AD33.Value) & " " & Mid(Str(AD33.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 33 Then AD34.Value = Level : ADT34.Text = Str(AD34.Value) & " " & Mid(Str(AD34.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 34 Then AD35.Value = Level : ADT35.Text = Str(AD35.Value) & " " & Mid(Str(AD35.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 35 Then AD36.Value = Level : ADT36.Text = Str(AD36.Value) & " " & Mid(Str(AD36.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 36 Then AD37.Value = Level : ADT37.Text = Str(AD37.Value) & " " & Mid(Str(AD37.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 37 Then AD38.Value = Level : ADT38.Text = Str(AD38.Value) & " " & Mid(Str(AD38.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 38 Then AD39.Value = Level : ADT39.Text = Str(AD39.Value) & " " & Mid(Str(AD39.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 39 Then AD40.Value = Level : ADT40.Text = Str(AD40.Value) & " " & Mid(Str(AD40.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 40 Then AD41.Value = Level : ADT41.Text = Str(AD41.Value) & " " & Mid(Str(AD41.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 41 Then AD42.Value = Level : ADT42.Text = Str(AD42.Value) & " " & Mid(Str(AD42.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 42 Then AD43.Value = Level : ADT43.Text = Str(AD43.Value) & " " & Mid(Str(AD43.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 43 Then AD44.Value = Level : ADT44.Text = Str(AD44.Value) & " " & Mid(Str(AD44.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 44 Then AD45.Value = Level : ADT45.Text = Str(AD45.Value) & " " & Mid(Str(AD45.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 45 Then AD46.Value = Level : ADT46.Text = Str(AD46.Value) & " " & Mid(Str(AD46.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 46 Then AD47.Value = Level : ADT47.Text = Str(AD47.Value) & " " & Mid(Str(AD47.Value * (5 / Divisor)), 1, 7) & "V"
        If Item = 47 Then AD48.Value = Level : ADT48.Text = Str(AD48.Value) & " " & Mid(Str(AD48.Value * (5 / Divisor)), 1, 7) & "V"
    End Sub

    ''' <summary>
    ''' Reads one value through ReadByteAPI and returns it as Object, since there is no As clause.
    ''' Checksum receives the raw value, even a negative one, before the result is floored at 0.
    ''' DoEvents lets the form repaint and handle clicks between reads, which the scan loops rely
    ''' on.
    ''' </summary>
    Public Function GetByte()
        GetByte = ReadByteAPI(NCDComponent1, UsingAPI)
        Checksum += GetByte
        If GetByte < 0 Then GetByte = 0
        Application.DoEvents()
    End Function

    ''' <summary>
    ''' Reads two bytes, low byte first, and combines them into one 12-bit value. For example, lsb
    ''' 255 and msb 15 give 15*256+255 = 4095. Both bytes are added to Checksum. Returns 0 when the
    ''' read returned Nothing.
    ''' </summary>
    Public Function GetWord()
        Dim lsb, msb As Integer
        Dim Data() As Byte
        ' Both bytes come from a single two-byte read, low byte first, matching the order in which
        ' the device sends the per-channel 12-bit reply.
        Data = ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        If Data IsNot Nothing Then
            lsb = Data(0)
            Checksum += lsb
            msb = Data(1)
            Checksum += msb
            GetWord = (msb * 256) + lsb
            ' Caps the result at 4095, the 12-bit meters' Maximum. For example, msb 16 and lsb 0
            ' would give 4096 and are returned as 4095.
            If GetWord > 4095 Then GetWord = 4095
            If GetWord < 0 Then GetWord = 0
            Application.DoEvents()
        Else
            GetWord = 0
        End If
    End Function

    ''' <summary>
    ''' Joins a low and a high byte into one value without clamping and without touching Checksum;
    ''' BIT12B uses it on pairs from its block read. For example, LSB 52 and MSB 10 give 10*256+52 =
    ''' 2612. The parameters are untyped, so the arithmetic is late-bound.
    ''' </summary>
    Public Function ConvertWord(ByVal LSB, ByVal MSB)
        ConvertWord = (MSB * 256) + LSB
    End Function

    ''' <summary>
    ''' Per-channel 8-bit scan. For each channel it sends 0xFE, a group command byte and the channel
    ''' number, then reads one reply byte through GetByte before moving on. The write has to come
    ''' before the read so that the reply belongs to that channel.
    ''' </summary>
    Private Sub BIT8A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8A.Click
        Dim I As Integer
        Dim mCmd As Byte

        DisableInterface()
        Setup8BitMeters()

Repeat1:
        If MD0.Checked Then
            For I = 0 To 15
                'Set DIO Module to Group 0 mode
                mCmd = 3

                ' 0xC0 + 3 gives command 0xC3. The third byte, I, selects channel 0–15 within the
                ' group.
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd, I)

                ' GetByte is called while the arguments are evaluated, so each channel's byte is
                ' read and added to Checksum before its meter is set.
                SetLevel(I, GetByte, 255)
                Me.Refresh()
            Next
        End If

        If MD1.Checked Then
            For I = 0 To 15

                'Set DIO Module to Group 1 mode
                mCmd = 11

                ' 0xC0 + 11 gives 0xCB. Replies go to meters 17–32 through the I + 16 offset.
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd, I)

                SetLevel(I + 16, GetByte, 255)
                Me.Refresh()
            Next
        End If

        If MD2.Checked Then
            For I = 0 To 15

                'Set DIO Module to Group 2 mode
                mCmd = 16

                ' 0xC0 + 16 gives 0xD0. Replies go to meters 33–48 through the I + 32 offset.
                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd, I)

                SetLevel(I + 32, GetByte, 255)
                Me.Refresh()
            Next
        End If

        'Loop until out of the FOR loop
        Application.DoEvents()
        ' The DoEvents call just above gives the user a chance to untick chkLoop. While it stays
        ' ticked, the whole scan restarts and the handler does not return, so EnableInterface runs
        ' only after looping stops.
        If chkLoop.Checked Then GoTo Repeat1

        EnableInterface()

    End Sub

    ''' <summary>
    ''' 12-bit version of BIT8A with the same command-then-reply order per channel. Each reply is
    ''' two bytes read by GetWord and scaled against 4095. The command bytes are 0xC7, 0xCF and 0xD1
    ''' for groups 0, 1 and 2.
    ''' </summary>
    Private Sub BIT12A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12A.Click
        Dim I As Integer
        Dim mCmd As Integer

        DisableInterface()
        Setup12BitMeters()

Repeat1:
        If MD0.Checked Then
            For I = 0 To 15
                'Set DIO Module to Group 0 mode
                mCmd = 7

                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd, I)

                ' GetWord has already clamped the value to 0–4095, so it fits the Maximum set by
                ' Setup12BitMeters.
                SetLevel(I, GetWord, 4095)
                Me.Refresh()
            Next
        End If

        If MD1.Checked Then
            For I = 0 To 15
                'Set DIO Module to Group 1 mode
                mCmd = 15

                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd, I)

                SetLevel(I + 16, GetWord, 4095)
                Me.Refresh()
            Next
        End If

        If MD2.Checked Then
            For I = 0 To 15
                'Set DIO Module to Group 2 mode
                mCmd = 17

                WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd, I)

                SetLevel(I + 32, GetWord, 4095)
                Me.Refresh()
            Next
        End If

        'Loop until out of the FOR loop
        Application.DoEvents()
        ' Same looping rule as the 8-bit handler: the scan repeats until chkLoop is unticked, and
        ' only then is the interface re-enabled.
        If chkLoop.Checked Then GoTo Repeat1

        EnableInterface()

    End Sub

    ''' <summary>
    ''' Block 8-bit scan. Each checked group gets one two-byte command with no channel byte (0xC0,
    ''' 0xC1 or 0xC2) and is answered by 16 bytes, one per channel in order. If the read returns
    ''' Nothing, that group's meters keep their previous values. These bytes bypass GetByte, so
    ''' Checksum is unchanged.
    ''' </summary>
    Private Sub BIT8B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8B.Click
        Dim I As Integer
        Dim mCmd As Byte

        Dim Data1() As Byte
        Dim Data2() As Byte
        Dim Data3() As Byte

        DisableInterface()
        Setup8BitMeters()

Repeat1:
        If MD0.Checked Then
            mCmd = 0

            'Set DIO Module to Group 0 mode
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd)

            Data1 = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
            If Data1 IsNot Nothing Then
                For I = 0 To 15
                    SetLevel(I, Data1(I), 255)
                Next
            End If
        End If

        If MD1.Checked Then
            mCmd = 1

            'Set DIO Module to Group 1 mode
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd)

            Data2 = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
            If Data2 IsNot Nothing Then
                For I = 0 To 15
                    SetLevel(I + 16, Data2(I), 255)
                Next
            End If
        End If

        If MD2.Checked Then
            mCmd = 2

            'Set DIO Module to Group 2 mode
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd)

            Data3 = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
            If Data3 IsNot Nothing Then
                For I = 0 To 15
                    SetLevel(I + 32, Data3(I), 255)
                Next
            End If
        End If

        ' The form is redrawn once per pass, after all groups are read, rather than after each
        ' channel as in the per-channel handlers.
        Me.Refresh()

        'Loop until out of the FOR loop
        Application.DoEvents()
        If chkLoop.Checked Then GoTo Repeat1

        EnableInterface()

    End Sub

    ''' <summary>
    ''' Block 12-bit scan. The commands 0xC4, 0xC5 and 0xC6 are each answered by 32 bytes, which are
    ''' 16 low/high pairs. Pairs are joined by ConvertWord, so unlike GetWord there is no cap at
    ''' 4095 and no Checksum update. A Nothing reply leaves that group unchanged.
    ''' </summary>
    Private Sub BIT12B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12B.Click
        Dim I, Index As Integer, mCmd As Byte
        Dim Data1() As Byte
        Dim Data2() As Byte
        Dim Data3() As Byte

        DisableInterface()
        Setup12BitMeters()

Repeat1:
        If MD0.Checked Then
            mCmd = 4

            'Set DIO Module to Group 0 mode
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd)

            Data1 = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            If Data1 IsNot Nothing Then
                I = 0
                For Index = 0 To 31 Step 2
                    SetLevel(I, ConvertWord(Data1(Index), Data1(Index + 1)), 4095)
                    I = I + 1
                Next
            End If
        End If

        If MD1.Checked Then
            mCmd = 5

            'Set DIO Module to Group 1 mode
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd)

            Data2 = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            If Data2 IsNot Nothing Then
                I = 0
                For Index = 0 To 31 Step 2
                    ' Same pairing as group 0; the I + 16 offset places the results on meters
                    ' 17–32.
                    SetLevel(I + 16, ConvertWord(Data2(Index), Data2(Index + 1)), 4095)
                    I = I + 1
                Next
            End If
        End If

        If MD2.Checked Then
            mCmd = 6

            'Set DIO Module to Group 2 mode
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HC0 + mCmd)

            Data3 = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            If Data3 IsNot Nothing Then
                I = 0
                For Index = 0 To 31 Step 2
                    ' The I + 32 offset places the results on meters 33–48.
                    SetLevel(I + 32, ConvertWord(Data3(Index), Data3(Index + 1)), 4095)
                    I = I + 1
                Next
            End If
        End If

        Me.Refresh()

        'Loop until out of the FOR loop
        Application.DoEvents()
        ' Loops like the other handlers; EnableInterface below runs only once chkLoop is unticked.
        If chkLoop.Checked Then GoTo Repeat1

        EnableInterface()
    End Sub

End Class
