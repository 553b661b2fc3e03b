' Stand-in for the outside NCD communication component (a device link over TCP or a serial port), not the real one.

Public Enum RelayStatus
    Off = 0
    TurnOff = 0
    [On] = 1
    TurnOn = 1
End Enum

Public Class ReadDataEventArgs
    Inherits EventArgs
    Public ReadOnly Data As Integer
    Public Sub New(ByVal data As Integer)
        Me.Data = data
    End Sub
End Class

Public Class Math
    Public Shared Function GetBitBoolValue(ByVal value As Byte, ByVal bit As Byte) As Boolean
        Return ((value >> bit) And 1) = 1
    End Function
End Class

Public Class NCDComponent
    Private _tcp As TcpClient
    Private _serial As SerialPort
    Private _baudRate As Integer = 9600
    Private _pace As Integer
    Private ReadOnly _queue As New List(Of Byte)

    Public Property ReadTimeOut As Integer = 1000
    Public Event OnReadData(ByVal sender As Object, ByVal e As ReadDataEventArgs)

    Public ReadOnly ProXR As ProXRDevice
    Public ReadOnly R8xPro As R8xProDevice
    Public ReadOnly R2x As R2xDevice
    Public ReadOnly ZR2x As ZR2xDevice
    Public ReadOnly PWM As PWMDevice
    Public ReadOnly E3C As E3CDevice
    Public ReadOnly Reactor As ReactorDevice
    Public ReadOnly IxbeLio As IxbeLioDevice

    Public Sub New()
        ProXR = New ProXRDevice(Me)
        R8xPro = New R8xProDevice(Me)
        R2x = New R2xDevice(Me)
        ZR2x = New ZR2xDevice(Me)
        PWM = New PWMDevice(Me)
        E3C = New E3CDevice(Me)
        Reactor = New ReactorDevice(Me)
        IxbeLio = New IxbeLioDevice(Me)
    End Sub

    Public Sub OpenTcp(ByVal host As String, ByVal port As Integer)
        Close()
        Dim client As New TcpClient()
        client.NoDelay = True
        client.Connect(host, port)
        _tcp = client
    End Sub

    Public Sub OpenSerial(ByVal portName As String, ByVal baudRate As Integer)
        Close()
        Dim port As New SerialPort(portName, baudRate)
        port.Open()
        _serial = port
        _baudRate = baudRate
    End Sub

    Public Sub Close()
        If _tcp IsNot Nothing Then _tcp.Close()
        If _serial IsNot Nothing Then _serial.Close()
        _tcp = Nothing
        _serial = Nothing
        _queue.Clear()
    End Sub

    Public ReadOnly Property IsOpen As Boolean
        Get
            If _serial IsNot Nothing Then Return _serial.IsOpen
            Return _tcp IsNot Nothing AndAlso _tcp.Connected
        End Get
    End Property

    Public ReadOnly Property UsingComPort As Boolean
        Get
            Return _serial IsNot Nothing
        End Get
    End Property

    Public Property BaudRate As Integer
        Get
            Return _baudRate
        End Get
        Set(ByVal value As Integer)
            _baudRate = value
            If _serial IsNot Nothing Then _serial.BaudRate = value
        End Set
    End Property

    ''' <summary>Returns the next byte 0..255, or -1 when none comes within ReadTimeOut ms.</summary>
    Public Function ReadByte() As Integer
        Return Read(ReadTimeOut)
    End Function

    Private Function Read(ByVal timeOut As Integer) As Integer
        Dim b As Integer = -1
        Try
            If _serial IsNot Nothing Then
                _serial.ReadTimeout = System.Math.Max(timeOut, 1)
                b = _serial.ReadByte()
            ElseIf _tcp IsNot Nothing Then
                Dim s As Socket = _tcp.Client
                If s.Available > 0 OrElse s.Poll(System.Math.Max(timeOut, 0) * 1000, SelectMode.SelectRead) Then
                    Dim one(0) As Byte
                    If s.Receive(one) = 1 Then b = one(0)
                End If
            End If
        Catch ex As TimeoutException
            b = -1
        Catch ex As SocketException
            b = -1
        Catch ex As InvalidOperationException
            b = -1
        End Try
        If b >= 0 Then RaiseEvent OnReadData(Me, New ReadDataEventArgs(b))
        Return b
    End Function

    Public Sub WriteByte(ByVal b As Byte)
        Send(New Byte() {b})
    End Sub

    ''' <summary>Sends at once; on the network with a pace set, one byte every pace ms.</summary>
    Public Sub WriteBytes(ByVal data() As Byte)
        If _pace > 0 AndAlso _tcp IsNot Nothing Then
            For i As Integer = 0 To data.Length - 1
                If i > 0 Then Thread.Sleep(_pace)
                Send(New Byte() {data(i)})
            Next
        Else
            Send(data)
        End If
    End Sub

    ''' <summary>Queues bytes that the next Flush sends in one write.</summary>
    Public Sub TRIIWriteBytes(ByVal data() As Byte)
        _queue.AddRange(data)
    End Sub

    Public Sub Flush()
        If _queue.Count > 0 Then
            Dim data() As Byte = _queue.ToArray()
            _queue.Clear()
            Send(data)
        End If
    End Sub

    ''' <summary>Drops all input already received and not read.</summary>
    Public Sub Purge()
        If _serial IsNot Nothing Then
            _serial.DiscardInBuffer()
        ElseIf _tcp IsNot Nothing Then
            Dim s As Socket = _tcp.Client
            Dim buf(1023) As Byte
            While s.Available > 0
                s.Receive(buf, System.Math.Min(s.Available, buf.Length), SocketFlags.None)
            End While
        End If
    End Sub

    Public Sub SetTcpWritePace(ByVal ms As Integer)
        _pace = ms
    End Sub

    Public Sub Sleep(ByVal ms As Integer)
        Thread.Sleep(ms)
    End Sub

    Private Sub Send(ByVal data() As Byte)
        If _serial IsNot Nothing Then
            _serial.Write(data, 0, data.Length)
        ElseIf _tcp IsNot Nothing Then
            _tcp.Client.Send(data)
        Else
            Throw New InvalidOperationException("The device link is not open.")
        End If
    End Sub

    ''' <summary>Used by the device helpers: drops stale input, then sends a raw command.</summary>
    Friend Sub Command(ByVal ParamArray data() As Byte)
        Purge()
        WriteBytes(data)
    End Sub

    ''' <summary>Used by the device helpers: one reply byte, or an exception when none comes.</summary>
    Friend Function Reply() As Integer
        Dim b As Integer = ReadByte()
        If b < 0 Then Throw New Exception("Read Time Out")
        Return b
    End Function

    ''' <summary>Used by the device helpers: takes the acknowledgement (all bytes until a 50 ms gap) so it is not
    ''' read as the next reply; a missing one is let pass.</summary>
    Friend Sub Ack()
        If ReadByte() < 0 Then Return
        While Read(50) >= 0
        End While
    End Sub
