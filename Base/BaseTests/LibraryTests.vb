Imports System.Net
Imports System.Net.Sockets
Imports ConfigurationUtility

Public Class LibraryTests

    ''' <summary>A component opened on the controller stand-in, or on a listener of the test's own.</summary>
    Private Shared Function OpenOn(ByVal Port As Integer) As NCD.NCDComponent
        Dim C As New NCD.NCDComponent
        C.OpenTcp("127.0.0.1", Port)
        Return C
    End Function

    <Fact>
    Public Sub FramedCommandAndReplyRoundTrip()
        Dim Sim As New ControllerSim.Server(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "controller.txt"))
        Sim.Start(0)
        Try
            Dim C = OpenOn(Sim.Port)
            NCDLib.WriteBytesAPI(C, True, 254, 33)
            Assert.Equal("170 2 254 33 203 ", NCDLib.GetLastTransmitString())
            Assert.Equal({CByte(85)}, NCDLib.ReadBytesAPI(C, True, 1))
            ' A reply of another length than the one asked for is dropped.
            NCDLib.WriteBytesAPI(C, True, 254, 33)
            Assert.Null(NCDLib.ReadBytesAPI(C, True, 2))
            ' Raw mode: the same command answered with the bare byte.
            NCDLib.WriteBytesAPI(C, False, 254, 33)
            Assert.Equal(85, NCDLib.ReadByteAPI(C, False))
            C.Close()
        Finally
            Sim.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub BadChecksumOrSilenceGivesNothing()
        Dim L As New TcpListener(IPAddress.Loopback, 0)
        L.Start()
        Try
            Dim C = OpenOn(CType(L.LocalEndpoint, IPEndPoint).Port)
            Dim Peer = L.AcceptTcpClient()
            Peer.GetStream().Write({170, 1, 85, 1}, 0, 4)
            Threading.Thread.Sleep(50)
            Assert.Null(NCDLib.ReadBytesAPI(C, True, 1))
            C.ReadTimeOut = 100
            Assert.Equal(-1, NCDLib.ReadByteAPI(C, True))
            C.Close()
            Peer.Close()
        Finally
            L.Stop()
        End Try
    End Sub

End Class
