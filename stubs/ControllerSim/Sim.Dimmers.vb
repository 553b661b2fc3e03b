' Stand-in for the controller device (not rebuilt): dimmer buffers (253,...), stored dimmer levels, potentiometers and linear actuators (219,...).
Partial Public Class Server
    Private Function TryDimmers(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Return False
    End Function
End Class
