' Stand-in for the controller device (not rebuilt): the remote devices in radio range, each a controller of its own, reached through 15,device,command and the tunnel (16,...).
Partial Public Class Server
    ''' <summary>Remote devices in range by serial (8 hex digits), from the data file's "device SERIAL = file" lines.</summary>
    Private ReadOnly remotes As New Dictionary(Of String, Server)
    Private tunnel As Server        ' the remote device every command goes to while the tunnel is open

    ''' <summary>The remote device whose serial TLEE record 2048+2dev holds (bytes 5-8, as
    ''' frmRemoteDevicesB stores it); Nothing when none in range has it.</summary>
    Private Function RemoteDevice(dev As Integer) As Server
        Dim d As Server = Nothing
        remotes.TryGetValue(BitConverter.ToString(Block(2048 + 2 * dev), 5, 4).Replace("-", ""), d)
        Return d
    End Function

    Private Function TryRemote(cmd() As Byte, ByRef reply() As Byte) As Boolean
        If cmd.Length < 2 Then Return False
        Select Case cmd(0)
            Case 15 ' 15,device,command: the device answers from its own state; one not in range does not answer
                Dim d As Server = RemoteDevice(cmd(1))
                If d IsNot Nothing Then reply = d.Dispatch(cmd.Skip(2).ToArray())
                Return True
            Case 16 ' 16,device,0,0 opens the tunnel to the device (85); 16,255,255,255 closes it (85)
                If cmd.Length <> 4 Then Return False
                tunnel = If(Match(cmd, 0, 16, 255, 255, 255), Nothing, RemoteDevice(cmd(1)))
                If tunnel IsNot Nothing OrElse cmd(1) = 255 Then reply = One(85)
                Return True
        End Select
        Return False
    End Function
End Class
