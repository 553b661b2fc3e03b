' Sends commands to a device component and reads its replies, either raw or wrapped in an API
' frame. The frame is header 170, payload length, payload, and a checksum equal to the low byte of
' the sum of every earlier frame byte. WriteBytesAPI purges the component before sending, so each
' command is meant to be followed by a matching ReadBytesAPI, ReadByteAPI or
' ReadUnknownNumberOfBytesAPI call. The EEPROM and TLEE block routines all follow that
' write-then-read order. Both directions also record a text trace of the bytes, in decimal or hex
' as chosen by SetStringFormat, in shared fields that each call overwrites. Nested classes add
' value clamping and the conversion of raw sensor readings into display text.
Imports NCD
Partial Public Class NCDLib

    ''' <summary>
    ''' Trace of the most recent send, rebuilt from empty by every WriteBytesAPI call. It is shared
    ''' by all components, so it reflects only the last write made through any of them.
    ''' </summary>
    Private Shared LastSendString As String
    ''' <summary>
    ''' Receive trace, reset by ReadBytesAPI and ReadUnknownNumberOfBytesAPI. After a failed read it
    ''' holds only the bytes accepted before the failure, and it stays empty when the header byte
    ''' was wrong.
    ''' </summary>
    Private Shared LastRecString As String
    ''' <summary>
    ''' 0 selects decimal trace text; any other value selects two-digit hex.
    ''' </summary>
    Private Shared StringFormat As Integer = 0

    ''' <summary>
    ''' Writes one byte at a time and sleeps the given milliseconds after each byte, including the
    ''' last, so n bytes take at least n times sleep. Nothing is framed or traced here.
    ''' </summary>
    Public Shared Sub WriteBytes(ByRef aldavoObj As NCD.NCDComponent, ByVal sleep As Integer, ByVal ParamArray data() As Byte)
        For i As Integer = 0 To data.Length - 1
            aldavoObj.WriteByte(data(i))
            System.Threading.Thread.Sleep(sleep)
        Next
    End Sub

    Public Shared Sub SetStringFormat(ByVal format As Integer)
        StringFormat = format
    End Sub

    Public Shared Function GetLastTransmitString() As String
        Return LastSendString
    End Function

    Public Shared Function GetLastReceivingString() As String
        Return LastRecString
    End Function

    ''' <summary>
    ''' Example: 170 gives "170 " in decimal mode and "0xAA " otherwise. The trailing space
    ''' separates entries once they are concatenated.
    ''' </summary>
    Private Shared Function GetShowString(ByVal num As Integer) As String
        If StringFormat = 0 Then
            Return num.ToString() & " "
        End If
        Return String.Format("0x{0:X2} ", num)
    End Function

    ''' <summary>
    ''' Always returns True. Delivery is only confirmed by the reply read afterwards.
    ''' </summary>
    Public Shared Function WriteBytesAPI(ByVal aldavoObj As NCD.NCDComponent, ByVal UsingAPI As Boolean, ByVal ParamArray data() As Byte) As Boolean
        LastSendString = ""
        ' Discards pending data first, so leftover bytes from an earlier exchange are not taken as
        ' the reply to this command.
        aldavoObj.Purge()
        Dim list As ArrayList
        Dim packet() As Byte
        Dim checksum As Integer
        If UsingAPI Then
            aldavoObj.SetTcpWritePace(0)
            list = New ArrayList()
            list.Add(170)
            LastSendString &= GetShowString(170)
            ' The length is one element of the packet, so a payload over 255 bytes makes the CByte
            ' conversion below overflow.
            list.Add(data.Length)
            LastSendString &= GetShowString(data.Length)
            list.AddRange(data)
            ' The checksum covers header, length and payload. Example: data {254, 33} gives 170 +
            ' 2 + 254 + 33 = 459, and 459 Mod 256 = 203, so the packet is 170 2 254 33 203.
            checksum = 170 + data.Length
            For i As Integer = 0 To data.Length - 1
                checksum += data(i)
                LastSendString &= GetShowString(data(i))
            Next
            checksum = checksum Mod 256
            list.Add(checksum)
            LastSendString &= GetShowString(checksum)
            ' The ArrayList mixes boxed Integers and Bytes, so each element is converted back with
            ' CByte before sending.
            packet = New Byte(list.Count - 1) {}
            For i As Integer = 0 To list.Count - 1
                packet(i) = CByte(list(i))
            Next
            aldavoObj.WriteBytes(packet)
            aldavoObj.Flush()
        Else
            ' Raw mode sends the payload unchanged and traces it after the write.
            aldavoObj.WriteBytes(data)
            aldavoObj.Flush()
            For Each value As Byte In data
                LastSendString &= GetShowString(value)
            Next
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns exactly bytesCount payload bytes, without header, length or checksum, or Nothing on
    ''' any failure.
    ''' </summary>
    Public Shared Function ReadBytesAPI(ByRef aldavoObj As NCD.NCDComponent, ByVal UsingAPI As Boolean, ByVal bytesCount As Integer) As Byte()
        LastRecString = ""
        aldavoObj.Sleep(1)
        Dim result() As Byte
        Dim list As New ArrayList()
        Dim header, checksum, sum, count, value As Integer
        If UsingAPI Then
            header = aldavoObj.ReadByte()
            ' A wrong first byte means the stream is out of step. Purging drops the rest of that
            ' frame so the next exchange starts clean.
            If header <> 170 Then
                aldavoObj.Purge()
                Return Nothing
            End If
            LastRecString &= GetShowString(170)
            count = aldavoObj.ReadByte()
            ' The length byte must equal the size the caller expects. A frame of any other length
            ' is rejected and flushed the same way.
            If count <> bytesCount Then
                aldavoObj.Purge()
                Return Nothing
            End If
            LastRecString &= GetShowString(count)
            sum = 170 + count
            For i As Integer = 0 To bytesCount - 1
                value = aldavoObj.ReadByte()
                ' ReadByte gives -1 when no byte arrives, and this exit returns without purging.
                If value = -1 Then
                    Return Nothing
                End If
                list.Add(value)
                sum += value
                LastRecString &= GetShowString(value)
            Next
            checksum = aldavoObj.ReadByte()
            ' Example: for a one-byte reply of 85, the checksum must be (170 + 1 + 85) Mod 256 =
            ' 0.
            If checksum = -1 Or Not (checksum = sum Mod 256) Then
                aldavoObj.Purge()
                Return Nothing
            End If
            LastRecString &= GetShowString(checksum)
        Else
            For i As Integer = 0 To bytesCount - 1
                value = aldavoObj.ReadByte()
                If value = -1 Then
                    Return Nothing
                End If
                list.Add(value)
                LastRecString &= GetShowString(value)
            Next
        End If
        ' Both modes store Integers in list, and this copy turns them into the Byte array the
        ' caller receives.
        result = New Byte(bytesCount - 1) {}
        For i As Integer = 0 To bytesCount - 1
            result(i) = CByte(list(i))
        Next
        Return result
    End Function

    ''' <summary>
    ''' Returns a length-prefixed array: element 0 holds the payload count and elements 1 to count
    ''' hold the payload. Three bytes a, b, c come back as {3, a, b, c}.
    ''' </summary>
    Public Shared Function ReadUnknownNumberOfBytesAPI(ByRef aldavoObj As NCD.NCDComponent, ByVal UsingAPI As Boolean) As Byte()
        LastRecString = ""
        Dim result() As Byte
        Dim count As Integer
        Dim list As New ArrayList()
        Dim header, checksum, sum, value As Integer
        If UsingAPI Then
            header = aldavoObj.ReadByte()
            If header <> 170 Then
                aldavoObj.Purge()
                Return Nothing
            End If
            LastRecString &= GetShowString(170)
            count = aldavoObj.ReadByte()
            LastRecString &= GetShowString(count)
            sum = 170 + count
            ' The placeholder at index 0 keeps payload indexes aligned with the result, whose
            ' index 0 is overwritten with the count.
            list.Add(0)
            ' The count comes from the frame itself rather than from the caller, and a count of 0
            ' yields just {0}.
            For i As Integer = 1 To count
                value = aldavoObj.ReadByte()
                list.Add(value)
                sum += value
                LastRecString &= GetShowString(value)
            Next
            checksum = aldavoObj.ReadByte()
            If checksum = -1 Or Not (checksum = sum Mod 256) Then
                aldavoObj.Purge()
                Return Nothing
            End If
            LastRecString &= GetShowString(checksum)
        Else
            list.Add(0)
            ' Without a frame, bytes are read until ReadByte returns -1, up to 256 bytes.
            For i As Integer = 0 To 255
                value = aldavoObj.ReadByte()
                If value = -1 Then
                    Exit For
                End If
                list.Add(value)
                LastRecString &= GetShowString(value)
            Next
            ' Subtracting one leaves out the placeholder.
            count = list.Count - 1
        End If
        result = New Byte(count) {}
        result(0) = CByte(count)
        For i As Integer = 1 To count
            result(i) = CByte(list(i))
        Next
        Return result
    End Function

    ''' <summary>
    ''' Maps every failure to -1, so a valid result always lies in 0 to 255 and callers can tell the
    ''' two apart.
    ''' </summary>
    Public Shared Function ReadByteAPI(ByRef aldavoObj As NCD.NCDComponent, ByVal UsingAPI As Boolean) As Integer
        Dim result As Integer = -1
        Dim data() As Byte = ReadBytesAPI(aldavoObj, UsingAPI, 1)
        If data Is Nothing Then
            Return -1
        End If
        result = data(0)
        Return result
    End Function

    ''' <summary>
    ''' Stores Bytes in extended EEPROM from address Start by sending 254, 56, the address high
    ''' byte, the low byte, then the data. The command is always API-framed and expects a one-byte
    ''' reply.
    ''' </summary>
    Public Shared Function StoreExtendedEEPROMonCPU(ByVal aldavoObj As NCD.NCDComponent, ByVal Start As Integer, ByVal ParamArray Bytes() As Byte) As Object
        Dim packet() As Byte
        Dim lsb As Integer
        ' Start And &HFF00 has its low 8 bits clear, so dividing by 256 is exact and CInt does not
        ' round. Example: Start 300 gives msb 1 and lsb 44. Bits above 16 are dropped.
        Dim msb As Integer = CInt((Start And &HFF00) / 256)
        lsb = Start And &HFF
        ' Holds Bytes.Length + 4 elements: four command and address bytes, then the data.
        packet = New Byte(Bytes.Length + 3) {}
        packet(0) = 254
        packet(1) = 56
        packet(2) = CByte(msb)
        packet(3) = CByte(lsb)
        System.Array.Copy(Bytes, 0, packet, 4, Bytes.Length)
        WriteBytesAPI(aldavoObj, True, packet)
        Dim reply() As Byte = ReadBytesAPI(aldavoObj, True, 1)
        If reply IsNot Nothing Then
            ' On success the reply array is returned. Otherwise a message box is shown and the
            ' unassigned result is Nothing.
            StoreExtendedEEPROMonCPU = reply
        Else
            MsgBox("Firmware Update Required for Fusion Controller: Unable to store extended data (CaltaDex.StoreExtendedEEPROMonCPU", MsgBoxStyle.OkOnly)
        End If
    End Function

    ' Array literals with Integer elements ({254, 100 + n, bank}) bind here; each element goes out as one byte.
    Public Shared Function WriteBytesAPI(ByVal aldavoObj As NCD.NCDComponent, ByVal UsingAPI As Boolean, ByVal ParamArray data() As Integer) As Boolean
        ' CByte raises OverflowException for any element outside 0 to 255, so out-of-range values
        ' fail before anything is sent.
        Return WriteBytesAPI(aldavoObj, UsingAPI, System.Array.ConvertAll(data, Function(d) CByte(d)))
    End Function

    ' Array literals of late-bound values ({TxBytes.Item(1).Text(), ...}) bind here.
    Public Shared Function WriteBytesAPI(ByVal aldavoObj As NCD.NCDComponent, ByVal UsingAPI As Boolean, ByVal data() As Object) As Boolean
        ' Each element goes through CByte, so numeric strings such as "12" convert. Values that
        ' are not numbers, or that lie outside 0 to 255, raise an exception.
        Return WriteBytesAPI(aldavoObj, UsingAPI, System.Array.ConvertAll(data, Function(d) CByte(d)))
    End Function

    ''' <summary>
    ''' Integer arguments are converted the same way before the Byte version runs.
    ''' </summary>
    Public Shared Function StoreExtendedEEPROMonCPU(ByVal aldavoObj As NCD.NCDComponent, ByVal Start As Integer, ByVal ParamArray Bytes() As Integer) As Object
        Return StoreExtendedEEPROMonCPU(aldavoObj, Start, System.Array.ConvertAll(Bytes, Function(d) CByte(d)))
    End Function

    ''' <summary>
    ''' Reads Length bytes from extended EEPROM at Start using command 254, 55, with the same
    ''' high-then-low address split as the store command. Length travels in one byte, so CByte fails
    ''' above 255. Returns Nothing when the reply frame is rejected.
    ''' </summary>
    Public Shared Function ReadExtendedEEPROMonCPU(ByRef aldavoObj As NCD.NCDComponent, ByVal Start As Integer, ByVal Length As Integer) As Byte()
        Dim lsb As Integer
        Dim msb As Integer = CInt((Start And &HFF00) / 256)
        lsb = Start And &HFF
        Dim result() As Byte
        WriteBytesAPI(aldavoObj, True, 254, 55, CByte(msb), CByte(lsb), CByte(Length))
        result = ReadBytesAPI(aldavoObj, True, Length)
        Return result
    End Function

    Public Function Junk()
    End Function

    Class Safe
        ''' <summary>
        ''' Clamps to 0 to 255, returned as Object because there is no As clause. The other Limit
        ''' functions have the same shape with a different upper bound. Example: Limit_10BIT(1500)
        ''' gives 1023 and Limit_10BIT(-3) gives 0.
        ''' </summary>
        Shared Function Limit_8BIT(ByVal Value As Integer)
            If Value > 255 Then
                Value = 255
            End If
            If Value < 0 Then
                Value = 0
            End If
            Return Value
        End Function
        Shared Function Limit_10BIT(ByVal Value As Integer)
            If Value > 1023 Then
                Value = 1023
            End If
            If Value < 0 Then
                Value = 0
            End If
            Return Value
        End Function
        Shared Function Limit_12BIT(ByVal Value As Integer)
            If Value > 4095 Then
                Value = 4095
            End If
            If Value < 0 Then
                Value = 0
            End If
            Return Value
        End Function
        Shared Function Limit_16BIT(ByVal Value As Integer)
            If Value > 65535 Then
                Value = 65535
            End If
            If Value < 0 Then
                Value = 0
            End If
            Return Value
        End Function
    End Class
    Class Fusion
        Public Const CON_BlockCount As Integer = 64
        Public Const CON_AllConfiguration As Integer = 0
        Public Const CON_DeviceConfiguration As Integer = 1
        Public Const CON_ProxrRelayMap As Integer = 2
        Public Const CON_Ixbelio As Integer = 3
        Public Const CON_ReactorStandard As Integer = 4
        Public Const CON_ReactorTLEE As Integer = 5
        Public Const CON_RemoteAccess As Integer = 6
        Public Const MAX_DATA_SIZE As Integer = 33024
        ''' <summary>
        ''' F needs at least 16 elements, which are clamped to 0 to 255 in place, so the caller's
        ''' array changes. The payload is 0, 4, the block ID through GetLSB then GetMSB, the 16
        ''' values and a block checksum, all inside the API frame's own checksum.
        ''' </summary>
        Public Shared Sub SaveTLEEBlock(ByRef _aldavo As NCD.NCDComponent, ByVal _BlockID As Integer, ByVal F As System.Array)
            Dim Sum As Integer = 0
            For x As Integer = 0 To 15
                If F(x) < 0 Then F(x) = 0
                If F(x) > 255 Then F(x) = 255
            Next
            Sum = 0
            For N As Integer = 0 To 15
                Sum += F(N)
            Next
            ' The block checksum is the low 8 bits of the 16 values alone. Example: sixteen 255s
            ' sum to 4080, and And &HFF gives 240.
            Sum = Sum And &HFF
            NCDLib.WriteBytesAPI(_aldavo, True, &H0, &H4, NCDLib.Math.GetLSB(_BlockID), NCDLib.Math.GetMSB(_BlockID), F(0), F(1), F(2), F(3), F(4), F(5), F(6), F(7), F(8), F(9), F(10), F(11), F(12), F(13), F(14), F(15), Sum)
        End Sub
        ''' <summary>
        ''' Requests the block with 0, 3, GetLSB and GetMSB of the ID, and expects 17 bytes: 16
        ''' values and their checksum.
        ''' </summary>
        Public Shared Function LoadTLEEBlock(ByRef _aldavo As NCD.NCDComponent, ByVal _BlockID As Integer)
            Dim Sum As Integer = 0
            NCDLib.WriteBytesAPI(_aldavo, True, &H0, &H3, NCDLib.Math.GetLSB(_BlockID), NCDLib.Math.GetMSB(_BlockID))
            Dim F() As Byte = NCDLib.ReadBytesAPI(_aldavo, True, 17)
            If F IsNot Nothing Then
                For N As Integer = 0 To 15
                    Sum += F(N)
                Next
                Sum = Sum And &HFF
                ' A reply is returned as read only when its last byte matches the sum check.
                If Sum = F(16) Then Return F
            End If
            ' On any failure the caller still gets 17 bytes, with the first 16 set to 255. Byte 16
            ' is 0 for a new array, or keeps the received value after a checksum mismatch.
            If F Is Nothing Then F = New Byte(16) {}
            For N As Integer = 0 To 15
                F(N) = 255
            Next
            Return F
        End Function
    End Class
    Partial Public Class ReactorV2

        ''' <summary>
        ''' Upper index of the array that InterpreterList builds; raise it when adding names.
        ''' </summary>
        Public Shared InterpreterListSize As Integer = 10        'the zero needs to be included.

        ''' <summary>
        ''' Converts raw reading Dat to display text for the named Method, and LongDescription
        ''' selects the long wording. Method must equal a Case string exactly. Any other name, or an
        ''' exception, gives the Integer 0 instead of text.
        ''' </summary>
        Shared Function Translate(ByVal Method As String, ByVal Dat As Integer, ByVal LongDescription As Boolean)
            Try
                Dim A As Integer
                Dim R As String
                Select Case Method
                    Case Is = "8-Bit Analog Voltage"
                        ' Voltage is 5 / DIV * Dat, so each step is 5 V divided by 2 to the number
                        ' of bits. Example: Dat 128 at 8 bits gives 2.50 V.
                        Const MaxV = 5
                        Const DIV = 256
                        A = Dat
                        If LongDescription = False Then
                            R = String.Format("{0:f2} V", MaxV / DIV * A)
                        Else
                            R = String.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", MaxV / DIV * A)
                        End If
                        Return R
                    Case Is = "10-Bit Analog Voltage"
                        Const MaxV = 5
                        Const DIV = 1024
                        A = Dat
                        If LongDescription = False Then
                            R = String.Format("{0:f2} V", MaxV / DIV * A)
                        Else
                            R = String.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", MaxV / DIV * A)
                        End If
                        Return R
                    Case Is = "12-Bit Analog Voltage"
                        Const MaxV = 5
                        Const DIV = 4096
                        A = Dat
                        If LongDescription = False Then
                            R = String.Format("{0:f2} V", MaxV / DIV * A)
                        Else
                            R = String.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", MaxV / DIV * A)
                        End If
                        Return R
                    Case Is = "16-Bit Analog Voltage"
                        Const MaxV = 5
                        Const DIV = 65536
                        A = Dat
                        If LongDescription = False Then
                            R = String.Format("{0:f2} V", MaxV / DIV * A)
                        Else
                            R = String.Format("{0:f2} Volts.  No Not Exceed +5VDC On ANY Analog Input.", MaxV / DIV * A)
                        End If
                        Return R
                    Case Is = "Distance in Inches"
                        ' Each count is 0.25 inch, so Dat 48 gives 12.00 In.
                        Dim MaxV As Double = 0.25 'Given
                        A = Dat
                        If LongDescription = False Then
                            R = String.Format("{0:f2} In", MaxV * A)
                        Else
                            R = String.Format("{0:f2} Inches", MaxV * A)
                        End If
                        Return R
                    Case Is = "Distance in Feet"
                        Dim MaxV As Double = 0.25 'Given
                        A = Dat
                        If LongDescription = False Then
                            ' Inches divided by 12: Dat 48 gives 1.00 Ft.
                            R = String.Format("{0:f2} Ft", MaxV * A / 12)
                        Else
                            R = String.Format("{0:f2} Feet", MaxV * A / 12)
                        End If
                        Return R
                    Case Is = "Distance in Centimeters"
                        Dim MaxV As Double = 0.25 'Given
                        A = Dat
                        If LongDescription = False Then
                            ' Inches times 2.54: Dat 48 gives 30.48 cm.
                            R = String.Format("{0:f2} cm", MaxV * A * 2.54)
                        Else
                            R = String.Format("{0:f2} Centimeters", MaxV * A * 2.54)
                        End If
                        Return R
                    Case Is = "Distance in Meters"
                        Dim MaxV As Double = 0.25 'Given
                        A = Dat
                        If LongDescription = False Then
                            ' Centimeters divided by 100: Dat 48 gives 0.30 M.
                            R = String.Format("{0:f2} M", MaxV * A * 2.54 / 100)
                        Else
                            R = String.Format("{0:f2} Meters", MaxV * A * 2.54 / 100)
                        End If
                        Return R
                    Case Is = "Current in Amps/ma ACS712ELCTR-05B 185mv per Amp"
                        Const Sensativity As Double = 0.185  '5B model  185 MV per 1Amp
                        ' 0.01953125 equals 5 / 256, the same volts per step as the 8-bit case,
                        ' and dividing by 0.185 V per amp gives amps. Example: Dat 10 gives 1.06
                        ' A.
                        Const VperStep As Double = 0.01953125
                        Dim Amps As Double = (Dat * VperStep) / Sensativity
                        If LongDescription = False Then 'Lets say you run a wire (sense) though the 185ma/A coil of your meter and ran the other end to the Ain on your pic.
                            R = String.Format("{0:f2} A", Amps)
                        Else
                            R = String.Format("{0:f2} Amps.  Amperage Values are Approximate.", Amps)
                        End If
                        Return R
                End Select
            Catch
            End Try
            Return 0
        End Function

        Shared Function InterpreterList()
            ' Each string here must match a Case label in Translate exactly to be converted there.
            Dim A(InterpreterListSize) As String
            A(0) = "8-Bit Analog Voltage"
            A(1) = "10-Bit Analog Voltage"
            A(2) = "12-Bit Analog Voltage"
            A(3) = "16-Bit Analog Voltage"
            A(4) = "Distance in Inches"
            A(5) = "Distance in Feet"
            A(6) = "Distance in Centimeters"
            A(7) = "Distance in Meters"
            A(8) = "Temperature in Celsius"
            A(9) = "Temperature in Fahrenheit"
            A(10) = "Current in Amps/ma ACS712ELCTR-05B 185mv per Amp"
            Return A
        End Function

    End Class


End Class
