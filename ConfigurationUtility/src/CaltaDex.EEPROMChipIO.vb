' Moves 16-byte blocks of EEPROM data between the host and a device reached through an
' NCD.NCDComponent. Each exchange sends a short command frame that starts with 0 followed by an
' opcode: 1 reads a block by byte ID, 2 writes a block, and 3 reads a block by 16-bit number.
' Every block travels with a trailing checksum equal to the sum of its 16 bytes And 255. The
' device acknowledges a write with 85. Instance methods read and write the EEPROM buffer at index
' block*16, while the shared methods work on arrays that the caller passes in or receives back.
#Region "Imports"

#End Region

Partial Public Class NCDLib
    Partial Public Class EEPROMIO

#Region "EEPROM Methods"

        ''' <summary>
        ''' This will send the block of data to the EEPROM Chip
        ''' </summary>
        ''' <param name="_ncd">Ncd Pointer</param>
        ''' <param name="_block">Block Id = 0 Based</param>
        ''' <returns>True Or False</returns> 
        Public Function To_Chip_ProtectedFast(ByRef _ncd As NCD.NCDComponent, ByRef _block As Byte) As Boolean
            Dim _chkSum As Integer
            Dim _ret As Boolean
            Dim Tries As Integer = 0

            ' The loop makes at most 4 passes, and Tries counts the passes whose acknowledgement
            ' was not 85.
            Do

                _ret = False

                If Not _ncd.IsOpen Then Return _ret

                ' Only block 15 (EEPROM indices 240 to 255) is accepted; any other block returns
                ' False before anything is sent.
                If _block <> 15 Then
                    _ret = False
                    Return _ret
                End If

                ' The frame 0, 2, 15 announces a write of block 15, and pace 0 plus Flush push it
                ' out ahead of the data bytes.
                _ncd.WriteBytes({0, 2, 15})
                _ncd.SetTcpWritePace(0)
                _ncd.Flush()

                _chkSum = 0

                ' Each data byte is flushed by itself, and the checksum is summed in the same pass
                ' from the same EEPROM slot.
                For ByteCounter As Integer = 0 To 15

                    _ncd.WriteByte(EEPROM(ByteCounter + (_block * 16)))
                    _ncd.Flush()

                    _chkSum = _chkSum + EEPROM(ByteCounter + (_block * 16))

                Next ByteCounter
                ' Worked example: bytes summing to 300 give 300 And 255 = 44 as the checksum byte.
                _chkSum = _chkSum And 255


                _ncd.WriteByte(CByte(_chkSum))
                _ncd.Flush()

                Dim _gotByte As Integer = _ncd.ReadByte()

                ' Any reply other than 85 counts as a failed try, and the next pass resends the
                ' command frame along with all 16 bytes.
                If _gotByte = 85 Then
                    _ret = True
                    Exit Do
                End If

                Tries = Tries + 1

            Loop While (Tries < 4)

            ' After four rejected passes this is still False.
            Return _ret

        End Function

        ''' <summary>
        ''' This Will Retrieve The Block Of Data From EEPROM Chip
        ''' </summary>
        ''' <param name="_ncd">NCD Pointer</param>
        ''' <param name="_block">BLOCK Id = 0 Based</param>
        ''' <returns>True Or False</returns> 
        Public Function From_Chip(ByRef _ncd As NCD.NCDComponent, ByRef _block As Byte) As Boolean
            Dim _ret As Boolean = False
            Dim tries As Integer = 0
            ' Up to 10 attempts are made. SendErr is 0 on success, 1 on a checksum mismatch and 2
            ' on an exception, and any nonzero value retries.
            Do
                Dim SendErr As Integer = 0

                If Not _ncd.IsOpen Then Return _ret

                Try
                    _ncd.SetTcpWritePace(2)

                    ' The request frame 0, 1, block goes through the shared WriteBytes helper with
                    ' the argument 2 rather than directly through _ncd.
                    WriteBytes(_ncd, 2, {0, 1, _block})
                    _ncd.Flush()

                    ' A 50 ms pause after the request and a 30 ms pause between reads make this
                    ' the slow path compared with From_ChipFast.
                    System.Threading.Thread.Sleep(50)


                    Dim _chkSum As Integer = 0

                    For ByteCounter As Integer = 0 To 15

                        ' Bytes land directly in EEPROM at block*16+counter, so block 3 fills 48
                        ' to 63. A failed attempt leaves whatever was read in those slots.
                        EEPROM(ByteCounter + (_block * 16)) = _ncd.ReadByte()

                        _chkSum = _chkSum + EEPROM(ByteCounter + (_block * 16))

                        System.Threading.Thread.Sleep(30)
                    Next ByteCounter

                    _chkSum = _chkSum And 255
                    ' The trailing byte from the device is compared with the low 8 bits of the
                    ' local sum.
                    Dim _gotByte As Byte = _ncd.ReadByte()

                    If _gotByte = _chkSum Then
                        _ret = True
                        SendErr = 0
                    Else
                        SendErr = 1
                    End If
                Catch
                    ' Any exception in the exchange is swallowed and treated as a retryable
                    ' failure.
                    SendErr = 2
                End Try
                If SendErr = 0 Then
                    Exit Do
                End If

                tries = tries + 1

            Loop While (tries < 10)

            ' Returns False if all 10 attempts failed.
            Return _ret

        End Function

        ''' <summary>
        ''' This Will Retrieve The Block Of Data From EEPROM Chip
        ''' </summary>
        ''' <param name="_ncd">NCD Pointer</param>
        ''' <param name="_block">BLOCK Id = 0 Based</param>
        ''' <returns>True Or False</returns> 
        Public Function From_ChipFast(ByRef _ncd As NCD.NCDComponent, ByRef _block As Byte) As Boolean
            Dim _ret As Boolean = False
            Dim tries As Integer = 0
            Do
                Dim SendErr As Integer = 0

                If Not _ncd.IsOpen Then Return _ret

                Try
                    _ncd.SetTcpWritePace(2)

                    ' Same protocol as From_Chip, but the frame is written straight to _ncd and
                    ' there are no pauses before or between the reads.
                    _ncd.WriteBytes({0, 1, _block})
                    _ncd.Flush()

                    Dim _chkSum As Integer = 0

                    For ByteCounter As Integer = 0 To 15

                        ' As in From_Chip, a bad attempt still overwrites this block's EEPROM
                        ' slots.
                        EEPROM(ByteCounter + (_block * 16)) = _ncd.ReadByte()

                        _chkSum = _chkSum + EEPROM(ByteCounter + (_block * 16))

                    Next ByteCounter

                    _chkSum = _chkSum And 255
                    Dim _gotByte As Byte = _ncd.ReadByte()

                    If _gotByte = _chkSum Then
                        _ret = True
                        SendErr = 0
                    Else
                        SendErr = 1
                    End If
                Catch
                    SendErr = 2
                End Try
                If SendErr = 0 Then
                    Exit Do
                End If

                tries = tries + 1

            Loop While (tries < 10)

            Return _ret

        End Function

        ''' <summary>
        ''' This Will Retrieve The Block Of Data From EEPROM Chip
        ''' </summary>
        ''' <param name="_ncd">NCD Pointer</param>
        ''' <param name="_block">BLOCK Id = 0 Based</param>
        ''' <returns>16 Bytes Of DATA On Success Else Null</returns> 
        Public Shared Function ReadBlock(ByRef _ncd As NCD.NCDComponent, ByRef _block As Byte) As Byte()
            ' A local 16-byte buffer is used, so this shared method leaves EEPROM untouched and
            ' the caller owns the result.
            Dim _data(15) As Byte

            If Not _ncd.IsOpen Then Return Nothing
            Try


                ' This makes a single attempt with no retry loop, unlike From_Chip and
                ' From_EEPROM_Chip.
                WriteBytes(_ncd, 2, {0, 1, _block})

                _ncd.SetTcpWritePace(2)

                _ncd.Flush()

                ' Pace 2 is in effect only around the flush and is set back to 0 before reading.
                _ncd.SetTcpWritePace(0)

                ' A 10 ms pause comes before the first reply byte is read.
                DELA()

                Dim Ret As Integer = 0

                For counter As Integer = 0 To 15


                    _data(counter) = _ncd.ReadByte()

                    Ret = Ret + _data(counter)
                Next
                Ret = Ret And 255

                Dim rec As Byte = _ncd.ReadByte()

                ' On a mismatch the whole block is discarded and Nothing is returned instead of
                ' partial data.
                If rec = Ret Then
                    'good to return the data <ok>
                Else
                    'some error
                    _data = Nothing
                End If
            Catch
                ' An exception also yields Nothing.
                _data = Nothing
            End Try

            Return _data
        End Function

        ''' <summary>
        ''' This will write a block of eeprom data.
        ''' </summary>
        ''' <param name="_ncd">Ncd Pointer</param>
        ''' <param name="_blockId">The block ID associated with this block of data.</param>
        ''' <param name="blockData">An array of values to be written into .</param>
        ''' <returns>True Or False True = Success For False = Failure</returns> 
        Public Shared Function WriteBlock(ByRef _ncd As NCD.NCDComponent, ByVal _blockId As Integer, ByVal blockData As Byte()) As Boolean
            Dim _ret As Boolean = False

            If Not _ncd.IsOpen Then Return _ret

            ' Purge is called before the command frame is sent.
            _ncd.Purge()

            ' CByte raises OverflowException for block IDs outside 0 to 255, and it is not caught
            ' here.
            WriteBytes(_ncd, 2, {0, 2, CByte(_blockId)})
            _ncd.SetTcpWritePace(2)
            _ncd.Flush()


            ' Over a COM port each byte is written separately with a 10 ms DELA pause. Otherwise
            ' the array goes out in one WriteBytes call.
            If _ncd.UsingComPort Then
                Dim chks As Integer = 0
                ' blockData needs at least 16 elements, or the indexing throws
                ' IndexOutOfRangeException.
                For counter As Integer = 0 To 15
                    _ncd.WriteByte(blockData(counter))
                    DELA()
                    chks = chks + blockData(counter)
                Next
                chks = chks And 255
                _ncd.WriteByte(CByte(chks))
            Else
                Dim chks As Integer = 0
                ' The whole array is sent here, while the checksum covers only its first 16
                ' entries.
                _ncd.WriteBytes(blockData)
                For counter As Integer = 0 To 15
                    chks = chks + blockData(counter)
                Next
                chks = chks And 255
                _ncd.WriteByte(CByte(chks))
            End If

            ' One acknowledgement byte is read, and there is no retry.
            Dim _gotByte As Integer = _ncd.ReadByte()

            If _gotByte = 85 Then
                _ret = True
            Else
                _ret = False
            End If

            Return _ret
        End Function

        ''' <summary>
        ''' This will get the block of the eeprom data.
        ''' </summary>
        ''' <param name="_ncd">Ncd Pointer</param>
        ''' <param name="_blockNo">Actual block Id = 0 Based <ex> Block=1 means 0 (Starting Block) = 0*16 = 0 to 15 </ex></param>
        ''' <returns>Nothing Or Block Data</returns> 
        Public Shared Function From_EEPROM_Chip(ByRef _ncd As NCD.NCDComponent, ByVal _blockNo As UShort) As Byte()
            Dim Success As Boolean = False
            Dim ReturnBlock As Byte()
            Dim tries As Integer = 0

            ReDim ReturnBlock(15)

            Do
                Dim SendErr As Integer = 0


                If Not _ncd.IsOpen Then Return Nothing

                Try
                    ' A failed attempt sets ReturnBlock to Nothing, so it is reallocated at the
                    ' start of the next attempt.
                    If ReturnBlock Is Nothing Then ReDim ReturnBlock(15)

                    ' Opcode 3 carries a 16-bit block number split by Math.GetLSB then
                    ' Math.GetMSB, so blocks above 255 can be reached, unlike opcodes 1 and 2.
                    WriteBytes(_ncd, 2, {0, 3, Math.GetLSB(_blockNo), Math.GetMSB(_blockNo)})
                    _ncd.SetTcpWritePace(2)
                    _ncd.Flush()

                    Dim CheckSum As Integer = 0

                    For counter As Integer = 0 To 15

                        ' Reads exactly 16 data bytes and sums them for the checksum check.
                        ReturnBlock(counter) = _ncd.ReadByte()
                        CheckSum = CheckSum + ReturnBlock(counter)
                    Next

                    CheckSum = CheckSum And 255

                    Dim _gotByte As Byte = _ncd.ReadByte()

                    If _gotByte = CheckSum Then
                        Success = True
                        SendErr = 0
                    Else
                        ' Dropping the buffer means that if all 10 attempts fail, the method
                        ' returns Nothing.
                        ReturnBlock = Nothing
                        SendErr = 1
                    End If

                Catch
                    ReturnBlock = Nothing
                    ' An exception is also retried, with the buffer reset the same way.
                    SendErr = 2
                End Try
                If SendErr = 0 Then
                    Exit Do
                End If


                tries = tries + 1

            Loop While (tries < 10)

            ' Returns either a checksum-verified 16-byte array or Nothing.
            Return ReturnBlock

        End Function

        ''' <summary>
        ''' This will fast get the block of the eeprom data.
        ''' </summary>
        ''' <param name="_ncd">Ncd Pointer</param>
        ''' <param name="_blockNo">Actual block Id = 0 Based <ex> Block=1 means 0 (Starting Block) = 0*16 = 0 to 15 </ex></param>
        ''' <returns>Nothing Or Block Data</returns> 
        Public Shared Function From_EEPROM_ChipFast(ByRef _ncd As NCD.NCDComponent, ByVal _blockNo As UShort) As Byte()
            Dim Success As Boolean = False
            Dim ReturnBlock As Byte()
            Dim tries As Integer = 0

            ReDim ReturnBlock(15)

            Do
                Dim SendErr As Integer = 0


                If Not _ncd.IsOpen Then Return Nothing

                Try
                    If ReturnBlock Is Nothing Then ReDim ReturnBlock(15)

                    ' Identical to From_EEPROM_Chip, except the frame is written directly on _ncd
                    ' instead of through the WriteBytes helper.
                    _ncd.WriteBytes({0, 3, Math.GetLSB(_blockNo), Math.GetMSB(_blockNo)})
                    _ncd.SetTcpWritePace(2)
                    _ncd.Flush()

                    Dim CheckSum As Integer = 0

                    For counter As Integer = 0 To 15

                        ReturnBlock(counter) = _ncd.ReadByte()
                        CheckSum = CheckSum + ReturnBlock(counter)
                    Next

                    CheckSum = CheckSum And 255

                    Dim _gotByte As Byte = _ncd.ReadByte()

                    If _gotByte = CheckSum Then
                        Success = True
                        SendErr = 0
                    Else
                        ReturnBlock = Nothing
                        SendErr = 1
                    End If

                Catch
                    ' An exception discards the buffer and retries, up to the same limit of 10.
                    ReturnBlock = Nothing
                    SendErr = 2
                End Try
                If SendErr = 0 Then
                    Exit Do
                End If


                tries = tries + 1

            Loop While (tries < 10)

            ' Returns Nothing after 10 failed attempts, otherwise the verified 16 bytes.
            Return ReturnBlock

        End Function
        ''' <summary>
        ''' Simple Delay
        ''' </summary>
        Public Shared Sub DELA()
            ' A fixed 10 ms sleep that blocks the calling thread. ReadBlock uses it before
            ' reading, and the COM-port path of WriteBlock uses it after every byte.
            Threading.Thread.Sleep(10)

        End Sub

#End Region

    End Class
End Class
