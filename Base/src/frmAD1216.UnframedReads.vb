' Reads analog levels from up to three 16-channel devices through the NCDLib API and shows each
' one on the form as a raw count and a voltage. Each of the four button handlers disables the
' interface and scales the meters for 8-bit or 12-bit readings. It then sends a command starting
' with &HFE to every device whose MD0, MD1 or MD2 box is checked, and reads the reply. The
' single-channel handlers read replies through GetByte or GetWord, which also add the received
' bytes to the shared Checksum. The 16-channel handlers read one block per device and decode it in
' place. Every path ends in SetLevel, which maps a channel to one of 48 meter and label pairs;
' handlers repeat while chkLoop stays checked, then re-enable the interface.
Imports System.IO.Ports
Imports ConfigurationUtility


Partial Public Class frmAD1216
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Item is a flat index across all three devices: 0-15 is device 1, 16-31 is device 2 and 32-47
    ''' is device 3, matching the +16 and +32 offsets the handlers add. Any Item outside 0-47
    ''' matches no branch and changes nothing. Divisor is the full-scale count (255 or 4095), so
    ''' Level/Divisor of 5 V gives the voltage.
    ''' </summary>
    Sub SetLevel(ByVal Item As Integer, ByVal Level As Integer, ByVal Divisor As Integer)
        Dim strData As String
        Dim dblvOltage As Double

        ' Yields to the message loop only when a new device block starts, not on every channel.
        ' This keeps the form responsive during long polls without pumping messages 48 times per
        ' pass.
        If Item = 0 Or Item = 16 Or Item = 32 Then Application.DoEvents()
        If Item = 0 Then 'Device 1
            AD1.Value = Level
            ' The voltage is computed from the meter's Value after assignment, not from Level, so
            ' the label always agrees with what the meter holds. For example, Level 128 with
            ' Divisor 255 gives 128 * 5 / 255 = 2.50980392...
            dblvOltage = AD1.Value * (5.0 / Divisor)
            ' Str puts a leading space before positive numbers, and Mid keeps the first 7
            ' characters of that text including the space. So 2.50980392... becomes " 2.5098", and
            ' the label reads " 128  2.5098V". Every branch below builds its text the same way.
            strData = Str(AD1.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT1.Text = strData
        End If
        If Item = 1 Then
            AD2.Value = Level
            dblvOltage = AD2.Value * (5.0 / Divisor)
            strData = Str(AD2.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT2.Text = strData
        End If
        If Item = 2 Then
            AD3.Value = Level
            dblvOltage = AD3.Value * (5.0 / Divisor)
            strData = Str(AD3.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT3.Text = strData
        End If
        If Item = 3 Then
            AD4.Value = Level
            dblvOltage = AD4.Value * (5.0 / Divisor)
            strData = Str(AD4.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT4.Text = strData
        End If
        If Item = 4 Then
            AD5.Value = Level
            dblvOltage = AD5.Value * (5.0 / Divisor)
            strData = Str(AD5.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT5.Text = strData
        End If
        If Item = 5 Then
            AD6.Value = Level
            dblvOltage = AD6.Value * (5.0 / Divisor)
            strData = Str(AD6.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT6.Text = strData
        End If
        If Item = 6 Then
            AD7.Value = Level
            dblvOltage = AD7.Value * (5.0 / Divisor)
            strData = Str(AD7.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT7.Text = strData
        End If
        If Item = 7 Then
            AD8.Value = Level
            dblvOltage = AD8.Value * (5.0 / Divisor)
            strData = Str(AD8.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT8.Text = strData
        End If
        If Item = 8 Then
            AD9.Value = Level
            dblvOltage = AD9.Value * (5.0 / Divisor)
            strData = Str(AD9.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT9.Text = strData
        End If
        If Item = 9 Then
            AD10.Value = Level
            dblvOltage = AD10.Value * (5.0 / Divisor)
            strData = Str(AD10.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT10.Text = strData
        End If
        If Item = 10 Then
            AD11.Value = Level
            dblvOltage = AD11.Value * (5.0 / Divisor)
            strData = Str(AD11.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT11.Text = strData
        End If
        If Item = 11 Then
            AD12.Value = Level
            dblvOltage = AD12.Value * (5.0 / Divisor)
            strData = Str(AD12.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT12.Text = strData
        End If
        If Item = 12 Then
            AD13.Value = Level
            dblvOltage = AD13.Value * (5.0 / Divisor)
            strData = Str(AD13.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT13.Text = strData
        End If
        If Item = 13 Then
            AD14.Value = Level
            dblvOltage = AD14.Value * (5.0 / Divisor)
            strData = Str(AD14.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT14.Text = strData
        End If
        If Item = 14 Then
            AD15.Value = Level
            dblvOltage = AD15.Value * (5.0 / Divisor)
            strData = Str(AD15.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT15.Text = strData
        End If
        If Item = 15 Then
            AD16.Value = Level
            dblvOltage = AD16.Value * (5.0 / Divisor)
            strData = Str(AD16.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT16.Text = strData
        End If
        ' Items 16-31 belong to the second device. The 8-bit and 12-bit handlers reach this range
        ' by adding 16 to the device-relative channel number 0-15.
        If Item = 16 Then 'Device2
            AD17.Value = Level
            dblvOltage = AD17.Value * (5.0 / Divisor)
            strData = Str(AD17.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT17.Text = strData
        End If
        If Item = 17 Then
            AD18.Value = Level
            dblvOltage = AD18.Value * (5.0 / Divisor)
            strData = Str(AD18.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT18.Text = strData
        End If
        If Item = 18 Then
            AD19.Value = Level
            dblvOltage = AD19.Value * (5.0 / Divisor)
            strData = Str(AD19.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT19.Text = strData
        End If
        If Item = 19 Then
            AD20.Value = Level
            dblvOltage = AD20.Value * (5.0 / Divisor)
            strData = Str(AD20.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT20.Text = strData
        End If
        If Item = 20 Then
            AD21.Value = Level
            dblvOltage = AD21.Value * (5.0 / Divisor)
            strData = Str(AD21.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT21.Text = strData
        End If
        If Item = 21 Then
            AD22.Value = Level
            dblvOltage = AD22.Value * (5.0 / Divisor)
            strData = Str(AD22.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT22.Text = strData
        End If
        If Item = 22 Then
            AD23.Value = Level
            dblvOltage = AD23.Value * (5.0 / Divisor)
            strData = Str(AD23.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT23.Text = strData
        End If
        If Item = 23 Then
            AD24.Value = Level
            dblvOltage = AD24.Value * (5.0 / Divisor)
            strData = Str(AD24.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT24.Text = strData
        End If
        If Item = 24 Then
            AD25.Value = Level
            dblvOltage = AD25.Value * (5.0 / Divisor)
            strData = Str(AD25.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT25.Text = strData
        End If
        If Item = 25 Then
            AD26.Value = Level
            dblvOltage = AD26.Value * (5.0 / Divisor)
            strData = Str(AD26.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT26.Text = strData
        End If
        If Item = 26 Then
            AD27.Value = Level
            dblvOltage = AD27.Value * (5.0 / Divisor)
            strData = Str(AD27.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT27.Text = strData
        End If
        If Item = 27 Then
            AD28.Value = Level
            dblvOltage = AD28.Value * (5.0 / Divisor)
            strData = Str(AD28.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT28.Text = strData
        End If
        If Item = 28 Then
            AD29.Value = Level
            dblvOltage = AD29.Value * (5.0 / Divisor)
            strData = Str(AD29.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT29.Text = strData
        End If
        If Item = 29 Then
            AD30.Value = Level
            dblvOltage = AD30.Value * (5.0 / Divisor)
            strData = Str(AD30.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT30.Text = strData
        End If
        If Item = 30 Then
            AD31.Value = Level
            dblvOltage = AD31.Value * (5.0 / Divisor)
            strData = Str(AD31.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT31.Text = strData
        End If
        If Item = 31 Then
            AD32.Value = Level
            dblvOltage = AD32.Value * (5.0 / Divisor)
            strData = Str(AD32.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT32.Text = strData
        End If
        ' Items 32-47 belong to the third device, which the handlers reach by adding 32 to the
        ' channel number.
        If Item = 32 Then 'Device3
            AD33.Value = Level
            dblvOltage = AD33.Value * (5.0 / Divisor)
            strData = Str(AD33.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT33.Text = strData
        End If
        If Item = 33 Then
            AD34.Value = Level
            dblvOltage = AD34.Value * (5.0 / Divisor)
            strData = Str(AD34.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT34.Text = strData
        End If
        If Item = 34 Then
            AD35.Value = Level
            dblvOltage = AD35.Value * (5.0 / Divisor)
            strData = Str(AD35.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT35.Text = strData
        End If
        If Item = 35 Then
            AD36.Value = Level
            dblvOltage = AD36.Value * (5.0 / Divisor)
            strData = Str(AD36.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT36.Text = strData
        End If
        If Item = 36 Then
            AD37.Value = Level
            dblvOltage = AD37.Value * (5.0 / Divisor)
            strData = Str(AD37.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT37.Text = strData
        End If
        If Item = 37 Then
            AD38.Value = Level
            dblvOltage = AD38.Value * (5.0 / Divisor)
            strData = Str(AD38.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT38.Text = strData
        End If
        If Item = 38 Then
            AD39.Value = Level
            dblvOltage = AD39.Value * (5.0 / Divisor)
            strData = Str(AD39.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT39.Text = strData
        End If
        If Item = 39 Then
            AD40.Value = Level
            dblvOltage = AD40.Value * (5.0 / Divisor)
            strData = Str(AD40.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT40.Text = strData
        End If
        If Item = 40 Then
            AD41.Value = Level
            dblvOltage = AD41.Value * (5.0 / Divisor)
            strData = Str(AD41.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT41.Text = strData
        End If
        If Item = 41 Then
            AD42.Value = Level
            dblvOltage = AD42.Value * (5.0 / Divisor)
            strData = Str(AD42.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT42.Text = strData
        End If
        If Item = 42 Then
            AD43.Value = Level
            dblvOltage = AD43.Value * (5.0 / Divisor)
            strData = Str(AD43.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT43.Text = strData
        End If
        If Item = 43 Then
            AD44.Value = Level
            dblvOltage = AD44.Value * (5.0 / Divisor)
            strData = Str(AD44.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT44.Text = strData
        End If
        If Item = 44 Then
            AD45.Value = Level
            dblvOltage = AD45.Value * (5.0 / Divisor)
            strData = Str(AD45.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT45.Text = strData
        End If
        If Item = 45 Then
            AD46.Value = Level
            dblvOltage = AD46.Value * (5.0 / Divisor)
            strData = Str(AD46.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT46.Text = strData
        End If
        If Item = 46 Then
            AD47.Value = Level
            dblvOltage = AD47.Value * (5.0 / Divisor)
            strData = Str(AD47.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT47.Text = strData
        End If
        If Item = 47 Then
            AD48.Value = Level
            dblvOltage = AD48.Value * (5.0 / Divisor)
            strData = Str(AD48.Value) & " " & Mid(Str(dblvOltage), 1, 7) & "V"
            ADT48.Text = strData
        End If

    End Sub


    ''' <summary>
    ''' Reads one byte for the 8-bit single-channel path. It has no declared return type, so the
    ''' result is an Object that SetLevel's Integer parameter converts.
    ''' </summary>
    Function GetByte()
        GetByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' The raw value is added to Checksum before the negative clamp below. A negative return
        ' from ReadByteAPI therefore still lowers Checksum even though the caller receives 0.
        Checksum = CInt(Checksum + GetByte)
        ' Only the returned value is clamped to 0; Checksum has already taken the unclamped value.
        If GetByte < 0 Then GetByte = 0 'Signed value
        Application.DoEvents()

    End Function

    ''' <summary>
    ''' Reads one 12-bit level as two bytes, low byte first. Returns 0 when the read gives no data.
    ''' </summary>
    Function GetWord()

        Dim LevelLSB As Integer
        Dim LevelMSB As Integer

        ' Both bytes are requested in one call, so a reply of 0 or 1 bytes takes the Nothing
        ' branch only if the library returns Nothing for it.
        Dim I() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)

        If I IsNot Nothing Then
            LevelLSB = I(0)
            ' Checksum grows by the byte values themselves, the same way GetByte adds its single
            ' byte.
            Checksum = Checksum + LevelLSB
            LevelMSB = I(1)
            Checksum = Checksum + LevelMSB

            ' Low byte first, so bytes {&H34, &H0F} give 15 * 256 + 52 = 3892. Two bytes can reach
            ' 65535, and the line below caps the result at the 12-bit maximum of 4095.
            GetWord = ((LevelMSB * 256) + LevelLSB)
            If GetWord > 4095 Then GetWord = 4095 'Upper limit
            If GetWord < 0 Then GetWord = 0 'Signed value
            Application.DoEvents()
        Else
            ' When the read returns Nothing, Checksum is left unchanged and the meter is driven to
            ' 0 rather than keeping its old reading.
            GetWord = 0
        End If

    End Function

    ''' <summary>
    ''' The parameters are untyped, so the arithmetic uses late binding on the Byte elements the
    ''' caller passes. For example, LSB 255 and MSB 3 give 3 * 256 + 255 = 1023.
    ''' </summary>
    Function ConvertWord(ByVal LSB, ByVal MSB) ' LSB & MSB are bytes

        ConvertWord = (MSB * 256) + LSB

    End Function

    ''' <summary>
    ''' Polls each checked device one channel at a time, using 8-bit readings.
    ''' </summary>
    Private Sub BIT8A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8A.Click

        Dim Channel As Integer
        Dim CMD1 As Byte

        ' DisableInterface is called before the polling loop and EnableInterface only after it
        ' exits, so the pair brackets the whole run, however many passes chkLoop causes.
        DisableInterface()

        Setup8BitMeters()

        ' Do...Loop While always runs at least one full pass. The DoEvents call at the end of each
        ' pass is what lets a click on chkLoop be seen, so unchecking it stops the loop after the
        ' current pass.
        Do
            If MD0.Checked = True Then
                For Channel = 0 To 15
                    CMD1 = 3 'Get 8-Bit Level
                    ' The command is &HFE, then &HC0 plus the command number, then the channel.
                    ' Here 3 gives &HC3 for device 1. The reply is read immediately by GetByte, so
                    ' the write must come first for each channel.
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1, Channel})
                    ' SetLevel receives GetByte's clamped result against a full scale of 255, so a
                    ' reading of 255 shows 5 V.
                    SetLevel(Channel, GetByte(), 255)
                    CMD_Data("Read 8-Bit One Channel at a Time Device 1:", "", False)
                    Me.Refresh()
                Next
            End If

            ' Device 2 uses command number 11 (&HCB), and its readings go to items 16-31 through
            ' the +16 offset.
            If MD1.Checked = True Then
                For Channel = 0 To 15
                    CMD1 = 11 'Get 8-Bit Level
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1, Channel})
                    SetLevel(Channel + 16, GetByte(), 255)
                    CMD_Data("Read 8-Bit One Channel at a Time Device 2:", "", False)
                    Me.Refresh()
                Next
            End If

            ' Device 3 uses command number 16 (&HD0) and items 32-47.
            If MD2.Checked = True Then
                For Channel = 0 To 15
                    CMD1 = 16 'Get 8-Bit Level
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1, Channel})
                    SetLevel(Channel + 32, GetByte(), 255)
                    CMD_Data("Read 8-Bit One Channel at a Time Device 3:", "", False)
                    Me.Refresh()
                Next
            End If

            ' After all checked devices have been read, the form is repainted and messages are
            ' pumped before the chkLoop test decides whether to poll again.
            Me.Refresh()
            Application.DoEvents()

        Loop While chkLoop.Checked = True

        EnableInterface()

    End Sub

    ''' <summary>
    ''' Works like the 8-bit single-channel handler, but reads 12-bit levels as two-byte words
    ''' through GetWord and scales them against 4095.
    ''' </summary>
    Private Sub BIT12A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12A.Click

        Dim Channel As Integer
        Dim CMD As Integer

        DisableInterface()

        Setup12BitMeters()

        Do
            If MD0.Checked = True Then
                For Channel = 0 To 15
                    CMD = 7 'Get 12-Bit Level
                    ' Command number 7 gives &HC7 for device 1. Devices 2 and 3 use 15 (&HCF) and
                    ' 17 (&HD1) below.
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD, Channel})
                    ' GetWord consumes both reply bytes before the next channel's command is
                    ' written, so each request and its reply stay paired.
                    SetLevel(Channel, GetWord(), 4095)
                    CMD_Data("Read 12-Bit One Channel at a Time Device 1:", "", False)
                    Me.Refresh()
                Next
            End If

            If MD1.Checked = True Then
                For Channel = 0 To 15
                    CMD = 15 'Get 12-Bit Level
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD, Channel})
                    ' The +16 offset places device 2's channel 0-15 readings on items 16-31.
                    SetLevel(Channel + 16, GetWord(), 4095)
                    CMD_Data("Read 12-Bit One Channel at a Time Device 2:", "", False)
                    Me.Refresh()
                Next
            End If

            If MD2.Checked = True Then
                For Channel = 0 To 15
                    CMD = 17 'Get 12-Bit Level
                    NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD, Channel})
                    ' The +32 offset places device 3's readings on items 32-47.
                    SetLevel(Channel + 32, GetWord(), 4095)
                    CMD_Data("Read 12-Bit One Channel at a Time Device 3:", "", False)
                    Me.Refresh()
                Next
            End If
            Me.Refresh()
            Application.DoEvents()

        Loop While chkLoop.Checked = True

        EnableInterface()

    End Sub

    ''' <summary>
    ''' Reads all 16 channels of a checked device with one command and one 16-byte reply, instead of
    ''' one request per channel.
    ''' </summary>
    Private Sub BIT8B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8B.Click

        Dim CMD1 As Byte
        Dim CMD2() As Byte
        Dim Channel As Integer

        DisableInterface()

        Setup8BitMeters()

        Do

            If MD0.Checked = True Then
                CMD1 = 0 'Read 16 8-Bit Voltage Levels Starting at Channel 0
                ' This command has no channel byte. Command numbers 0, 1 and 2 (&HC0, &HC1, &HC2)
                ' choose device 1, 2 or 3, and the device returns its 16 levels in one block.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1})
                ' These bytes go straight into CMD2 rather than through GetByte, so they are not
                ' added to Checksum.
                CMD2 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 8-Bit 16-Channels at a Time RAW Format Device 1:", "", False)
                ' If the read returns Nothing, no meters for this device are updated and they keep
                ' their previous readings. CMD_Data has still been called by then.
                If CMD2 IsNot Nothing Then
                    For Channel = 0 To 15
                        ' Byte n of the block is the level of channel n, so Channel indexes the
                        ' reply and selects items 0-15 directly.
                        SetLevel(Channel, CMD2(Channel), 255)
                    Next
                End If
            End If

            If MD1.Checked = True Then
                CMD1 = 1 'Read 16 8-Bit Voltage Levels Starting at Channel 16
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1})
                CMD2 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 8-Bit 16-Channels at a Time RAW Format Device 2:", "", False)
                If CMD2 IsNot Nothing Then
                    For Channel = 0 To 15
                        ' The same block layout applies, with 16 added to select device 2's
                        ' meters.
                        SetLevel(Channel + 16, CMD2(Channel), 255)
                    Next
                End If
            End If

            If MD2.Checked = True Then
                CMD1 = 2 'Read 16 8-Bit Voltage Levels Starting at Channel 32
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1})
                CMD2 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 8-Bit 16-Channels at a Time RAW Format Device 3:", "", False)
                If CMD2 IsNot Nothing Then
                    For Channel = 0 To 15
                        ' The same block layout applies, with 32 added to select device 3's
                        ' meters.
                        SetLevel(Channel + 32, CMD2(Channel), 255)
                    Next
                End If
            End If
            Me.Refresh()
            Application.DoEvents()

        Loop While chkLoop.Checked = True

        EnableInterface()

    End Sub

    ''' <summary>
    ''' Reads all 16 channels of a checked device as one 32-byte block of 12-bit levels. Command
    ''' numbers 4, 5 and 6 (&amp;HC4 to &amp;HC6) choose the device.
    ''' </summary>
    Private Sub BIT12B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12B.Click

        Dim CMD1 As Byte
        Dim CMD2() As Byte
        Dim StartChannel As Integer
        Dim DIVChannel As Integer
        Dim Channel As Integer

        DisableInterface()

        Setup12BitMeters()

        Do

            If MD0.Checked = True Then
                CMD1 = 4 'Read 16 12-Bit Voltage Levels Starting at Channel 0
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1})
                ' Each channel takes two bytes, low byte first, so 16 channels need 32 bytes.
                ' These bytes are not added to Checksum.
                CMD2 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
                CMD_Data("Read 12-Bit 16-Channels at a Time RAW Format Device 1:", "", False)
                If CMD2 IsNot Nothing Then
                    ' StartChannel counts channels and DIVChannel counts bytes. DIVChannel is
                    ' always twice StartChannel, so channel 5 is built from bytes 10 and 11.
                    StartChannel = 0
                    DIVChannel = 0
                    For Channel = 0 To 15
                        ' ConvertWord joins the low and high bytes of the pair, so bytes {&H00,
                        ' &H08} give 2048, about 2.5 V against 4095. The value is passed straight
                        ' to SetLevel rather than through GetWord's clamp.
                        SetLevel(StartChannel, ConvertWord(CMD2(DIVChannel), CMD2(DIVChannel + 1)), 4095)
                        StartChannel += 1
                        DIVChannel += 2
                    Next
                End If
            End If

            If MD1.Checked = True Then
                CMD1 = 5 'Read 16 12-Bit Voltage Levels Starting at Channel 16
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1})
                CMD2 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
                CMD_Data("Read 12-Bit 16-Channels at a Time RAW Format Device 2:", "", False)
                If CMD2 IsNot Nothing Then
                    StartChannel = 0
                    DIVChannel = 0
                    For Channel = 0 To 15
                        ' The byte pairs are walked the same way, with 16 added to select device
                        ' 2's meters.
                        SetLevel(StartChannel + 16, ConvertWord(CMD2(DIVChannel), CMD2(DIVChannel + 1)), 4095)
                        StartChannel += 1
                        DIVChannel += 2
                    Next
                End If
            End If

            If MD2.Checked = True Then
                CMD1 = 6 'Read 16 12-Bit Voltage Levels Starting at Channel 32
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC0 + CMD1})
                CMD2 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
                CMD_Data("Read 12-Bit 16-Channels at a Time RAW Format Device 3:", "", False)
                If CMD2 IsNot Nothing Then
                    StartChannel = 0
                    DIVChannel = 0
                    For Channel = 0 To 15
                        ' The byte pairs are walked the same way, with 32 added to select device
                        ' 3's meters.
                        SetLevel(StartChannel + 32, ConvertWord(CMD2(DIVChannel), CMD2(DIVChannel + 1)), 4095)
                        StartChannel += 1
                        DIVChannel += 2
                    Next
                End If
            End If
            ' The form repaints once per pass here rather than once per channel, since each
            ' device's block is decoded in one go.
            Me.Refresh()
            Application.DoEvents()

        Loop While chkLoop.Checked = True

        ' EnableInterface runs only after chkLoop has been unchecked, or after a single pass if it
        ' was never checked.
        EnableInterface()

    End Sub

End Class
