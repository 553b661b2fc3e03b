' Shows 16 channel timers and 32 relays for a controller reached through NCDComponent1, loading
' saved settings from the CPU's extended EEPROM and then polling the device on Timer1. On load the
' menus are filled first, then the stored hours, minutes, seconds and event selections are
' applied, the 32 relay controls are collected into RelayArray, and only then is FormLoading
' cleared and the timer started. Each tick reads the current times and a 32-byte relay status
' block, and keeps Timer1 disabled until that exchange finishes. Closing the form stops the
' polling.
Imports ConfigurationUtility

Partial Public Class frmFusionTimers
    Inherits System.Windows.Forms.Form

    Private Sub frmFusionTimers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disabling the timer here stops further ticks from talking to the device while the form
        ' closes.
        Timer1.Enabled = False
    End Sub
    Private Sub frmFusionTimers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The menus must be filled before LoadDropMenuSettings, because a stored index is only
        ' applied when it is below the menu's item count; against an empty menu nothing would be
        ' restored.
        PopulateDropMenus()

        LoadTimeSettings()
        LoadDropMenuSettings()

        RelayArray.Add(Relay1)
        RelayArray.Add(Relay2)
        RelayArray.Add(Relay3)
        RelayArray.Add(Relay4)
        RelayArray.Add(Relay5)
        RelayArray.Add(Relay6)
        RelayArray.Add(Relay7)
        RelayArray.Add(Relay8)
        RelayArray.Add(Relay9)
        RelayArray.Add(Relay10)
        RelayArray.Add(Relay11)
        RelayArray.Add(Relay12)
        RelayArray.Add(Relay13)
        RelayArray.Add(Relay14)
        RelayArray.Add(Relay15)
        RelayArray.Add(Relay16)
        RelayArray.Add(Relay17)
        RelayArray.Add(Relay18)
        RelayArray.Add(Relay19)
        RelayArray.Add(Relay20)
        RelayArray.Add(Relay21)
        RelayArray.Add(Relay22)
        RelayArray.Add(Relay23)
        RelayArray.Add(Relay24)
        RelayArray.Add(Relay25)
        RelayArray.Add(Relay26)
        RelayArray.Add(Relay27)
        RelayArray.Add(Relay28)
        RelayArray.Add(Relay29)
        RelayArray.Add(Relay30)
        RelayArray.Add(Relay31)
        RelayArray.Add(Relay32)

        ' These two steps come last, so the first tick runs only after the settings are loaded and
        ' RelayArray holds all 32 controls.
        FormLoading = False
        Timer1.Enabled = True
    End Sub

    Sub LoadTimeSettings()
        'Load CPU EEPROM Data for SYNTH BUS TIMING SETTINGS
        Dim RelayHours() As Byte
        Dim RelayMinutes() As Byte
        Dim RelaySeconds() As Byte

        ' The settings use five 16-byte blocks, one byte per channel: hours at 872, minutes at
        ' 888, seconds at 904, then the two event menus at 920 and 936. For example, channel 3's
        ' minutes byte is at 888 + 3 = 891. When a read returns Nothing, the controls keep their
        ' current values.
        RelayHours = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 872, 16)
        If Not RelayHours Is Nothing Then
            Dim i As Integer
            For i = 0 To 16 - 1
                HoursArray.Item(i).value = RelayHours(i)
            Next
        End If
        RelayMinutes = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 888, 16)
        If Not RelayMinutes Is Nothing Then
            Dim i As Integer
            For i = 0 To 16 - 1
                MinutesArray.Item(i).value = RelayMinutes(i)
            Next
        End If
        RelaySeconds = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 904, 16)
        If Not RelaySeconds Is Nothing Then
            Dim i As Integer
            For i = 0 To 16 - 1
                SecondsArray.Item(i).value = RelaySeconds(i)
            Next
        End If

    End Sub
    Sub LoadDropMenuSettings()
        'Load BUS Dropbox settings
        Dim ConstantEvent() As Byte
        Dim EndEvent() As Byte
        ' Each stored byte is used directly as a menu index for the channel with the same
        ' position.
        ConstantEvent = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 920, 16)
        If Not ConstantEvent Is Nothing Then
            Dim i As Integer
            For i = 0 To 16 - 1
                ' A stored byte is used as the index only when it lies within the menu's item
                ' count; otherwise the menu keeps its current selection.
                If ConstantEvent(i) < ConstantEventArray.Item(i).Items.Count Then ConstantEventArray.Item(i).selectedindex = ConstantEvent(i)
            Next
        End If
        EndEvent = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 936, 16)
        If Not EndEvent Is Nothing Then
            Dim i As Integer
            For i = 0 To 16 - 1
                If EndEvent(i) < EndEventArray.Item(i).Items.Count Then EndEventArray.Item(i).selectedindex = EndEvent(i)
            Next
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If FormLoading = True Then
            Exit Sub
        End If
        ' The timer stays off for the whole device exchange and is switched back on at the end,
        ' even when the reads return Nothing.
        Timer1.Enabled = False


        'CHECK CURRENT TIME
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6A, &H0})
        Dim HourArray() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, True, 16)
        'READ MINUTES AND SECONDS
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6A, &H3})
        ' This reply holds two bytes per channel, minutes then seconds. Incrementer1 steps by 2,
        ' so channel 5 uses bytes 10 and 11, while its hour is byte 5 of HourArray.
        Dim MinutesSecondsArray() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)
        If Not HourArray Is Nothing AndAlso Not MinutesSecondsArray Is Nothing Then
            Dim Incrementer1 As Integer = 0
            For Incrementer As Integer = 0 To 16 - 1 Step 1
                ' The d2 format pads each part, so hour 7, minute 5 and second 9 give "07:05:09".
                Dim TimeText As String = String.Format("{0:d2}:{1:d2}:{2:d2}", HourArray(Incrementer), MinutesSecondsArray(Incrementer1), MinutesSecondsArray(Incrementer1 + 1))
                ' A changed time turns its label yellow for one tick; on the next tick with no
                ' change it goes back to white.
                If TimeText <> CurrentTimeArray.Item(Incrementer).text Then
                    'Time has changed, flash
                    CurrentTimeArray.Item(Incrementer).BackColor = System.Drawing.Color.Yellow
                    CurrentTimeArray.Item(Incrementer).text = TimeText
                Else
                    CurrentTimeArray.Item(Incrementer).BackColor = System.Drawing.Color.White
                End If
                Incrementer1 = Incrementer1 + 2
            Next
        End If
        'PUT THE TIME STUFF BACK INTO SHAPE BECAUSE THIS IS 16 Bytes.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HFE, &H7C, &H0, &H1})
        RelayStat = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)
        If Not RelayStat Is Nothing Then
            ' The relay states are evaluated only when the reply has exactly 32 bytes.
            If RelayStat.Length = 32 Then

                ' Relay n is paired with group (n - 1) \ 8 + 1 and bit (n - 1) Mod 8. For example,
                ' relay 19 gives group 3, bit 2, matching the calls below.
                EvalFinalState(1, 1, 0)
                EvalFinalState(2, 1, 1)
                EvalFinalState(3, 1, 2)
                EvalFinalState(4, 1, 3)
                EvalFinalState(5, 1, 4)
                EvalFinalState(6, 1, 5)
                EvalFinalState(7, 1, 6)
                EvalFinalState(8, 1, 7)

                EvalFinalState(9, 2, 0)
                EvalFinalState(10, 2, 1)
                EvalFinalState(11, 2, 2)
                EvalFinalState(12, 2, 3)
                EvalFinalState(13, 2, 4)
                EvalFinalState(14, 2, 5)
                EvalFinalState(15, 2, 6)
                EvalFinalState(16, 2, 7)

                EvalFinalState(17, 3, 0)
                EvalFinalState(18, 3, 1)
                EvalFinalState(19, 3, 2)
                EvalFinalState(20, 3, 3)
                EvalFinalState(21, 3, 4)
                EvalFinalState(22, 3, 5)
                EvalFinalState(23, 3, 6)
                EvalFinalState(24, 3, 7)

                EvalFinalState(25, 4, 0)
                EvalFinalState(26, 4, 1)
                EvalFinalState(27, 4, 2)
                EvalFinalState(28, 4, 3)
                EvalFinalState(29, 4, 4)
                EvalFinalState(30, 4, 5)
                EvalFinalState(31, 4, 6)
                EvalFinalState(32, 4, 7)

            End If
        End If
        Timer1.Enabled = True
    End Sub
End Class
