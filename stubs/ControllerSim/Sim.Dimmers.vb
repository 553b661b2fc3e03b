' Stand-in for the controller device (not rebuilt): dimmer buffers (253,...), stored dimmer levels (254,55,a / 254,56,a,v), potentiometers (254,170-173) and linear actuators (219,...).
Partial Public Class Server
    Private levels(5, 32) As Byte     ' buffer 1-5 (1 = the output), id 0 (all) to 32
    Private stored(255) As Byte
    Private potStore(255) As Byte
    Private position(4), speed(4) As Integer

    Private Function TryDimmers(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        If n < 2 Then Return False
        Dim op As Integer = cmd(1)
        Select Case cmd(0)
            Case 253
                If n = 4 AndAlso op <= 32 AndAlso cmd(3) >= 1 AndAlso cmd(3) <= 5 Then ' id, value, buffer
                    For id As Integer = If(op = 0, 0, op) To If(op = 0, 32, op)
                        levels(cmd(3), id) = cmd(2)
                    Next
                    reply = One(85) : Return True
                End If
                If n = 5 AndAlso op = 1 AndAlso cmd(2) = 0 AndAlso cmd(3) >= 1 AndAlso cmd(3) <= 5 AndAlso cmd(4) <= 32 Then ' buffer levels of channels 1..N
                    reply = New Byte(cmd(4) - 1) {}
                    For id As Integer = 0 To cmd(4) - 1
                        reply(id) = levels(cmd(3), id + 1)
                    Next
                    Return True
                End If
                If (n = 3 AndAlso op = 0) OrElse (n = 2 AndAlso (op = 148 OrElse op = 149)) Then ' all to a level, all down, all up
                    Dim v As Byte = If(n = 3, cmd(2), If(op = 148, CByte(0), CByte(254)))
                    For id As Integer = 0 To 32
                        levels(1, id) = v
                    Next
                    reply = One(85) : Return True
                End If
                ' stop effects, effects (151-160, fx speed, dim speed), spotlight, starlights
                If (n = 2 AndAlso op = 150) OrElse (n = 4 AndAlso op >= 151 AndAlso op <= 160) OrElse (n = 3 AndAlso op = 100) OrElse (n = 4 AndAlso (op = 101 OrElse op = 102)) Then reply = One(85) : Return True
            Case 254
                If n = 3 AndAlso op = 55 Then reply = One(stored(cmd(2))) : Return True
                If n = 4 AndAlso op = 56 Then stored(cmd(2)) = cmd(3) : reply = One(85) : Return True
                ' potentiometers: set one (pot, value [,2 = port 2]) or all (value [,2]); store a power-up value; load it back
                If (op = 170 AndAlso (n = 4 OrElse (n = 5 AndAlso cmd(4) = 2))) OrElse (op = 171 AndAlso (n = 3 OrElse (n = 4 AndAlso cmd(3) = 2))) Then reply = One(85) : Return True
                If op = 172 AndAlso n = 4 Then potStore(cmd(2)) = cmd(3) : reply = One(85) : Return True
                If op = 173 AndAlso n = 3 Then reply = One(potStore(cmd(2))) : Return True
            Case 219 ' linear actuators 1-4; limits in EEPROM 160+4(a-1): begin (msb, lsb), end (msb, lsb)
                If n = 3 AndAlso op = 0 AndAlso cmd(2) = 4 Then ' positions (msb, lsb) and 1 = no overload
                    reply = New Byte(8) {}
                    For a As Integer = 1 To 4
                        reply(2 * a - 2) = CByte(position(a) >> 8) : reply(2 * a - 1) = CByte(position(a) And 255)
                    Next
                    reply(8) = 1 : Return True
                End If
                If n = 3 AndAlso op = 0 AndAlso cmd(2) = 6 Then reply = Array.ConvertAll(speed, Function(v) CByte(v)).Skip(1).ToArray() : Return True
                If op < 1 OrElse op > 4 OrElse n < 3 Then Return False
                Dim lim As Integer = 160 + 4 * (op - 1)
                Select Case cmd(2)
                    Case 0 : If n = 3 Then reply = One(85) : Return True ' stop
                    Case 1, 2 ' out to the end limit / in to the begin limit [,speed]
                        If n <= 4 Then
                            Dim a As Integer = If(cmd(2) = 1, lim + 2, lim)
                            position(op) = System.Math.Min(1023, ee(a) * 256 + ee(a + 1))
                            If n = 4 Then speed(op) = cmd(3)
                            reply = One(85) : Return True
                        End If
                    Case 3 ' to a position (msb, lsb) [,speed]
                        If n = 5 OrElse n = 6 Then
                            position(op) = System.Math.Min(1023, cmd(3) * 256 + cmd(4))
                            If n = 6 Then speed(op) = cmd(5)
                            reply = One(85) : Return True
                        End If
                    Case 7 ' speed
                        If n = 4 Then speed(op) = cmd(3) : reply = One(85) : Return True
                End Select
        End Select
        Return False
    End Function
End Class
