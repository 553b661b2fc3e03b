' Stand-in for the controller device (not rebuilt): the real-time clock (65,99 / 65,100) and the Ixbelio event engine.
Partial Public Class Server
    Private Sub ResetClock()
    End Sub
    Private Function TryClock(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Return False
    End Function
End Class
