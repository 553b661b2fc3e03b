' Stand-in for the controller device (not rebuilt): relay banks, power-up states, control owners (64,...), the Fusion status block, memory cells, flashers and relay timers.
Partial Public Class Server
    Private relay(255) As Byte      ' ProXR relay state per bank 1-255, bit n = relay n+1
    Private reactorOn(4), ixbelioOn(4) As Byte  ' what the Reactor and Ixbelio ask for, banks 1-4
    Private owner(32, 7) As Byte    ' who drives the relay: 0 Ixbelio, 1 ProXR (computer), 2 Reactor, 3 Ixbelio AND Reactor, 4 OR
    Private patterns(15) As Byte
    Private selectedBank As Integer = 1
    Private refresh As Integer = 1
    Private calibration As Integer
    Private holiday As Boolean      ' holiday mode, taken from EEPROM 142 at power-up

    ' Power-up states of banks 1-32 are EEPROM 16-47 (ProXR), 48-79 (Ixbelio) and 80-111 (bit set = ProXR controls).
    Private Sub ResetRelays()
        Array.Clear(relay, 0, relay.Length)
        For b As Integer = 1 To 32
            relay(b) = ee(15 + b)
            If b <= 4 Then ixbelioOn(b) = ee(47 + b) : reactorOn(b) = 0
            For r As Integer = 0 To 7
                owner(b, r) = CByte((ee(79 + b) >> r) And 1)
            Next
        Next
        If calibration = 0 Then calibration = System.Math.Max(100, Setting("calibration"))
        holiday = ee(142) <> 0
        held.Clear()
    End Sub

    Private Function Banks() As Integer
        Return System.Math.Max(1, System.Math.Min(255, CInt(ee(10))))
    End Function

    ''' <summary>Applies f to bank b, or to every attached bank when b is 0.</summary>
    Private Sub EachBank(b As Integer, f As Func(Of Byte, Byte))
        For i As Integer = If(b = 0, 1, b) To If(b = 0, Banks(), b)
            relay(i) = f(relay(i))
        Next
    End Sub

    Private Sub SetRelay(b As Integer, r As Integer, turnOn As Boolean, Optional group As Integer = 0)
        For k As Integer = r To System.Math.Min(7, r + group)
            Dim m As Byte = CByte(1 << k)
            EachBank(b, Function(v) If(turnOn, v Or m, v And Not m))
        Next
    End Sub

    ''' <summary>32 bytes: the state of banks 32k+1 to 32k+32 (power-up states when powerUp).</summary>
    Private Function Block32(k As Integer, powerUp As Boolean) As Byte()
        Dim r(31) As Byte
        For i As Integer = 0 To 31
            Dim b As Integer = 32 * k + i + 1
            If b <= 255 Then r(i) = If(powerUp, If(b <= 32, ee(15 + b), CByte(0)), relay(b))
        Next
        Return r
    End Function

    ''' <summary>The Fusion status block (254,124,0,1) for banks 1-4: 0-3 ProXR state, 4-7 Reactor,
    ''' 8-11 Ixbelio, 12-15 ProXR controls, 16-19 Reactor controls, 20-23 and 24-27 the AND/OR masks
    ''' (both set = AND, one = OR), 28 flags (4 = holiday mode), 31 signal strength.</summary>
    Private Function StatusBlock() As Byte()
        Dim s(31) As Byte
        For b As Integer = 1 To 4
            s(b - 1) = relay(b) : s(3 + b) = reactorOn(b) : s(7 + b) = ixbelioOn(b)
            For r As Integer = 0 To 7
                Dim m As Integer = 1 << r
                Select Case owner(b, r)
                    Case 1 : s(11 + b) = CByte(s(11 + b) Or m)
                    Case 2 : s(15 + b) = CByte(s(15 + b) Or m)
                    Case 3 : s(19 + b) = CByte(s(19 + b) Or m) : s(23 + b) = CByte(s(23 + b) Or m)
                    Case 4 : s(19 + b) = CByte(s(19 + b) Or m)
                End Select
            Next
        Next
        If holiday Then s(28) = 4
        s(31) = CByte(Setting("rssi"))
        Return s
    End Function

    ''' <summary>What the relays of bank b actually do: each follows its owner's request (banks 1-4;
    ''' the others follow ProXR).</summary>
    Private Function Actual(b As Integer) As Byte
        If b < 1 OrElse b > 4 Then Return relay(b)
        Dim v As Integer = 0
        For r As Integer = 0 To 7
            Dim px As Integer = (relay(b) >> r) And 1, re As Integer = (reactorOn(b) >> r) And 1, ix As Integer = (ixbelioOn(b) >> r) And 1
            Dim o() As Integer = {ix, px, re, ix And re, ix Or re}
            v = v Or (o(owner(b, r)) << r)
        Next
        Return CByte(v)
    End Function

    Private Shared Function Reverse(v As Byte) As Byte
        Dim r As Integer = 0
        For i As Integer = 0 To 7
            If (v And (1 << i)) <> 0 Then r = r Or (128 >> i)
        Next
        Return CByte(r)
    End Function

    Private Function TryRelays(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        If n < 2 Then Return False
        If cmd(0) = 64 Then Return TryOwners(cmd, reply)
        If cmd(0) <> 254 Then Return False
        Dim op As Integer = cmd(1)
        Dim bank As Integer = If(n > 2, cmd(2), selectedBank)
        Select Case op
            Case 100 To 115 ' off 100-107 / on 108-115 [,bank [,group]]: 2 bytes, 1 without a bank
                If n > 4 Then Return False
                SetRelay(bank, (op - 100) Mod 8, op >= 108, If(n = 4, cmd(3), 0))
                reply = If(n = 2, One(85), New Byte() {85, relay(System.Math.Max(1, bank))}) : Return True
            Case 116 To 123 ' one relay: 0 off, 1 on (ProXR's request; with a trailing 1 the actual state)
                If n <= 3 OrElse cmd(3) = 1 Then reply = One((If(n = 4, Actual(bank), relay(bank)) >> (op - 116)) And 1) : Return True
            Case 124
                If bank > 0 AndAlso (n <= 3 OrElse (n = 4 AndAlso cmd(3) = 1)) Then reply = One(If(n = 4, Actual(bank), relay(bank))) : Return True
                If n = 3 Then reply = Block32(0, False) : Return True
                If n = 4 AndAlso bank = 0 Then reply = If(cmd(3) = 1, StatusBlock(), Block32(cmd(3), False)) : Return True
            Case 129 To 132 ' all off / all on / invert / reverse
                If n > 3 Then Return False
                EachBank(bank, Function(v) If(op = 129, CByte(0), If(op = 130, CByte(255), If(op = 131, CByte(255 - v), Reverse(v)))))
                reply = If(n = 2, One(85), New Byte() {85, relay(System.Math.Max(1, bank))}) : Return True
            Case 140 ' pattern, bank
                If n = 4 Then
                    Dim p As Byte = cmd(2)
                    EachBank(cmd(3), Function(v) p)
                    reply = One(85) : Return True
                End If
            Case 142 ' store the power-up state of a bank (0 = all)
                If n <= 3 Then
                    For b As Integer = If(n = 3 AndAlso bank > 0, bank, 1) To If(n = 3 AndAlso bank > 0, bank, 32)
                        If b <= 32 Then ee(15 + b) = relay(b)
                    Next
                    reply = One(85) : Return True
                End If
            Case 143 ' power-up state of a bank; bank 0 [,k]: 32 banks
                If bank > 0 AndAlso n <= 3 Then reply = One(If(bank <= 32, ee(15 + bank), 0)) : Return True
                If bank = 0 AndAlso (n = 3 OrElse n = 4) Then reply = Block32(If(n = 4, cmd(3), 0), True) : Return True
            Case 6 ' both relays of an R1x/R2x board (bank 1), no reply
                If n = 3 Then relay(1) = CByte((relay(1) And 252) Or (cmd(2) And 3)) : Return True
            Case 0 To 15 ' relays of the selected bank (254,49): off 0-7 / on 8-15 [,group]
                If n <= 3 Then SetRelay(selectedBank, op Mod 8, op >= 8, If(n = 3, cmd(2), 0)) : reply = One(85) : Return True
            Case 49
                If n = 3 Then selectedBank = cmd(2) : reply = One(85) : Return True
            Case 24, 25 ' relay pattern memory 0-15 of bank 1: store / recall
                If n = 3 AndAlso op = 24 Then patterns(cmd(2) And 15) = relay(1) : reply = One(85) : Return True
                If n = 3 Then relay(1) = patterns(cmd(2) And 15) : reply = One(relay(1)) : Return True
            Case 44, 46, 47, 48, 144, 146, 147, 148 ' one relay by its number (lsb, msb) [,1 = pulse]
                If n = 4 OrElse n = 5 Then
                    Dim i As Integer = cmd(2) + 256 * cmd(3)
                    Dim b As Integer = System.Math.Min(255, i \ 8 + 1)
                    Select Case op Mod 100
                        Case 44 : reply = One((relay(b) >> (i Mod 8)) And 1) : Return True
                        Case 46 : EachBank(0, Function(v) CByte(0)) : SetRelay(b, i Mod 8, True)
                        Case 47 : SetRelay(b, i Mod 8, False)
                        Case 48 : SetRelay(b, i Mod 8, n = 4)
                    End Select
                    reply = One(85) : Return True
                End If
            Case 71, 151 ' memory cell: the 32 bank states stored in it (TLEE blocks 3000+4c and +1);
                ' 254,151,2 is left to the AD8 reading of input 2 on port 2
                If n = 3 AndAlso Not (op = 151 AndAlso cmd(2) = 2) Then
                    reply = New Byte(31) {}
                    Array.Copy(Block(3000 + 4 * cmd(2)), 0, reply, 0, 16)
                    Array.Copy(Block(3001 + 4 * cmd(2)), 0, reply, 16, 16)
                    Return True
                End If
            Case 72 ' recall a memory cell
                If n = 3 Then
                    Array.Copy(Block(3000 + 4 * cmd(2)), 0, relay, 1, 16)
                    Array.Copy(Block(3001 + 4 * cmd(2)), 0, relay, 17, 16)
                    reply = One(85) : Return True
                End If
            Case 73 ' store the banks in a memory cell
                If n = 3 Then
                    SetBlock(3000 + 4 * cmd(2), Block32(0, False), 0)
                    SetBlock(3001 + 4 * cmd(2), Block32(0, False), 16)
                    reply = One(85) : Return True
                End If
            Case 125, 126, 137 ' automatic refresh on / off / refresh now
                If n = 2 Then
                    If op <> 137 Then refresh = If(op = 125, 1, 0)
                    reply = One(85) : Return True
                End If
            Case 136
                If n = 2 Then reply = One(refresh) : Return True
            Case 45, 145 ' flasher speed (relay 0) or flashing of relay 1-16 on/off
                If n = 4 Then reply = One(85) : Return True
            Case 50, 150
                Return TryRelayTimers(cmd, reply)
        End Select
        Return False
    End Function

    ''' <summary>64,100+r,bank gives relay r to Ixbelio; 64,108+r,bank[,1|2|3] to ProXR [Reactor, AND,
    ''' OR]; 64,116+r,bank reads the owner; 64,124,bank the ProXR bits; 64,129-133,bank all relays.</summary>
    Private Function TryOwners(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        If n < 3 OrElse n > 4 OrElse cmd(2) > 32 Then Return False
        Dim op As Integer = cmd(1), b As Integer = cmd(2)
        Select Case op
            Case 100 To 115
                Dim o As Integer = If(op < 108, 0, If(n = 4, System.Math.Min(4, cmd(3) + 1), 1))
                For i As Integer = If(b = 0, 1, b) To If(b = 0, 32, b)
                    owner(i, (op - 100) Mod 8) = CByte(o)
                Next
                reply = One(85) : Return True
            Case 116 To 123
                reply = One(owner(b, op - 116)) : Return True
            Case 124
                Dim m As Integer = 0
                For r As Integer = 0 To 7
                    If owner(b, r) = 1 Then m = m Or (1 << r)
                Next
                reply = One(m) : Return True
            Case 129 To 133
                Dim order() As Integer = {0, 1, 2, 4, 3}
                Dim o As Integer = order(op - 129)
                For i As Integer = If(b = 0, 1, b) To If(b = 0, 32, b)
                    For r As Integer = 0 To 7
                        owner(i, r) = CByte(o)
                    Next
                Next
                reply = One(85) : Return True
        End Select
        Return False
    End Function

    Private timerSet(15), timerRelay(15) As Integer
    Private timerRun As Integer
    Private ReadOnly held As New Dictionary(Of Integer, DateTime)   ' relays held on by a timer, and until when

    ''' <summary>Runs a timer of secs seconds on relay r (0 = relay 1 of bank 1): a duration timer holds
    ''' the relay on until the time is up, a pulse timer pulses it (1 s) when the time is up. A later
    ''' timer on the relay, or a cancel, takes over.</summary>
    Private Sub Hold(r As Integer, secs As Integer, Optional pulse As Boolean = False)
        Dim till As DateTime = DateTime.Now.AddSeconds(secs)
        held(r) = till
        If Not pulse Then SetRelay(r \ 8 + 1, r Mod 8, True)
        Dim t As New Thread(Sub()
                                Thread.Sleep(secs * 1000)
                                For Each turnOn As Boolean In If(pulse, {True, False}, {False})
                                    SyncLock state
                                        If Not held.ContainsKey(r) OrElse held(r) <> till Then Return
                                        SetRelay(r \ 8 + 1, r Mod 8, turnOn)
                                        If Not turnOn Then held.Remove(r)
                                    End SyncLock
                                    Thread.Sleep(1000)
                                Next
                            End Sub)
        t.IsBackground = True
        t.Start()
    End Sub

    ''' <summary>Cancels the timers: the relays they hold go off.</summary>
    Private Sub CancelTimers()
        timerRun += 1
        For Each r As Integer In held.Keys
            SetRelay(r \ 8 + 1, r Mod 8, False)
        Next
        held.Clear()
    End Sub

    ''' <summary>Relay timers and their calibration: 254,50,133 reads it (msb, lsb), 254,50,132,lsb,msb
    ''' stores it; 254,50,90+t,h,m,s,r sets timer t to hold relay r (0 = relay 1); 254,50,131,mask
    ''' lsb,msb starts the masked timers (0 cancels), 254,50,x,h,m,s,r (x &lt; 90; 70 up: a pulse timer)
    ''' starts one: both answer 85, then send 90 (started) and 91 when the time is up; each relay is on
    ''' while its timer runs (a pulse timer's when it is up). 254,50,134 cancels.</summary>
    Private Function TryRelayTimers(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        If n < 3 Then Return False
        Dim x As Integer = cmd(2)
        If n = 3 AndAlso x = 133 Then reply = New Byte() {CByte(calibration >> 8), CByte(calibration And 255)} : Return True
        If n = 5 AndAlso x = 132 Then calibration = cmd(3) + 256 * cmd(4) : Return True
        If n = 3 AndAlso x = 134 Then CancelTimers() : Return True
        If n = 3 AndAlso x = 135 Then reply = One(85) : Return True
        Dim secs As Integer = -1
        If n = 7 AndAlso x >= 90 AndAlso x <= 105 Then
            timerSet(x - 90) = cmd(3) * 3600 + cmd(4) * 60 + cmd(5) : timerRelay(x - 90) = cmd(6)
            reply = One(85) : Return True
        End If
        If n = 7 Then secs = cmd(3) * 3600 + cmd(4) * 60 + cmd(5) : Hold(cmd(6), secs, x >= 70)
        If n = 5 AndAlso x = 131 Then
            Dim mask As Integer = cmd(3) + 256 * cmd(4)
            For t As Integer = 0 To 15
                If (mask And (1 << t)) <> 0 Then secs = System.Math.Max(secs, timerSet(t)) : Hold(timerRelay(t), timerSet(t))
            Next
            If mask = 0 Then CancelTimers() : reply = One(85) : Return True
        End If
        If secs < 0 Then Return False
        timerRun += 1
        Dim run As Integer = timerRun
        Dim s As Socket = current, api As Boolean = currentApi
        Dim t1 As New Thread(Sub()
                                 Thread.Sleep(5)
                                 If s Is client Then Send(s, api, One(90))
                                 Thread.Sleep(secs * 1000)
                                 If run = timerRun AndAlso s Is client Then Send(s, api, One(91))
                             End Sub)
        t1.IsBackground = True
        t1.Start()
        reply = One(85) : Return True
    End Function
End Class
