' Shows and edits sixteen timers kept on a device reached through NCDComponent1, and polls that
' device for live timer values and relay states. Load first gathers the numbered controls into
' lists, then fills the hour, minute and second controls from three 16-byte blocks of extended
' EEPROM, and only then starts Timer1. Each tick reads the running timer values and the relay
' status, then repaints. The value-change handlers write one byte back and ask the device to
' reload its limits, and they skip writes while FormLoading is True. Timer1 is switched off around
' each poll and around the modal relay map, so device traffic from this form never overlaps.
Imports NCD
Imports System.Runtime.InteropServices
Imports StartCommOp
Imports NCDComponent
Imports ConfigurationUtility
Imports System.Media

Partial Public Class frmFusionTimersTLEE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops polling once closing starts, so no tick sends commands to the device while the form is
    ''' being torn down.
    ''' </summary>
    Private Sub frmFusionTimers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False

    End Sub

#Region "Constant Events Tab"

    ''' <summary>
    ''' Order matters: PopulateDropMenus must fill HoursArray, MinutesArray and SecondsArray before
    ''' LoadTimeSettings indexes them 0 to 15. FormLoading is cleared only at the end, after the
    ''' spin controls already hold their stored values.
    ''' </summary>
    Private Sub frmFusionTimers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call PopulateDropMenus()
        Call LoadTimeSettings()
        Call LoadDropMenuSettings()

        ' List order sets the index: index 0 is SetupT1 and index 15 is SetupT16. RelayArray below
        ' likewise maps index 0 to Relay1 through index 31 to Relay32.
        SetupTimerEventsArray.add(SetupT1)
        SetupTimerEventsArray.add(SetupT2)
        SetupTimerEventsArray.add(SetupT3)
        SetupTimerEventsArray.add(SetupT4)
        SetupTimerEventsArray.add(SetupT5)
        SetupTimerEventsArray.add(SetupT6)
        SetupTimerEventsArray.add(SetupT7)
        SetupTimerEventsArray.add(SetupT8)
        SetupTimerEventsArray.add(SetupT9)
        SetupTimerEventsArray.add(SetupT10)
        SetupTimerEventsArray.add(SetupT11)
        SetupTimerEventsArray.add(SetupT12)
        SetupTimerEventsArray.add(SetupT13)
        SetupTimerEventsArray.add(SetupT14)
        SetupTimerEventsArray.add(SetupT15)
        SetupTimerEventsArray.add(SetupT16)

        RelayArray.add(Relay1)
        RelayArray.add(Relay2)
        RelayArray.add(Relay3)
        RelayArray.add(Relay4)
        RelayArray.add(Relay5)
        RelayArray.add(Relay6)
        RelayArray.add(Relay7)
        RelayArray.add(Relay8)
        RelayArray.add(Relay9)
        RelayArray.add(Relay10)
        RelayArray.add(Relay11)
        RelayArray.add(Relay12)
        RelayArray.add(Relay13)
        RelayArray.add(Relay14)
        RelayArray.add(Relay15)
        RelayArray.add(Relay16)
        RelayArray.add(Relay17)
        RelayArray.add(Relay18)
        RelayArray.add(Relay19)
        RelayArray.add(Relay20)
        RelayArray.add(Relay21)
        RelayArray.add(Relay22)
        RelayArray.add(Relay23)
        RelayArray.add(Relay24)
        RelayArray.add(Relay25)
        RelayArray.add(Relay26)
        RelayArray.add(Relay27)
        RelayArray.add(Relay28)
        RelayArray.add(Relay29)
        RelayArray.add(Relay30)
        RelayArray.add(Relay31)
        RelayArray.add(Relay32)

        ' Polling starts only after every list is filled, because the tick indexes
        ' CurrentTimeArray by timer number.
        FormLoading = False
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Reads the three consecutive 16-byte blocks at &amp;H368 (hours), &amp;H378 (minutes) and
    ''' &amp;H388 (seconds). Byte i of each block goes to the control for timer i+1, so timer 3's
    ''' minutes come from &amp;H37A. If a read returns Nothing, that block's controls keep their
    ''' current values.
    ''' </summary>
    Sub LoadTimeSettings()
        Dim HoursReturn() As Byte
        Dim MinutesReturn() As Byte
        Dim SecondsReturn() As Byte
        'Get Stored Limit Hour Values
        Dim i As Integer
        HoursReturn = ReadExtendedEEPROMonCPU(NCDComponent1, &H368, 16)
        If Not HoursReturn Is Nothing Then
            For i = 0 To 15
                ' Setting value raises the matching ValueChanged handler, which writes back only
                ' when FormLoading is False.
                HoursArray.Item(i).value = HoursReturn(i)
            Next
        End If
        'Get Stored Limit Minute Values
        MinutesReturn = ReadExtendedEEPROMonCPU(NCDComponent1, &H378, 16)
        If Not MinutesReturn Is Nothing Then
            For i = 0 To 15
                MinutesArray.Item(i).value = MinutesReturn(i)
            Next
        End If
        'Get Stored Limit Second Values
        SecondsReturn = ReadExtendedEEPROMonCPU(NCDComponent1, &H388, 16)
        If Not SecondsReturn Is Nothing Then
            For i = 0 To 15
                SecondsArray.Item(i).value = SecondsReturn(i)
            Next
        End If
    End Sub
    Sub LoadDropMenuSettings()

    End Sub
    ''' <summary>
    ''' Polls the device for the current value of all sixteen timers and for the relay status bytes.
    ''' It then updates the time labels and hands each relay's status to EvalFinalState.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim counter, counter2 As Integer
        Dim CurrentTime As String
        Dim HoursReturn() As Byte
        Dim MinutesReturn() As Byte

        ' Nothing is polled until Load has finished building the control lists.
        If FormLoading = True Then
            Exit Sub
        End If
        Timer1.Enabled = False
        'Get Current Timer Values
        WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6A, &H0})
        ' Command E9 6A 00 returns 16 bytes, one hour value per timer in timer order.
        HoursReturn = ReadBytesAPI(NCDComponent1, True, 16)
        WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6A, &H3})
        ' Command E9 6A 03 returns 32 bytes, two per timer: the minute at an even position and the
        ' second right after it. That is why counter steps by 2 while counter2 steps by 1.
        MinutesReturn = ReadBytesAPI(NCDComponent1, True, 32)
        If Not HoursReturn Is Nothing Then
            If Not MinutesReturn Is Nothing Then
                counter = 0
                counter2 = 0
                Do
                    ' Worked case: for counter2 = 2 (timer 3), counter is 4, so the label uses
                    ' HoursReturn(2), MinutesReturn(4) and MinutesReturn(5). Values 1, 5 and 9
                    ' give "01:05:09". The d2 format pads to two digits but does not cut longer
                    ' values.
                    CurrentTime = ((String.Format("{0:d2}:{1:d2}:{2:d2}", HoursReturn(counter2), MinutesReturn(counter), MinutesReturn(counter + 1))))
                    ' Yellow marks a timer whose value changed since the last tick; white marks
                    ' one that held still. A label is rewritten only when its text differs.
                    If CurrentTime <> CurrentTimeArray(counter2).text Then
                        CurrentTimeArray.Item(counter2).BackColor = Color.Yellow
                        CurrentTimeArray.Item(counter2).text = CurrentTime
                    Else
                        CurrentTimeArray.Item(counter2).BackColor = Color.White
                    End If
                    counter = counter + 2
                    counter2 = counter2 + 1
                Loop Until counter2 = 16
            End If
        End If
        'Relay State Code
        WriteBytesAPI(NCDComponent1, True, New Byte() {&HFE, &H7C, &H0, &H1})
        ' Command FE 7C 00 01 asks for the relay status. The reply is used only when exactly 32
        ' bytes arrive; otherwise the relay display is left as it was for this tick.
        RelayStat = ReadBytesAPI(NCDComponent1, True, 32)
        If Not RelayStat Is Nothing AndAlso RelayStat.Length = 32 Then
            ' Relay numbers 1 to 32 are passed with a second argument of (n-1)\8+1 and a third of
            ' (n-1) Mod 8. For example, relay 19 gets 3 and 2.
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
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Builds the lists in timer order, so index i stands for timer i+1 everywhere: in the tick's
    ''' reply positions, in the EEPROM offsets and in the button tags.
    ''' </summary>
    Sub PopulateDropMenus()
        CurrentTimeArray.add(CurrentTime1)
        CurrentTimeArray.add(CurrentTime2)
        CurrentTimeArray.add(CurrentTime3)
        CurrentTimeArray.add(CurrentTime4)
        CurrentTimeArray.add(CurrentTime5)
        CurrentTimeArray.add(CurrentTime6)
        CurrentTimeArray.add(CurrentTime7)
        CurrentTimeArray.add(CurrentTime8)
        CurrentTimeArray.add(CurrentTime9)
        CurrentTimeArray.add(CurrentTime10)
        CurrentTimeArray.add(CurrentTime11)
        CurrentTimeArray.add(CurrentTime12)
        CurrentTimeArray.add(CurrentTime13)
        CurrentTimeArray.add(CurrentTime14)
        CurrentTimeArray.add(CurrentTime15)
        CurrentTimeArray.add(CurrentTime16)

        TriggerTimerArray.add(TriggerTimer1)
        TriggerTimerArray.add(TriggerTimer2)
        TriggerTimerArray.add(TriggerTimer3)
        TriggerTimerArray.add(TriggerTimer4)
        TriggerTimerArray.add(TriggerTimer5)
        TriggerTimerArray.add(TriggerTimer6)
        TriggerTimerArray.add(TriggerTimer7)
        TriggerTimerArray.add(TriggerTimer8)
        TriggerTimerArray.add(TriggerTimer9)
        TriggerTimerArray.add(TriggerTimer10)
        TriggerTimerArray.add(TriggerTimer11)
        TriggerTimerArray.add(TriggerTimer12)
        TriggerTimerArray.add(TriggerTimer13)
        TriggerTimerArray.add(TriggerTimer14)
        TriggerTimerArray.add(TriggerTimer15)
        TriggerTimerArray.add(TriggerTimer16)

        CancelTimerArray.add(CancelTimer1)
        CancelTimerArray.add(CancelTimer2)
        CancelTimerArray.add(CancelTimer3)
        CancelTimerArray.add(CancelTimer4)
        CancelTimerArray.add(CancelTimer5)
        CancelTimerArray.add(CancelTimer6)
        CancelTimerArray.add(CancelTimer7)
        CancelTimerArray.add(CancelTimer8)
        CancelTimerArray.add(CancelTimer9)
        CancelTimerArray.add(CancelTimer10)
        CancelTimerArray.add(CancelTimer11)
        CancelTimerArray.add(CancelTimer12)
        CancelTimerArray.add(CancelTimer13)
        CancelTimerArray.add(CancelTimer14)
        CancelTimerArray.add(CancelTimer15)
        CancelTimerArray.add(CancelTimer16)

        HoursArray.add(Hours1)
        HoursArray.add(Hours2)
        HoursArray.add(Hours3)
        HoursArray.add(Hours4)
        HoursArray.add(Hours5)
        HoursArray.add(Hours6)
        HoursArray.add(Hours7)
        HoursArray.add(Hours8)
        HoursArray.add(Hours9)
        HoursArray.add(Hours10)
        HoursArray.add(Hours11)
        HoursArray.add(Hours12)
        HoursArray.add(Hours13)
        HoursArray.add(Hours14)
        HoursArray.add(Hours15)
        HoursArray.add(Hours16)

        MinutesArray.add(Minutes1)
        MinutesArray.add(Minutes2)
        MinutesArray.add(Minutes3)
        MinutesArray.add(Minutes4)
        MinutesArray.add(Minutes5)
        MinutesArray.add(Minutes6)
        MinutesArray.add(Minutes7)
        MinutesArray.add(Minutes8)
        MinutesArray.add(Minutes9)
        MinutesArray.add(Minutes10)
        MinutesArray.add(Minutes11)
        MinutesArray.add(Minutes12)
        MinutesArray.add(Minutes13)
        MinutesArray.add(Minutes14)
        MinutesArray.add(Minutes15)
        MinutesArray.add(Minutes16)

        SecondsArray.add(Seconds1)
        SecondsArray.add(Seconds2)
        SecondsArray.add(Seconds3)
        SecondsArray.add(Seconds4)
        SecondsArray.add(Seconds5)
        SecondsArray.add(Seconds6)
        SecondsArray.add(Seconds7)
        SecondsArray.add(Seconds8)
        SecondsArray.add(Seconds9)
        SecondsArray.add(Seconds10)
        SecondsArray.add(Seconds11)
        SecondsArray.add(Seconds12)
        SecondsArray.add(Seconds13)
        SecondsArray.add(Seconds14)
        SecondsArray.add(Seconds15)
        SecondsArray.add(Seconds16)

    End Sub
    ''' <summary>
    ''' Tag holds the 1-based timer number and is sent zero-based. A button tagged 5 sends E9 6B 04
    ''' 01; CancelTimer sends the same command with a final 0. A tag that makes the number fall
    ''' outside 0 to 255 makes CByte throw OverflowException.
    ''' </summary>
    Private Sub TriggerTimer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriggerTimer1.Click, _
        TriggerTimer2.Click, TriggerTimer3.Click, TriggerTimer4.Click, _
       TriggerTimer5.Click, TriggerTimer6.Click, TriggerTimer7.Click, _
       TriggerTimer8.Click, TriggerTimer9.Click, TriggerTimer10.Click, TriggerTimer11.Click, TriggerTimer12.Click, _
       TriggerTimer13.Click, TriggerTimer14.Click, TriggerTimer15.Click, TriggerTimer16.Click
        Dim TimerNumber As Integer
        ' Tag is read late-bound from Object, so the subtraction relies on VB converting the tag
        ' to a number at run time.
        TimerNumber = sender.tag - 1
        WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6B, CByte(TimerNumber), &H1})
    End Sub
    Private Sub CancelTimer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTimer1.Click, _
       CancelTimer2.Click, CancelTimer3.Click, CancelTimer4.Click, _
       CancelTimer5.Click, CancelTimer6.Click, CancelTimer7.Click, _
       CancelTimer8.Click, CancelTimer9.Click, CancelTimer10.Click, CancelTimer11.Click, CancelTimer12.Click, _
       CancelTimer13.Click, CancelTimer14.Click, CancelTimer15.Click, CancelTimer16.Click
        Dim TimerNumber As Integer
        TimerNumber = sender.tag - 1
        ' The final byte of 0 is the only difference from the trigger command.
        WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6B, CByte(TimerNumber), &H0})

    End Sub
    ''' <summary>
    ''' Has no Handles clause here, so it runs only where it is wired up elsewhere. It stores the
    ''' selected index as one byte at &amp;H398 plus the zero-based tag, in the block just after the
    ''' seconds. A selectedIndex of -1 cannot convert to Byte and throws.
    ''' </summary>
    Private Sub ConstantEventChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If FormLoading = False Then
            Dim IntTag As Integer
            Dim IntSelectedIndex As Integer
            IntTag = Int(sender.tag) - 1
            IntSelectedIndex = sender.selectedIndex
            StoreExtendedEEPROMonCPU(NCDComponent1, &H398 + IntTag, New Byte() {IntSelectedIndex})
        End If
    End Sub
    ''' <summary>
    ''' Writes the new hour for one timer at &amp;H368 plus the zero-based tag; Hours4, tagged 4,
    ''' writes &amp;H36B. It then calls ReloadLimits so the device uses the stored value.
    ''' </summary>
    Private Sub Hours1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hours1.ValueChanged, Hours2.ValueChanged, Hours3.ValueChanged, _
            Hours4.ValueChanged, Hours5.ValueChanged, Hours6.ValueChanged, Hours7.ValueChanged, Hours8.ValueChanged, _
            Hours9.ValueChanged, Hours10.ValueChanged, Hours11.ValueChanged, Hours12.ValueChanged, _
            Hours13.ValueChanged, Hours14.ValueChanged, Hours15.ValueChanged, Hours16.ValueChanged
        If FormLoading = False Then
            Dim IntTag As Integer
            Dim IntValue As Integer
            IntTag = Int(sender.tag) - 1
            IntValue = sender.value
            StoreExtendedEEPROMonCPU(NCDComponent1, &H368 + IntTag, New Byte() {IntValue})
            ReloadLimits()
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the hours handler, but against the minutes block at &amp;H378; Minutes16
    ''' writes &amp;H387.
    ''' </summary>
    Private Sub Minutes1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Minutes1.ValueChanged, Minutes2.ValueChanged, Minutes3.ValueChanged, Minutes4.ValueChanged, _
        Minutes5.ValueChanged, Minutes6.ValueChanged, Minutes7.ValueChanged, Minutes8.ValueChanged, _
        Minutes9.ValueChanged, Minutes10.ValueChanged, Minutes11.ValueChanged, Minutes12.ValueChanged, _
        Minutes13.ValueChanged, Minutes14.ValueChanged, Minutes15.ValueChanged, Minutes16.ValueChanged
        If FormLoading = False Then
            Dim IntTag As Integer
            Dim IntValue As Integer
            IntTag = Int(sender.tag) - 1
            IntValue = sender.value
            StoreExtendedEEPROMonCPU(NCDComponent1, &H378 + IntTag, New Byte() {IntValue})
            ReloadLimits()
        End If

    End Sub
    ''' <summary>
    ''' Same pattern against the seconds block at &amp;H388. Each change costs one EEPROM write plus
    ''' one reload command, so stepping a spinner through several values sends that pair once per
    ''' step.
    ''' </summary>
    Private Sub Seconds1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Seconds1.ValueChanged, Seconds2.ValueChanged, Seconds3.ValueChanged, Seconds4.ValueChanged, _
        Seconds5.ValueChanged, Seconds6.ValueChanged, Seconds7.ValueChanged, Seconds8.ValueChanged, _
        Seconds9.ValueChanged, Seconds10.ValueChanged, Seconds11.ValueChanged, Seconds12.ValueChanged, _
        Seconds13.ValueChanged, Seconds14.ValueChanged, Seconds15.ValueChanged, Seconds16.ValueChanged

        If FormLoading = False Then
            Dim IntTag As Integer
            Dim IntValue As Integer
            IntTag = Int(sender.tag) - 1
            IntValue = sender.value
            StoreExtendedEEPROMonCPU(NCDComponent1, &H388 + IntTag, New Byte() {IntValue})
            ReloadLimits()
        End If

    End Sub
    ''' <summary>
    ''' Sends E9 68 after each single-byte store, so the device reloads the hour, minute and second
    ''' limits from its EEPROM.
    ''' </summary>
    Sub ReloadLimits()
        WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H68})
    End Sub

#End Region

    ''' <summary>
    ''' Polling is paused while the modal relay map runs, because that form is given the same
    ''' NCDComponent1 and would otherwise share the connection with Timer1's ticks.
    ''' </summary>
    Private Sub DetailMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailMap.Click
        Timer1.Enabled = False
        Dim frmRelayStatusMapTENew As New frmRelayStatusMap
        frmRelayStatusMapTENew.NCDComponent1 = NCDComponent1
        frmRelayStatusMapTENew.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' explicitly before polling resumes.
        frmRelayStatusMapTENew.Dispose()
        Timer1.Enabled = True
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub
End Class
