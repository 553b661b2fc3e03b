' Stand-in for the controller device (not rebuilt): the real-time clock (65,99 read / 65,100 set, BCD) and the Ixbelio event engine's run state.
Partial Public Class Server
    Private clockOffset As TimeSpan   ' controller time less PC time

    Private Shared Function Bcd(v As Integer) As Byte
        Return CByte((v \ 10) * 16 + v Mod 10)
    End Function

    Private Shared Function FromBcd(b As Byte) As Integer
        Return (b >> 4) * 10 + (b And 15)
    End Function

    Private Function TryClock(cmd() As Byte, ByRef reply() As Byte) As Boolean
        Dim n As Integer = cmd.Length
        If cmd(0) <> 65 OrElse n < 2 Then Return False
        Select Case cmd(1)
            Case 99 ' second, minute, hour, day, month, weekday (1 = Sunday), year, 0
                If n = 2 Then
                    Dim t As DateTime = DateTime.Now + clockOffset
                    reply = New Byte() {Bcd(t.Second), Bcd(t.Minute), Bcd(t.Hour), Bcd(t.Day), Bcd(t.Month), Bcd(t.DayOfWeek + 1), Bcd(t.Year Mod 100), 0}
                    Return True
                End If
            Case 100 ' 65,100,ss,mm,hh,day,month,weekday,yy,sum: set the clock, no reply
                If n = 10 Then
                    Try
                        Dim t As New DateTime(2000 + FromBcd(cmd(8)), FromBcd(cmd(6)), FromBcd(cmd(5)), FromBcd(cmd(4)), FromBcd(cmd(3)), FromBcd(cmd(2)))
                        clockOffset = t - DateTime.Now
                    Catch ex As ArgumentOutOfRangeException
                    End Try
                    Return True
                End If
            Case 246 ' Ixbelio events: 65,246,0 halt (answers 0), 1 resume (answers 1), 2 asks; 65,246 halts (85)
                If n = 3 AndAlso cmd(2) <= 2 Then
                    If cmd(2) < 2 Then ixbelioRun = cmd(2)
                    reply = One(ixbelioRun) : Return True
                End If
                If n = 2 Then ixbelioRun = 0 : reply = One(85) : Return True
            Case 247 ' resume (85)
                If n = 2 Then ixbelioRun = 1 : reply = One(85) : Return True
            Case 248 ' reload the event list
                If n = 2 Then reply = One(85) : Return True
        End Select
        Return False
    End Function
End Class
