' Stand-in for the controller device (not rebuilt): the TLEE memory module's 16-byte blocks (0,3 read / 0,4 write) and the configuration EEPROM's 16-byte blocks (0,1 read / 0,2 write).
Partial Public Class Server
    Private ReadOnly tlee As New Dictionary(Of Integer, Byte())   ' written blocks; the others read erased (16 x 255)

    ''' <summary>A copy of TLEE block id (16 bytes).</summary>
    Private Function Block(id As Integer) As Byte()
        Dim b() As Byte = Nothing
        If tlee.TryGetValue(id, b) Then Return CType(b.Clone(), Byte())
        Return New Byte() {255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255, 255}
    End Function

    ''' <summary>Stores 16 bytes of src from offset as TLEE block id.</summary>
    Private Sub SetBlock(id As Integer, src() As Byte, offset As Integer)
        Dim b(15) As Byte
        Array.Copy(src, offset, b, 0, 16)
        tlee(id) = b
    End Sub

    ''' <summary>16 bytes and their 8-bit sum.</summary>
    Private Shared Function WithSum(b() As Byte) As Byte()
        Dim r(16) As Byte
        Dim sum As Integer = 0
        For i As Integer = 0 To 15
            r(i) = b(i) : sum += b(i)
        Next
        r(16) = CByte(sum And 255)
        Return r
    End Function

    Private Shared Function SumOk(cmd() As Byte, from As Integer) As Boolean
        Dim sum As Integer = 0
        For i As Integer = from To from + 15
            sum += cmd(i)
        Next
        Return (sum And 255) = cmd(from + 16)
    End Function

    Private Function TryTlee(cmd() As Byte, ByRef reply() As Byte) As Boolean
        If cmd(0) <> 0 OrElse cmd.Length < 3 Then Return False
        Select Case cmd(1)
            Case 1 ' configuration block (EEPROM block*16): 16 bytes and sum
                If cmd.Length = 3 Then reply = WithSum(Bytes(cmd(2) * 16, 16)) : Return True
            Case 2 ' write a configuration block: ack 85
                If cmd.Length = 20 Then
                    If SumOk(cmd, 3) Then Array.Copy(cmd, 3, ee, cmd(2) * 16, 16)
                    reply = One(If(SumOk(cmd, 3), 85, 0)) : Return True
                End If
            Case 3 ' TLEE block lsb, msb: 16 bytes and sum (no answer without the module)
                If cmd.Length = 4 Then
                    If Setting("tlee") = 1 Then reply = WithSum(Block(cmd(2) + 256 * cmd(3)))
                    Return True
                End If
            Case 4 ' write a TLEE block: ack 85 when sent raw; in an API frame no answer (its senders read none)
                If cmd.Length = 21 Then
                    If Setting("tlee") <> 1 Then Return True
                    If SumOk(cmd, 4) Then SetBlock(cmd(2) + 256 * cmd(3), cmd, 4)
                    If Not currentApi Then reply = One(If(SumOk(cmd, 4), 85, 0))
                    Return True
                End If
        End Select
        Return False
    End Function
End Class
