' Stand-in for the controller device (not rebuilt): the security commands 70,85,240,12,111,op. It makes
' no key and accepts none: the authentication key it hands out is all zeros, every authentication is
' refused, and the generator count (from the data file) only ever drops.
Partial Public Class Server
    Private publicKey(7), privateKey(7), authKey(7) As Byte
    Private generators As Integer = -1
    Private securityStatus As Integer = 26

    Private Shared Function Sum(cmd() As Byte, from As Integer, count As Integer) As Byte
        Dim s As Integer = 0
        For i As Integer = from To from + count - 1
            s += cmd(i)
        Next
        Return CByte(s And 255)
    End Function

    Private Function TrySecurity(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        If n < 6 OrElse Not Match(cmd, -1, 70, 85, 240, 12, 111) Then Return False
        If generators < 0 Then generators = Setting("generators")
        Select Case cmd(5)
            Case 6 ' authentication-key generators left
                If n = 6 Then reply = One(generators) : Return True
            Case 2, 3 ' public / private key, 8 bytes and their sum: answers the sum
                If n = 15 Then
                    If Sum(cmd, 6, 8) = cmd(14) Then Array.Copy(cmd, 6, If(cmd(5) = 2, publicKey, privateKey), 0, 8)
                    reply = One(Sum(cmd, 6, 8)) : Return True
                End If
            Case 4 ' generate: uses one generator; the key handed out is no key (zeros) and its sum
                If n = 6 Then
                    If generators = 0 Then reply = One(0) : Return True
                    generators -= 1
                    Array.Clear(authKey, 0, 8)
                    reply = New Byte(8) {}
                    Array.Copy(authKey, reply, 8)
                    Return True
                End If
            Case 5 ' lost keys: private, public and authentication key (24 bytes); 0 once secured
                If n = 6 Then
                    If ee(234) <> 0 Then reply = One(0) : Return True
                    reply = privateKey.Concat(publicKey).Concat(authKey).ToArray() : Return True
                End If
            Case 8 ' secure the device for good
                If n = 6 Then ee(234) = 1 : reply = One(85) : Return True
            Case 0 ' authenticate: public key, authentication key, sum [,lockdown hours | 26]: answers the sum, never accepts
                If n = 23 OrElse n = 24 Then
                    securityStatus = If(n = 24 AndAlso cmd(23) < 25, cmd(23), 26)
                    reply = One(Sum(cmd, 6, 16)) : Return True
                End If
            Case 1 ' current minute and status (under 25: hours to lockdown, 26: refused)
                If n = 6 Then reply = New Byte() {CByte((DateTime.Now + clockOffset).Minute), CByte(securityStatus)} : Return True
        End Select
        Return False
    End Function
End Class
