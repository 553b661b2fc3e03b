' Stand-in for the controller device (not rebuilt): data file, configuration EEPROM, identity block, scratchpad, run/configuration mode, reboot, E3C and baud settings.
Partial Public Class Server
    ''' <summary>Configuration EEPROM: 0-255 the classic table (identity block 224-247), 256 up the
    ''' extended part that 254,55/254,56 reach (msb 0 is the same table).</summary>
    Private ee(65535 + 256) As Byte
    Private factory() As Byte       ' the EEPROM as the data file gives it
    Private deviceName As String = ""
    Private ReadOnly settings As New Dictionary(Of String, Integer())
    Private scratch(8) As Byte
    Private configUntil As DateTime
    Private e3c, baud As Integer
    Private current As Socket
    Private currentApi As Boolean

    ''' <summary>Reads the data file: "key = v v v" lines, "name = text", "eeprom ADDR = b b b" rows
    ''' that fill the EEPROM from ADDR on, and "device SERIAL = file" lines naming a remote device and
    ''' the data file (beside this one) of its own state. # starts a comment.</summary>
    Private Sub LoadData(file As String)
        For Each line As String In System.IO.File.ReadAllLines(file)
            Dim s As String = line.Split("#"c)(0)
            Dim i As Integer = s.IndexOf("="c)
            If i < 0 Then Continue For
            Dim key As String = s.Substring(0, i).Trim().ToLowerInvariant()
            If key = "name" Then deviceName = s.Substring(i + 1).Trim() : Continue For
            If key.StartsWith("device ") Then remotes(key.Substring(7).Trim().ToUpperInvariant()) = New Server(Path.Combine(Path.GetDirectoryName(Path.GetFullPath(file)), s.Substring(i + 1).Trim())) : Continue For
            Dim values() As Integer = Array.ConvertAll(s.Substring(i + 1).Split(New Char() {" "c, ","c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries), Function(v) CInt(v))
            If key.StartsWith("eeprom ") Then
                Dim a As Integer = CInt(key.Substring(7))
                For j As Integer = 0 To values.Length - 1
                    ee(a + j) = CByte(values(j))
                Next
            Else
                settings(key) = values
            End If
        Next
        e3c = Setting("e3c")
        baud = Setting("baud")
        factory = CType(ee.Clone(), Byte())
    End Sub

    ''' <summary>Value number index of a "key = ..." line of the data file, 0 when missing.</summary>
    Private Function Setting(key As String, Optional index As Integer = 0) As Integer
        Dim v() As Integer = Nothing
        If settings.TryGetValue(key, v) AndAlso index >= 0 AndAlso index < v.Length Then Return v(index)
        Return 0
    End Function

    ''' <summary>Start and reboot: run mode (configuration mode if the data file says config = 1),
    ''' relays, counters and timers as at power-up.</summary>
    Private Sub PowerUp()
        configUntil = If(Setting("config") = 1, DateTime.MaxValue, DateTime.MinValue)
        ResetRelays()
        ResetReactor()
    End Sub

    Private Function Bytes(a As Integer, count As Integer) As Byte()
        Dim r(count - 1) As Byte
        Array.Copy(ee, a, r, 0, count)
        Return r
    End Function

    Private Shared Function One(v As Integer) As Byte()
        Return New Byte() {CByte(v And 255)}
    End Function

    Private Function TryEeprom(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        If cmd(0) <> 254 OrElse n < 2 Then Return False
        Select Case cmd(1)
            Case 53 ' 254,53,a -> 1 byte; 254,53,a,n -> n+1 bytes from a
                If n = 3 Then reply = One(ee(cmd(2))) : Return True
                If n = 4 Then reply = Bytes(cmd(2), cmd(3) + 1) : Return True
            Case 54 ' 254,54,a,v -> ack
                If n = 4 OrElse n = 5 Then ee(cmd(2)) = cmd(3) : reply = One(85) : Return True
            Case 55 ' 254,55,msb,lsb,n -> n bytes (the 3-byte form is the dimmers' store)
                If n = 5 Then reply = Bytes(cmd(2) * 256 + cmd(3), cmd(4)) : Return True
            Case 56 ' 254,56,msb,lsb,data... -> ack (the 4-byte form is the dimmers' store)
                If n >= 5 Then
                    Array.Copy(cmd, 4, ee, cmd(2) * 256 + cmd(3), n - 4)
                    reply = One(85) : Return True
                End If
            Case 51 ' scratchpad slot 1-8
                If n = 3 Then reply = One(scratch(cmd(2) And 7)) : Return True
            Case 52
                If n = 4 Then scratch(cmd(2) And 7) = cmd(3) : reply = One(85) : Return True
            Case 33
                If n = 2 Then reply = One(If(DateTime.Now < configUntil, 86, 85)) : Return True
                If n = 4 AndAlso cmd(2) = 140 AndAlso cmd(3) = 99 Then PowerUp() : Return True ' reboot, no reply
                If (n = 5 OrElse (n = 6 AndAlso cmd(5) = 1)) AndAlso cmd(2) = 140 AndAlso cmd(3) = 86 Then
                    ' configuration mode for s seconds, 0 leaves it; the 6-byte remote form has no reply
                    configUntil = If(cmd(4) = 0, DateTime.MinValue, DateTime.Now.AddSeconds(cmd(4)))
                    If n = 5 Then reply = One(85)
                    Return True
                End If
            Case 246 ' identification: 5 bytes
                If n = 2 Then reply = Enumerable.Range(0, 5).Select(Function(i) CByte(Setting("ident", i))).ToArray() : Return True
            Case 4 ' device type
                If n = 2 Then reply = One(Setting("devicetype")) : Return True
            Case 247 ' E3C number; 254,247,1|2: discovery records (2: with the name), ended by a record of device 0
                If n = 2 Then reply = One(e3c) : Return True
                If n = 3 AndAlso cmd(2) = 1 Then reply = New Byte() {85, CByte(e3c), CByte((85 + e3c) And 255), 85, 0, 85} : Return True
                If n = 3 AndAlso cmd(2) = 2 Then
                    Dim r As New List(Of Byte)
                    For Each d As Integer In {e3c, 0}
                        Dim sum As Integer = 86 + d
                        r.Add(86) : r.Add(CByte(d))
                        For Each ch As Char In deviceName.PadRight(16).Substring(0, 16)
                            r.Add(CByte(AscW(ch))) : sum += AscW(ch)
                        Next
                        r.Add(CByte(sum And 255))
                    Next
                    reply = r.ToArray() : Return True
                End If
            Case 252 ' enable device n only: this device answers with its number
                If n = 3 Then
                    If cmd(2) = e3c Then reply = One(e3c)
                    Return True
                End If
            Case 255 ' store the E3C number, no reply
                If n = 3 Then e3c = cmd(2) : Return True
            Case 249 ' disable all, no reply
                If n = 2 Then Return True
            Case 22 ' factory settings: attached banks (10), repetitions, character delay, test cycle (13-15) as the data file gives them
                If n = 2 Then
                    For Each a As Integer In {10, 13, 14, 15}
                        ee(a) = factory(a)
                    Next
                    reply = One(85) : Return True
                End If
            Case 168 ' baud code 1-7
                If n = 2 Then reply = One(baud) : Return True
            Case 169
                If n = 3 Then baud = cmd(2) : reply = One(85) : Return True
        End Select
        Return False
    End Function
End Class