End Class

' The helpers send the commands the project's screens send for the same job (relay n of 0..7 in bank 1:
' on 254,108+n,1; off 254,100+n,1; status 254,116+n,1; bank status 254,124,1; all off/on/invert/reverse
' 254,129/130/131/132,1; set pattern 254,140,p,1; store power-up 254,142,0; read it 254,143,1;
' configuration byte read 254,53,a and write 254,54,a,v). Where the project has none, the comment says so.
Public Class ProXRDevice
    Private ReadOnly c As NCDComponent
    Public ReadOnly AdvanceConfiguration As ProXRAdvanceConfiguration
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
        AdvanceConfiguration = New ProXRAdvanceConfiguration(c)
    End Sub
    ' No report-mode command in the project: 254,20 (on) and 254,21 (off) are this stand-in's choice.
    Public Sub TurnOnReportMode()
        c.Command(254, 20)
        c.Ack()
    End Sub
    Public Sub TurnOffReportMode()
        c.Command(254, 21)
        c.Ack()
    End Sub
End Class

Public Class ProXRAdvanceConfiguration
    Private ReadOnly c As NCDComponent
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
    End Sub
    ' Attached banks are configuration byte 10 in the project; 13, 14 and 15 for repetitions, character
    ' delay and test cycle are this stand-in's choice.
    Private Function GetEE(ByVal addr As Byte) As Integer
        c.Command(254, 53, addr)
        Return c.Reply()
    End Function
    Private Sub PutEE(ByVal addr As Byte, ByVal value As Integer)
        c.Command(254, 54, addr, CByte(value))
        c.Ack()
    End Sub
    Public Function GetRepetitionsValue() As Integer
        Return GetEE(13)
    End Function
    Public Sub SetRepetitionsValue(ByVal value As Integer)
        PutEE(13, value)
    End Sub
    Public Function ReadCharacterDelay() As Integer
        Return GetEE(14)
    End Function
    Public Sub SetCharacterDelay(ByVal value As Integer)
        PutEE(14, value)
    End Sub
    Public Function ReadAttachedBanks() As Integer
        Return GetEE(10)
    End Function
    Public Sub SetAttachedBanks(ByVal value As Integer)
        PutEE(10, value)
    End Sub
    Public Sub SetTestCycle(ByVal value As Integer)
        PutEE(15, value)
    End Sub
    ' No factory-reset command in the project: 254,22 is this stand-in's choice.
    Public Sub RestoreFactorySettings()
        c.Command(254, 22)
        c.Ack()
    End Sub
End Class

Public Class R8xProDevice
    Private ReadOnly c As NCDComponent
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
    End Sub
    Public Sub TurnOnRelay(ByVal relay As Byte)
        c.Command(254, CByte(108 + relay), 1)
        c.Ack()
    End Sub
    Public Sub TurnOffRelay(ByVal relay As Byte)
        c.Command(254, CByte(100 + relay), 1)
        c.Ack()
    End Sub
    Public Function GetStatus(ByVal relay As Byte) As Integer
        c.Command(254, CByte(116 + relay), 1)
        Return c.Reply()
    End Function
    Public Function GetStatusOfAllRelays() As Byte
        c.Command(254, 124, 1)
        Return CByte(c.Reply())
    End Function
    Public Sub TurnOffAllRelays()
        c.Command(254, 129, 1)
        c.Ack()
    End Sub
    Public Sub TurnOnAllRelays()
        c.Command(254, 130, 1)
        c.Ack()
    End Sub
    Public Sub InvertAllRelays()
        c.Command(254, 131, 1)
        c.Ack()
    End Sub
    Public Sub ReverseAllRelays()
        c.Command(254, 132, 1)
        c.Ack()
    End Sub
    ''' <summary>True when the device answers the mode query 254,33 with 85 (run) or 86 (configuration).</summary>
    Public Function Test2Ways() As Boolean
        c.Command(254, 33)
        Dim b As Integer = c.ReadByte()
        Return b = 85 OrElse b = 86
    End Function
    Public Sub SetRelayStatus(ByVal value As Byte)
        c.Command(254, 140, value, 1)
        c.Ack()
    End Sub
    Public Sub StorePowerUpSatus()
        c.Command(254, 142, 0)
        c.Ack()
    End Sub
    Public Function ReadPowerUpDefaultStatus() As Byte
        c.Command(254, 143, 1)
        Return CByte(c.Reply())
    End Function
    ' No command in the project for emulation numbers or pattern memory: 254,23,n; 254,24,bank (store)
    ' and 254,25,bank (recall, 1 byte) are this stand-in's choice.
    Public Sub ProgramEmulationDeviceNumber(ByVal value As Byte)
        c.Command(254, 23, value)
        c.Ack()
    End Sub
    Public Sub StoreRelayPatternInMemoryBank(ByVal bank As Byte)
        c.Command(254, 24, bank)
        c.Ack()
    End Sub
    Public Function RecallRelayPatternFromMemoryBank(ByVal bank As Byte) As Integer
        c.Command(254, 25, bank)
        Return c.Reply()
    End Function
End Class

Public Class R2xDevice
    Private ReadOnly c As NCDComponent
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
    End Sub
    Public Sub TurnOnRelay(ByVal relay As Integer)
        c.Command(254, CByte(108 + relay), 1)
        c.Ack()
    End Sub
    Public Sub TurnOffRelay(ByVal relay As Integer)
        c.Command(254, CByte(100 + relay), 1)
        c.Ack()
    End Sub
    Public Function GetStatus(ByVal relay As Integer) As RelayStatus
        c.Command(254, CByte(116 + relay), 1)
        If c.Reply() = 0 Then Return RelayStatus.Off
        Return RelayStatus.On
    End Function
    Public Function GetStatusOfBothRelays() As Integer
        c.Command(254, 124, 1)
        Return c.Reply() And 3
    End Function
    ''' <summary>Pattern 0..3 (bit 0 relay 1, bit 1 relay 2), sent as the R1x/R2x test screen does: 254,6,pattern, no reply.</summary>
    Public Sub SetStatusOfBothRelays(ByVal value As Byte)
        c.Command(254, 6, value)
    End Sub
    Public Sub StorePowerUpSatus()
        c.Command(254, 142, 0)
        c.Ack()
    End Sub
    Public Function ReadPowerUpDefaultStatus() As Integer
        c.Command(254, 143, 1)
        Return c.Reply()
    End Function
End Class

Public Class ZR2xDevice
    Private ReadOnly c As NCDComponent
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
    End Sub
    Public Sub TurnOnRelay(ByVal relay As Integer)
        c.Command(254, CByte(108 + relay), 1)
        c.Ack()
    End Sub
    Public Sub TurnOffRelay(ByVal relay As Integer)
        c.Command(254, CByte(100 + relay), 1)
        c.Ack()
    End Sub
End Class

' Channel levels use the dimmer command of the project, 253,channel,level,1 (channel 1..8, 0 = all; one
' reply byte). It has no startup commands: 253,161,level and 253,162,0|1 are this stand-in's choice.
Public Class PWMDevice
    Private ReadOnly c As NCDComponent
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
    End Sub
    Public Sub SetLevel(ByVal channel As Integer, ByVal level As Integer)
        c.Command(253, CByte(channel + 1), CByte(level), 1)
        c.Ack()
    End Sub
    Public Sub SetLevelOfAllChannels(ByVal level As Integer)
        c.Command(253, 0, CByte(level), 1)
        c.Ack()
    End Sub
    Public Sub StoreStartupValues(ByVal level As Integer)
        c.Command(253, 161, CByte(level))
        c.Ack()
    End Sub
    Public Sub SetStartupMode(ByVal fast As Boolean)
        c.Command(253, 162, CByte(If(fast, 1, 0)))
        c.Ack()
    End Sub
End Class

' As the E3C screens: 254,255,n stores the number (no reply), 254,247 reads it, 254,252,n enables device n only (echo).
Public Class E3CDevice
    Private ReadOnly c As NCDComponent
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
    End Sub
    Public Sub ProgramDeviceNumber(ByVal number As Byte)
        c.Command(254, 255, number)
    End Sub
    Public Function RecallDeviceNumber() As Integer
        c.Command(254, 247)
        Return c.Reply()
    End Function
    Public Sub EnableSpecificDevice(ByVal number As Byte)
        c.Command(254, 252, number)
        c.Ack()
    End Sub
End Class

Public Class ReactorDevice
    Private ReadOnly c As NCDComponent
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
    End Sub
    ''' <summary>8-bit reading of channel 0..7 (254,150+channel), or -1 when the device does not answer.</summary>
    Public Function ReadADValue(ByVal channel As Integer) As Integer
        c.Command(254, CByte(150 + channel))
        Return c.ReadByte()
    End Function
End Class

Public Class IxbeLioDevice
    Private ReadOnly c As NCDComponent
    Friend Sub New(ByVal c As NCDComponent)
        Me.c = c
    End Sub
    ''' <summary>Sets the clock as the Ixbelio screen's SetTimeToChip does: 65,100, sec, min, hour, day, month, weekday, year (BCD), sum of the seven.</summary>
    Public Sub SyncTimeWithPcTime()
        Dim t As DateTime = DateTime.Now
        Dim d() As Byte = {65, 100, Bcd(t.Second), Bcd(t.Minute), Bcd(t.Hour), Bcd(t.Day), Bcd(t.Month), Bcd(t.DayOfWeek), Bcd(t.Year - 2000), 0}
        Dim sum As Integer = 0
        For i As Integer = 2 To 8
            sum += d(i)
        Next
        d(9) = CByte(sum Mod 256)
        c.Command(d)
    End Sub
    Private Shared Function Bcd(ByVal n As Integer) As Byte
        Return CByte((n \ 10) * 16 + n Mod 10)
    End Function
End Class
