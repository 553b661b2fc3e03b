' Stand-in for the controller device (not rebuilt): the security commands (70,85,240,12,111,...).
Partial Public Class Server
    Private Function TrySecurity(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Return False
    End Function
End Class
