' Stand-in for the controller device (not rebuilt): sockets, framing and dispatch of the simulated relay/sensor controller.
''' <summary>
''' Listens on 127.0.0.1 and serves one client at a time (a new connection replaces the old one).
''' A message is an API frame (170, length, payload, sum of all mod 256), answered with an API frame,
''' or raw bytes ended by an idle gap, answered raw. The block writes 0,2,block,16 data,sum and
''' 0,4,lsb,msb,16 data,sum (and the reads 0,1,block / 0,3,lsb,msb) are taken by their length,
''' because the library pauses 10 ms between their bytes. Each area (Sim.*.vb) offers a TryX
''' function; the first that knows the command gives the reply (Nothing = no reply). Unknown: 85.
''' </summary>
Partial Public Class Server
    Private Const Gap As Integer = 20          ' ms of silence that ends a raw command
    Private Const Patience As Integer = 1000   ' ms to wait for the rest of a frame of known length
    Private listener As TcpListener
    Private client As Socket
    Private running As Boolean
    Private ReadOnly state As New Object
    Private _port As Integer

    Public ReadOnly Property Port As Integer
        Get
            Return _port
        End Get
    End Property

    Public Sub New(dataFile As String)
        LoadData(dataFile)
        PowerUp()
    End Sub

    Public Sub Start(port As Integer)
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        _port = CType(listener.LocalEndpoint, IPEndPoint).Port
        running = True
        Dim t As New Thread(AddressOf AcceptLoop)
        t.IsBackground = True
        t.Start()
    End Sub

    Public Sub [Stop]()
        running = False
        listener.Stop()
        Dim c As Socket = client
        If c IsNot Nothing Then c.Close()
    End Sub

    Private Sub AcceptLoop()
        While running
            Try
                Dim s As Socket = listener.AcceptSocket()
                s.NoDelay = True
                Dim old As Socket = client
                client = s
                If old IsNot Nothing Then old.Close()
                Dim t As New Thread(AddressOf Serve)
                t.IsBackground = True
                t.Start(s)
            Catch ex As Exception
                If Not running Then Exit While
            End Try
        End While
    End Sub

    Private Sub Serve(o As Object)
        Dim s As Socket = CType(o, Socket)
        Dim buf As New List(Of Byte)
        Dim tmp(4095) As Byte
        Dim last As DateTime = DateTime.Now
        Try
            While running
                Dim idle As Integer = CInt((DateTime.Now - last).TotalMilliseconds)
                Dim wait As Integer = If(buf.Count = 0, 200, System.Math.Max(1, Gap - idle))
                If s.Poll(wait * 1000, SelectMode.SelectRead) Then
                    Dim n As Integer = s.Receive(tmp)
                    If n = 0 Then Exit While
                    For i As Integer = 0 To n - 1
                        buf.Add(tmp(i))
                    Next
                    last = DateTime.Now
                    Take(s, buf, 0)
                ElseIf buf.Count > 0 Then
                    Take(s, buf, CInt((DateTime.Now - last).TotalMilliseconds))
                End If
            End While
        Catch ex As Exception
        End Try
        s.Close()
    End Sub

    ''' <summary>Total length of the message at the head of buf: 0 = not known yet, -1 = raw (ends with the gap).</summary>
    Private Shared Function Needed(buf As List(Of Byte)) As Integer
        If buf(0) <> 170 AndAlso buf(0) <> 0 Then Return -1
        If buf.Count < 2 Then Return 0
        If buf(0) = 170 Then Return buf(1) + 3
        Select Case buf(1)
            Case 1 : Return 3
            Case 2 : Return 20
            Case 3 : Return 4
            Case 4 : Return 21
        End Select
        Return -1
    End Function

    ''' <summary>Handles every complete message in buf; idle is how long the line has been silent.</summary>
    Private Sub Take(s As Socket, buf As List(Of Byte), idle As Integer)
        While buf.Count > 0
            Dim n As Integer = Needed(buf)
            If n = -1 Then
                If idle < Gap Then Exit While
                buf.RemoveRange(0, HandleRaw(s, buf.ToArray()))
                Continue While
            ElseIf n = 0 OrElse buf.Count < n Then
                If idle < Patience Then Exit While
                buf.Clear()
                Exit While
            End If
            Dim cmd() As Byte = buf.GetRange(0, n).ToArray()
            buf.RemoveRange(0, n)
            Handle(s, cmd)
        End While
    End Sub

    ''' <summary>Answers the raw command at the head of cmd and gives its length: the longest head
    ''' that is a known command (several raw commands sent in one breath are taken apart), else all
    ''' of cmd, answered 85.</summary>
    Private Function HandleRaw(s As Socket, cmd() As Byte) As Integer
        Dim known As Boolean
        current = s
        currentApi = False
        For k As Integer = cmd.Length To 2 Step -1
            Dim r() As Byte = Dispatch(cmd.Take(k).ToArray(), known)
            If known Then Send(s, False, r) : Return k
        Next
        Send(s, False, One(85))
        Return cmd.Length
    End Function

    ''' <summary>Answers an API frame (a bad checksum gets no answer) or a block command of known length.</summary>
    Private Sub Handle(s As Socket, cmd() As Byte)
        If cmd(0) <> 170 Then HandleRaw(s, cmd) : Return
        Dim sum As Integer = 0
        For i As Integer = 0 To cmd.Length - 2
            sum += cmd(i)
        Next
        If sum Mod 256 <> cmd(cmd.Length - 1) Then Return
        Dim payload(cmd.Length - 4) As Byte
        Array.Copy(cmd, 2, payload, 0, payload.Length)
        current = s
        currentApi = True
        Send(s, True, Dispatch(payload))
    End Sub

    ''' <summary>Sends a reply framed as the command came (API frame when api); Nothing sends nothing.</summary>
    Private Sub Send(s As Socket, api As Boolean, reply() As Byte)
        If reply Is Nothing OrElse s Is Nothing Then Return
        Dim data() As Byte = reply
        If api Then
            data = New Byte(reply.Length + 2) {}
            Dim sum As Integer = 170 + reply.Length
            data(0) = 170
            data(1) = CByte(reply.Length)
            For i As Integer = 0 To reply.Length - 1
                data(i + 2) = reply(i)
                sum += reply(i)
            Next
            data(data.Length - 1) = CByte(sum Mod 256)
        End If
        Try
            SyncLock s
                s.Send(data)
            End SyncLock
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Gives the reply to one command (payload without framing); Nothing = no reply. known
    ''' tells whether an area took it (an unknown command changes nothing and is answered 85).</summary>
    Private Function Dispatch(cmd() As Byte, Optional ByRef known As Boolean = False) As Byte()
        Dim reply() As Byte = Nothing
        known = True
        If cmd.Length = 0 Then Return Nothing
        SyncLock state
            Try
                If tunnel IsNot Nothing AndAlso Not Match(cmd, 0, 16, 255, 255, 255) Then Return tunnel.Dispatch(cmd, known)
                If TryEeprom(cmd, reply) OrElse TryRelays(cmd, reply) OrElse TryTlee(cmd, reply) OrElse
                   TryReactor(cmd, reply) OrElse TryClock(cmd, reply) OrElse TryDimmers(cmd, reply) OrElse
                   TrySecurity(cmd, reply) OrElse TryRemote(cmd, reply) Then Return reply
            Catch ex As Exception
            End Try
        End SyncLock
        known = False
        Return New Byte() {85}
    End Function

    ''' <summary>For the areas: True when c starts with the bytes head and has exactly extra bytes
    ''' more (-1 = any number more).</summary>
    Private Shared Function Match(c() As Byte, extra As Integer, ParamArray head() As Integer) As Boolean
        If c.Length < head.Length Then Return False
        If extra >= 0 AndAlso c.Length <> head.Length + extra Then Return False
        For i As Integer = 0 To head.Length - 1
            If c(i) <> head(i) Then Return False
        Next
        Return True
    End Function

    Public Shared Sub Main(args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 2101)
        Dim file As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "controller.txt"))
        Dim sim As New Server(file)
        sim.Start(port)
        Console.WriteLine("Controller stand-in listening on 127.0.0.1:" & sim.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class
