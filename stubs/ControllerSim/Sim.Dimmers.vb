' Stand-in for the controller device (not rebuilt): dimmer buffers (253,...), stored dimmer levels, potentiometers and linear actuators (219,...).
Partial Public Class Server
    ''' <summary>Dimmer buffers 1-4 of channels 1-32: 1 output level, 2 buffer (target) level,
    ''' 3 on speed, 4 off speed. Buffer 5 is the on and off speed together.</summary>
    Private dimmer(4, 32) As Byte

    ''' <summary>Sets buffer buf of channel ch (every channel when ch is 0); buf 5 sets 3 and 4,
    ''' buf 0 (all on, off, up, down) sets 1 and 2.</summary>
    Private Sub SetDimmer(buf As Integer, ch As Integer, v As Integer)
        Dim a As Integer = If(buf = 5, 3, If(buf = 0, 1, buf)), b As Integer = If(buf = 5, 4, If(buf = 0, 2, buf))
        For c As Integer = If(ch = 0, 1, ch) To If(ch = 0, 32, ch)
            dimmer(a, c) = CByte(v) : dimmer(b, c) = CByte(v)
        Next
    End Sub

    Private Function TryDimmers(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        ' Stored levels, the short forms 254,55,a and 254,56,a,v of the configuration EEPROM.
        If Match(cmd, 1, 254, 55) Then reply = One(ee(cmd(2))) : Return True
        If Match(cmd, 2, 254, 56) Then ee(cmd(2)) = cmd(3) : reply = One(85) : Return True
        If cmd(0) <> 253 OrElse n < 2 Then Return False
        If n = 5 AndAlso cmd(3) >= 1 AndAlso cmd(3) <= 5 Then ' 253,1,0,buf,count -> count levels of buffer buf from channel 1
            Dim r(cmd(4) - 1) As Byte
            For i As Integer = 0 To r.Length - 1
                r(i) = dimmer(If(cmd(3) = 5, 3, cmd(3)), System.Math.Min(32, i + 1))
            Next
            reply = r : Return True
        End If
        If n = 4 AndAlso cmd(1) <= 32 AndAlso cmd(3) >= 1 AndAlso cmd(3) <= 5 Then SetDimmer(cmd(3), cmd(1), cmd(2)) ' 253,ch,level,buf
        If n = 3 AndAlso cmd(1) = 0 Then SetDimmer(0, 0, cmd(2)) ' all off (0) / all on (255)
        If n = 2 AndAlso cmd(1) = 148 Then SetDimmer(0, 0, 0) ' all down
        If n = 2 AndAlso cmd(1) = 149 Then SetDimmer(0, 0, 255) ' all up
        reply = One(85) ' also the Fast FX effects: 253,100-102 highlights, 150 stop, 151-160 effects
        Return True
    End Function
End Class
