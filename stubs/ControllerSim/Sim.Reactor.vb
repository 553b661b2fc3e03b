' Stand-in for the controller device (not rebuilt): Reactor counters, timers, lifetime counters, evaluator values (233,100), events (233,108), run states, the analog and digital inputs read from the data file, and the I2C chips (188,50|51).
Partial Public Class Server
    Private counter(15) As Integer
    Private timerEnd(15) As DateTime
    Private lifetime() As Long     ' lifetime counters 1-4 (index 0 unused); they survive a reboot
    Private reactorRun, ixbelioRun, remoteRun As Integer
    Private ReadOnly i2cMemory As New Dictionary(Of Integer, Byte())
    Private i2cPointer As Integer
    Private streamRun As Integer
    Private streamApi As Boolean

    ''' <summary>Turns the spontaneous input stream on or off. While it is on (until the stand-in stops),
    ''' every (speed + 1) x 100 ms (speed: EEPROM 128 bits 0-3) the connected client gets a packet as
    ''' EEPROM 128 and 129 ask: header 170 and the packet's length (128 bit 32), the SCAN banks 1-8 whose
    ''' bits are set in 129, the 8-bit sum of the bytes before it (128 bit 64).</summary>
    Private Sub Stream(turnOn As Boolean)
        streamRun += 1
        If Not turnOn Then Return
        Dim run As Integer = streamRun
        Dim t As New Thread(Sub()
                                While run = streamRun AndAlso (running OrElse listener Is Nothing)
                                    Thread.Sleep(100 * ((ee(128) And 15) + 1))
                                    Dim p As New List(Of Byte)
                                    SyncLock state
                                        If run <> streamRun Then Exit While
                                        For b As Integer = 0 To 7
                                            If (ee(129) And (1 << b)) <> 0 Then p.Add(CByte(Sensor("scan", b, False)))
                                        Next
                                        If (ee(128) And 32) <> 0 Then p.InsertRange(0, New Byte() {170, CByte(p.Count + If((ee(128) And 64) <> 0, 3, 2))})
                                        If (ee(128) And 64) <> 0 Then p.Add(CByte(p.Sum(Function(v) CInt(v)) And 255))
                                    End SyncLock
                                    If p.Count > 0 Then Send(client, streamApi, p.ToArray())
                                End While
                            End Sub)
        t.IsBackground = True
        t.Start()
    End Sub

    ' Counters start at their power-up values (EEPROM 808-823); timers stop; Reactor and Ixbelio run;
    ' the input stream runs if EEPROM 128 says so (bit 16).
    Private Sub ResetReactor()
        For i As Integer = 0 To 15
            counter(i) = ee(808 + i)
            timerEnd(i) = DateTime.MinValue
        Next
        If lifetime Is Nothing Then lifetime = Enumerable.Range(-1, 5).Select(Function(i) CLng(Setting("lifetime", i))).ToArray()
        reactorRun = 1 : ixbelioRun = 1 : remoteRun = Setting("remote")
        streamApi = False : Stream((ee(128) And 16) <> 0)
    End Sub

    ''' <summary>Reading of input i of a sensor named in the data file ("ad8", "ad1216", "sonar",
    ''' "scan", "current", "polarity", "keyfob", "wireless"; ".2" = port 2).</summary>
    Private Function Sensor(name As String, i As Integer, port2 As Boolean) As Integer
        Return Setting(If(port2, name & ".2", name), i)
    End Function

    ''' <summary>Live value of evaluator i: the reply to the source command stored at EEPROM 298+32i
    ''' (count, command), one byte or a word.</summary>
    Private Function SourceValue(i As Integer) As Integer
        Dim a As Integer = 298 + 32 * i
        If ee(a) < 2 OrElse ee(a) > 9 Then Return 0
        Dim src() As Byte = Bytes(a + 1, ee(a))
        If src(0) = 233 Then Return 0 ' a Reactor command here would ask for itself
        Dim r() As Byte = Dispatch(src)
        If r Is Nothing OrElse r.Length > 2 Then Return 0
        If r.Length = 1 Then Return r(0)
        Dim k As Integer = If(src(0) = 15, 2, 0) ' a remote source: 15,device, then the device's command
        If src(k) = 254 AndAlso (src(k + 1) = 199 OrElse src(k + 1) = 207 OrElse src(k + 1) = 209) Then Return r(0) + 256 * r(1)
        Return r(0) * 256 + r(1)
    End Function

    Private Function Remaining(t As Integer) As Integer
        Return CInt(System.Math.Max(0, System.Math.Ceiling((timerEnd(t) - DateTime.Now).TotalSeconds)))
    End Function

    Private Sub Count(i As Integer, up As Boolean)
        Dim min As Integer = ee(824 + i), max As Integer = ee(840 + i)
        If up Then counter(i) = If(counter(i) >= max, min, counter(i) + 1) Else counter(i) = If(counter(i) <= min, max, counter(i) - 1)
    End Sub

    ''' <summary>Carries out event e (the numbering of NCDLib.ReactorV2.MasterEventList).</summary>
    Private Sub RunEvent(e As Integer)
        Dim k As Integer
        Select Case e
            Case 1 To 32 : Count((e - 1) Mod 16, e <= 16)
            Case 33 To 48 : counter(e - 33) = ee(824 + e - 33)
            Case 49 To 64 : k = e - 49 : timerEnd(k) = DateTime.Now.AddSeconds(ee(872 + k) * 3600 + ee(888 + k) * 60 + ee(904 + k))
            Case 65 To 80 : timerEnd(e - 65) = DateTime.MinValue
            Case 81 To 176 ' relay 1-32 on / off / toggle, as the Reactor asks
                k = (e - 81) Mod 32
                Dim m As Byte = CByte(1 << (k Mod 8))
                Dim b As Integer = k \ 8 + 1
                reactorOn(b) = If(e <= 112, reactorOn(b) Or m, If(e <= 144, reactorOn(b) And Not m, reactorOn(b) Xor m))
            Case 209 To 216 : reactorOn(((e - 209) Mod 4) + 1) = If(e <= 212, CByte(0), CByte(255))
            Case 217 To 220 : lifetime(e - 216) += 1
            Case 222, 223 : ixbelioRun = e - 222
            Case 235 : PowerUp()
        End Select
    End Sub

    Private Function TryReactor(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        If n < 2 Then Return False
        Dim op As Integer = cmd(1)
        Select Case cmd(0)
            Case 233
                Dim i As Integer = If(n > 2, cmd(2), 0)
                Select Case op
                    Case 100 ' all 16 evaluator values (words, msb first), or one: 233,100,1-16
                        If n = 2 Then
                            reply = New Byte(31) {}
                            For k As Integer = 0 To 15
                                Dim v As Integer = SourceValue(k)
                                reply(2 * k) = CByte(v >> 8) : reply(2 * k + 1) = CByte(v And 255)
                            Next
                            Return True
                        End If
                        If n = 3 AndAlso i >= 1 AndAlso i <= 16 Then
                            Dim v As Integer = SourceValue(i - 1)
                            reply = New Byte() {CByte(v >> 8), CByte(v And 255)} : Return True
                        End If
                    Case 101 ' counters: 1 values, 2 bit patterns, 6 both (patterns first)
                        If n = 3 AndAlso (i = 1 OrElse i = 2 OrElse i = 6) Then
                            Dim r As New List(Of Byte)
                            If i <> 1 Then r.AddRange(Array.ConvertAll(counter, Function(v) CByte(v)))
                            If i <> 2 Then r.AddRange(Array.ConvertAll(counter, Function(v) CByte(v)))
                            reply = r.ToArray() : Return True
                        End If
                    Case 102, 103, 105 ' count down / up / read counter i: value and bit pattern
                        If n = 3 AndAlso i < 16 Then
                            If op <> 105 Then Count(i, op = 103)
                            reply = New Byte() {CByte(counter(i)), CByte(counter(i))} : Return True
                        End If
                    Case 104 ' reload the settings: counters kept within their limits
                        If n = 2 Then
                            For k As Integer = 0 To 15
                                counter(k) = System.Math.Min(System.Math.Max(counter(k), ee(824 + k)), ee(840 + k))
                            Next
                            reply = One(85) : Return True
                        End If
                    Case 106 ' timers left: 0 hours, 1 minutes, 2 seconds, 3 minute and second pairs
                        If n = 3 AndAlso i <= 3 Then
                            Dim r As New List(Of Byte)
                            For t As Integer = 0 To 15
                                Dim s As Integer = Remaining(t)
                                If i = 0 Then r.Add(CByte(System.Math.Min(255, s \ 3600)))
                                If i = 1 OrElse i = 3 Then r.Add(CByte((s \ 60) Mod 60))
                                If i >= 2 Then r.Add(CByte(s Mod 60))
                            Next
                            reply = r.ToArray() : Return True
                        End If
                    Case 107 ' start (1) or cancel (0) timer i, no reply
                        If n = 4 AndAlso i < 16 Then RunEvent(If(cmd(3) = 1, 49, 65) + i) : Return True
                    Case 108 ' carry out event i, no reply
                        If n = 3 Then RunEvent(i) : Return True
                    Case 245, 246 ' remote data collection / Reactor: 0 off, 1 on, 2 asks
                        If n = 3 AndAlso i <= 2 Then
                            If op = 245 Then
                                If i < 2 Then remoteRun = i
                                reply = One(remoteRun)
                            Else
                                If i < 2 Then reactorRun = i
                                reply = One(reactorRun)
                            End If
                            Return True
                        End If
                End Select
            Case 235 ' lifetime counter 1-4: 0 count up, 1 read, 2 reset; 4 bytes, lsb first
                If n = 3 AndAlso op >= 1 AndAlso op <= 4 AndAlso cmd(2) <= 2 Then
                    If cmd(2) = 0 Then lifetime(op) = (lifetime(op) + 1) And &HFFFFFFFFL
                    If cmd(2) = 2 Then lifetime(op) = 0
                    reply = BitConverter.GetBytes(CUInt(lifetime(op))) : Return True
                End If
            Case 254
                Return TryInputs(cmd, reply)
            Case 188 ' sonar: 188,100 all 8; 188,100,1|2 sensors 1-4 | 5-8; 188,101-108 one (msb, lsb)
                If op = 100 AndAlso n <= 3 Then
                    Dim first As Integer = If(n = 3, 4 * (cmd(2) - 1), 0)
                    reply = New Byte(If(n = 3, 7, 15)) {}
                    For k As Integer = 0 To reply.Length \ 2 - 1
                        Dim v As Integer = Sensor("sonar", first + k, False)
                        reply(2 * k) = CByte(v >> 8) : reply(2 * k + 1) = CByte(v And 255)
                    Next
                    Return True
                End If
                If op >= 101 AndAlso op <= 108 AndAlso n = 2 Then
                    Dim v As Integer = Sensor("sonar", op - 101, False)
                    reply = New Byte() {CByte(v >> 8), CByte(v And 255)} : Return True
                End If
                If (op = 50 OrElse op = 51) AndAlso n >= 5 AndAlso n = cmd(2) + 4 Then reply = I2C(cmd) : Return True
            Case 222 ' current: 222,0 raw value and polarity of 8 channels; 222,c one raw value; 222,255,255 reload
                If n = 2 AndAlso op = 0 Then
                    reply = New Byte(15) {}
                    For k As Integer = 0 To 7
                        reply(2 * k) = CByte(Sensor("current", k, False)) : reply(2 * k + 1) = CByte(Sensor("polarity", k, False))
                    Next
                    Return True
                End If
                If n = 2 AndAlso op >= 1 AndAlso op <= 8 Then reply = One(Sensor("current", op - 1, False)) : Return True
                If n = 3 AndAlso op = 255 Then Return True
            Case 236 ' key fob input: 236,1[,2]
                If op = 1 AndAlso n <= 3 Then reply = One(Sensor("keyfob", 0, n = 3)) : Return True
            Case 77 ' spontaneous wireless sensor
                If n = 4 Then reply = One(Setting("wireless")) : Return True
        End Select
        Return False
    End Function

    ''' <summary>188,50|51 (port 0|1),n,address,n-1 data bytes,r: a chip named in the data file ("i2c",
    ''' 7-bit addresses) is a plain memory; the first data byte (two at 80-87, the EEPROMs) sets its
    ''' pointer, the rest are stored from there, then r bytes are read from there (r = 0: ack 85). An
    ''' absent chip answers "did not acknowledge".</summary>
    Private Function I2C(cmd() As Byte) As Byte()
        Dim chip As Integer = cmd(3) >> 1
        If Not settings.ContainsKey("i2c") OrElse Array.IndexOf(settings("i2c"), chip) < 0 Then Return New Byte() {188, 90, 165, 67}
        If Not i2cMemory.ContainsKey(cmd(1) * 128 + chip) Then i2cMemory(cmd(1) * 128 + chip) = New Byte(65535) {}
        Dim mem() As Byte = i2cMemory(cmd(1) * 128 + chip)
        Dim wide As Integer = If(chip >= 80 AndAlso chip <= 87, 2, 1)
        Dim data As Integer = cmd(2) - 1
        If data >= wide Then i2cPointer = If(wide = 2, cmd(4) * 256 + cmd(5), cmd(4))
        For i As Integer = 4 + wide To 3 + data
            mem(i2cPointer) = cmd(i) : i2cPointer = (i2cPointer + 1) And 65535
        Next
        If cmd(cmd.Length - 1) = 0 Then Return One(85)
        Dim r(cmd(cmd.Length - 1) - 1) As Byte
        For i As Integer = 0 To r.Length - 1
            r(i) = mem(i2cPointer) : i2cPointer = (i2cPointer + 1) And 65535
        Next
        Return r
    End Function

    ''' <summary>254,... inputs: AD8 (150-167), SCAN contact closures (175), AD1216 (192-209); a
    ''' trailing 2 means port 2.</summary>
    Private Function TryInputs(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length, op As Integer = cmd(1)
        Dim p2 As Boolean = cmd(n - 1) = 2
        Dim r As New List(Of Byte)
        Select Case op
            Case 150 To 167 ' AD8: 8-bit input, 10-bit input (msb, lsb), all 8-bit, all 10-bit
                If n > 3 OrElse (n = 3 AndAlso Not p2) Then Return False
                For c As Integer = If(op < 166, (op - 150) Mod 8, 0) To If(op < 166, (op - 150) Mod 8, 7)
                    Dim v As Integer = Sensor("ad8", c, n = 3)
                    If op < 158 OrElse op = 166 Then r.Add(CByte(v >> 2)) Else r.Add(CByte(v >> 8)) : r.Add(CByte(v And 255))
                Next
            Case 175 ' SCAN bank b [,2]; 254,175,s,15|31[,2]: 16|32 banks; 254,175,0,1,1|2 report stream off/on
                If n = 5 AndAlso cmd(3) = 1 Then streamApi = currentApi : Stream(cmd(4) = 2) : reply = One(85) : Return True
                Dim span As Integer = If(n >= 4 AndAlso (cmd(3) = 15 OrElse cmd(3) = 31), cmd(3) + 1, 1)
                If n < 3 OrElse n > If(span > 1, 5, 4) OrElse (n = If(span > 1, 5, 4) AndAlso Not p2) Then Return False
                For b As Integer = cmd(2) To cmd(2) + span - 1
                    r.Add(CByte(Sensor("scan", b, n = If(span > 1, 5, 4))))
                Next
            Case 192 To 209 ' AD1216 device 0-2: one channel, 16 channels, 16 framed
                Dim single8() As Integer = {195, 203, 208}, single12() As Integer = {199, 207, 209}
                Dim d As Integer = Array.IndexOf(single8, op)
                Dim twelve As Boolean = d < 0
                If twelve Then d = Array.IndexOf(single12, op)
                If d >= 0 Then
                    If n > 4 OrElse n < 3 OrElse (n = 4 AndAlso Not p2) Then Return False
                    Dim v As Integer = Sensor("ad1216", 16 * d + (cmd(2) And 15), n = 4)
                    If twelve Then r.Add(CByte(v And 255)) : r.Add(CByte(v >> 8)) Else r.Add(CByte(v >> 4))
                Else
                    If n > 3 OrElse (n = 3 AndAlso Not p2) Then Return False
                    Dim kind As Integer = (op - 192) \ 4 ' 0 8-bit, 1 12-bit, 2 8-bit framed, 3 12-bit framed
                    d = (op - 192) Mod 4
                    If op >= 208 OrElse d = 3 Then Return False
                    If kind >= 2 Then r.Add(254)
                    For c As Integer = 0 To 15
                        Dim v As Integer = Sensor("ad1216", 16 * d + c, n = 3)
                        If kind Mod 2 = 1 Then r.Add(CByte(v And 255)) : r.Add(CByte(v >> 8)) Else r.Add(CByte(v >> 4))
                    Next
                    If kind >= 2 Then
                        Dim sum As Integer = 0
                        For Each x As Byte In r
                            sum += x
                        Next
                        r.Add(CByte(sum And 255))
                    End If
                End If
            Case Else
                Return False
        End Select
        reply = r.ToArray()
        Return True
    End Function
End Class
