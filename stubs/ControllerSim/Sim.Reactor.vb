' Stand-in for the controller device (not rebuilt): Reactor counters, timers, lifetime counters, evaluator values (233,100), events, analog and digital inputs.
Partial Public Class Server
    Private Sub ResetReactor()
    End Sub
    Private Function TryReactor(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Return False
    End Function
End Class
