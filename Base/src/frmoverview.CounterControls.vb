' Manages the device counters on the overview form: it gathers the per-counter controls into
' indexed lists and exchanges byte commands with the device through NCDLib on NCDComponent1. Each
' counter button and setting editor turns the sender's Tag into a zero-based counter index and
' sends a request that carries that index. The two bytes read back go to ShowTestCounter and
' ShowBinary. Setting editors first store one value in a 16-entry EEPROM block for that setting,
' then call ReloadLimits and ChangeCounterDisplay in that order. ReadRawCounterValues indexes
' TestCounterValueArray, which Define_Arrays fills, so Define_Arrays must run first; the
' FormLoading flag keeps the setting editors from writing while the form is loading.
Imports NCD
Imports ConfigurationUtility

Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the lookup lists that turn a zero-based counter or relay index into a control. In
    ''' every list, position k holds the control whose name ends in k+1. For example, index 0 is
    ''' Sensor1 and CounterRaw1, and index 15 is Sensor16.
    ''' </summary>
    Public Sub Define_Arrays()

        ' SensorSummary is not re-created with New here, so this sub only appends to it. A second
        ' call would add the 16 sensors again, and indexes 16 and above would then point to
        ' duplicates.
        SensorSummary.add(Sensor1)
        SensorSummary.add(Sensor2)
        SensorSummary.add(Sensor3)
        SensorSummary.add(Sensor4)
        SensorSummary.add(Sensor5)
        SensorSummary.add(Sensor6)
        SensorSummary.add(Sensor7)
        SensorSummary.add(Sensor8)
        SensorSummary.add(Sensor9)
        SensorSummary.add(Sensor10)
        SensorSummary.add(Sensor11)
        SensorSummary.add(Sensor12)
        SensorSummary.add(Sensor13)
        SensorSummary.add(Sensor14)
        SensorSummary.add(Sensor15)
        SensorSummary.add(Sensor16)


        ' Unlike SensorSummary, this list and the other test-counter and bit lists get a fresh
        ' ArrayList, so repeated calls leave them at 16 entries or 8 entries.
        TestCounterValueArray = New ArrayList
        TestCounterValueArray.Add(CounterRaw1)
        TestCounterValueArray.Add(CounterRaw2)
        TestCounterValueArray.Add(CounterRaw3)
        TestCounterValueArray.Add(CounterRaw4)
        TestCounterValueArray.Add(CounterRaw5)
        TestCounterValueArray.Add(CounterRaw6)
        TestCounterValueArray.Add(CounterRaw7)
        TestCounterValueArray.Add(CounterRaw8)
        TestCounterValueArray.Add(CounterRaw9)
        TestCounterValueArray.Add(CounterRaw10)
        TestCounterValueArray.Add(CounterRaw11)
        TestCounterValueArray.Add(CounterRaw12)
        TestCounterValueArray.Add(CounterRaw13)
        TestCounterValueArray.Add(CounterRaw14)
        TestCounterValueArray.Add(CounterRaw15)
        TestCounterValueArray.Add(CounterRaw16)

        TestCounterUpArray = New ArrayList
        TestCounterUpArray.Add(TestUp1)
        TestCounterUpArray.Add(TestUp2)
        TestCounterUpArray.Add(TestUp3)
        TestCounterUpArray.Add(TestUp4)
        TestCounterUpArray.Add(TestUp5)
        TestCounterUpArray.Add(TestUp6)
        TestCounterUpArray.Add(TestUp7)
        TestCounterUpArray.Add(TestUp8)
        TestCounterUpArray.Add(TestUp9)
        TestCounterUpArray.Add(TestUp10)
        TestCounterUpArray.Add(TestUp11)
        TestCounterUpArray.Add(TestUp12)
        TestCounterUpArray.Add(TestUp13)
        TestCounterUpArray.Add(TestUp14)
        TestCounterUpArray.Add(TestUp15)
        TestCounterUpArray.Add(TestUp16)

        TestCounterDownArray = New ArrayList
        TestCounterDownArray.Add(TestDown1)
        TestCounterDownArray.Add(TestDown2)
        TestCounterDownArray.Add(TestDown3)
        TestCounterDownArray.Add(TestDown4)
        TestCounterDownArray.Add(TestDown5)
        TestCounterDownArray.Add(TestDown6)
        TestCounterDownArray.Add(TestDown7)
        TestCounterDownArray.Add(TestDown8)
        TestCounterDownArray.Add(TestDown9)
        TestCounterDownArray.Add(TestDown10)
        TestCounterDownArray.Add(TestDown11)
        TestCounterDownArray.Add(TestDown12)
        TestCounterDownArray.Add(TestDown13)
        TestCounterDownArray.Add(TestDown14)
        TestCounterDownArray.Add(TestDown15)
        TestCounterDownArray.Add(TestDown16)

        ' Each BinByteArrayN holds the eight bit controls of counter N, with B0 at position 0
        ' through B7 at position 7.
        BinByteArray1 = New ArrayList
        BinByteArray1.Add(B0_1)
        BinByteArray1.Add(B1_1)
        BinByteArray1.Add(B2_1)
        BinByteArray1.Add(B3_1)
        BinByteArray1.Add(B4_1)
        BinByteArray1.Add(B5_1)
        BinByteArray1.Add(B6_1)
        BinByteArray1.Add(B7_1)


        BinByteArray2 = New ArrayList
        BinByteArray2.Add(B0_2)
        BinByteArray2.Add(B1_2)
        BinByteArray2.Add(B2_2)
        BinByteArray2.Add(B3_2)
        BinByteArray2.Add(B4_2)
        BinByteArray2.Add(B5_2)
        BinByteArray2.Add(B6_2)
        BinByteArray2.Add(B7_2)


        BinByteArray3 = New ArrayList
        BinByteArray3.Add(B0_3)
        BinByteArray3.Add(B1_3)
        BinByteArray3.Add(B2_3)
        BinByteArray3.Add(B3_3)
        BinByteArray3.Add(B4_3)
        BinByteArray3.Add(B5_3)
        BinByteArray3.Add(B6_3)
        BinByteArray3.Add(B7_3)

        BinByteArray4 = New ArrayList
        BinByteArray4.Add(B0_4)
        BinByteArray4.Add(B1_4)
        BinByteArray4.Add(B2_4)
        BinByteArray4.Add(B3_4)
        BinByteArray4.Add(B4_4)
        BinByteArray4.Add(B5_4)
        BinByteArray4.Add(B6_4)
        BinByteArray4.Add(B7_4)

        BinByteArray5 = New ArrayList
        BinByteArray5.Add(B0_5)
        BinByteArray5.Add(B1_5)
        BinByteArray5.Add(B2_5)
        BinByteArray5.Add(B3_5)
        BinByteArray5.Add(B4_5)
        BinByteArray5.Add(B5_5)
        BinByteArray5.Add(B6_5)
        BinByteArray5.Add(B7_5)

        BinByteArray6 = New ArrayList
        BinByteArray6.Add(B0_6)
        BinByteArray6.Add(B1_6)
        BinByteArray6.Add(B2_6)
        BinByteArray6.Add(B3_6)
        BinByteArray6.Add(B4_6)
        BinByteArray6.Add(B5_6)
        BinByteArray6.Add(B6_6)
        BinByteArray6.Add(B7_6)

        BinByteArray7 = New ArrayList
        BinByteArray7.Add(B0_7)
        BinByteArray7.Add(B1_7)
        BinByteArray7.Add(B2_7)
        BinByteArray7.Add(B3_7)
        BinByteArray7.Add(B4_7)
        BinByteArray7.Add(B5_7)
        BinByteArray7.Add(B6_7)
        BinByteArray7.Add(B7_7)

        BinByteArray8 = New ArrayList
        BinByteArray8.Add(B0_8)
        BinByteArray8.Add(B1_8)
        BinByteArray8.Add(B2_8)
        BinByteArray8.Add(B3_8)
        BinByteArray8.Add(B4_8)
        BinByteArray8.Add(B5_8)
        BinByteArray8.Add(B6_8)
        BinByteArray8.Add(B7_8)

        BinByteArray9 = New ArrayList
        BinByteArray9.Add(B0_9)
        BinByteArray9.Add(B1_9)
        BinByteArray9.Add(B2_9)
        BinByteArray9.Add(B3_9)
        BinByteArray9.Add(B4_9)
        BinByteArray9.Add(B5_9)
        BinByteArray9.Add(B6_9)
        BinByteArray9.Add(B7_9)

        BinByteArray10 = New ArrayList
        BinByteArray10.Add(B0_10)
        BinByteArray10.Add(B1_10)
        BinByteArray10.Add(B2_10)
        BinByteArray10.Add(B3_10)
        BinByteArray10.Add(B4_10)
        BinByteArray10.Add(B5_10)
        BinByteArray10.Add(B6_10)
        BinByteArray10.Add(B7_10)


        BinByteArray11 = New ArrayList
        BinByteArray11.Add(B0_11)
        BinByteArray11.Add(B1_11)
        BinByteArray11.Add(B2_11)
        BinByteArray11.Add(B3_11)
        BinByteArray11.Add(B4_11)
        BinByteArray11.Add(B5_11)
        BinByteArray11.Add(B6_11)
        BinByteArray11.Add(B7_11)

        BinByteArray12 = New ArrayList
        BinByteArray12.Add(B0_12)
        BinByteArray12.Add(B1_12)
        BinByteArray12.Add(B2_12)
        BinByteArray12.Add(B3_12)
        BinByteArray12.Add(B4_12)
        BinByteArray12.Add(B5_12)
        BinByteArray12.Add(B6_12)
        BinByteArray12.Add(B7_12)

        BinByteArray13 = New ArrayList
        BinByteArray13.Add(B0_13)
        BinByteArray13.Add(B1_13)
        BinByteArray13.Add(B2_13)
        BinByteArray13.Add(B3_13)
        BinByteArray13.Add(B4_13)
        BinByteArray13.Add(B5_13)
        BinByteArray13.Add(B6_13)
        BinByteArray13.Add(B7_13)

        BinByteArray14 = New ArrayList
        BinByteArray14.Add(B0_14)
        BinByteArray14.Add(B1_14)
        BinByteArray14.Add(B2_14)
        BinByteArray14.Add(B3_14)
        BinByteArray14.Add(B4_14)
        BinByteArray14.Add(B5_14)
        BinByteArray14.Add(B6_14)
        BinByteArray14.Add(B7_14)

        BinByteArray15 = New ArrayList
        BinByteArray15.Add(B0_15)
        BinByteArray15.Add(B1_15)
        BinByteArray15.Add(B2_15)
        BinByteArray15.Add(B3_15)
        BinByteArray15.Add(B4_15)
        BinByteArray15.Add(B5_15)
        BinByteArray15.Add(B6_15)
        BinByteArray15.Add(B7_15)

        BinByteArray16 = New ArrayList
        BinByteArray16.Add(B0_16)
        BinByteArray16.Add(B1_16)
        BinByteArray16.Add(B2_16)
        BinByteArray16.Add(B3_16)
        BinByteArray16.Add(B4_16)
        BinByteArray16.Add(B5_16)
        BinByteArray16.Add(B6_16)
        BinByteArray16.Add(B7_16)

        ' Nests the sixteen bit lists, so BinaryArray(i)(b) is bit b of counter i+1. For example,
        ' BinaryArray(2)(5) is B5_3.
        BinaryArray = New ArrayList
        BinaryArray.Add(BinByteArray1)
        BinaryArray.Add(BinByteArray2)
        BinaryArray.Add(BinByteArray3)
        BinaryArray.Add(BinByteArray4)
        BinaryArray.Add(BinByteArray5)
        BinaryArray.Add(BinByteArray6)
        BinaryArray.Add(BinByteArray7)
        BinaryArray.Add(BinByteArray8)
        BinaryArray.Add(BinByteArray9)
        BinaryArray.Add(BinByteArray10)
        BinaryArray.Add(BinByteArray11)
        BinaryArray.Add(BinByteArray12)
        BinaryArray.Add(BinByteArray13)
        BinaryArray.Add(BinByteArray14)
        BinaryArray.Add(BinByteArray15)
        BinaryArray.Add(BinByteArray16)

        ' CurrentTimeArray, TriggerTimerArray, CancelTimerArray and RelayArray are also appended
        ' to without being re-created, so they share SensorSummary's duplicate risk on repeat
        ' calls.
        CurrentTimeArray.Add(CurrentTime1)
        CurrentTimeArray.Add(CurrentTime2)
        CurrentTimeArray.Add(CurrentTime3)
        CurrentTimeArray.Add(CurrentTime4)
        CurrentTimeArray.Add(CurrentTime5)
        CurrentTimeArray.Add(CurrentTime6)
        CurrentTimeArray.Add(CurrentTime7)
        CurrentTimeArray.Add(CurrentTime8)
        CurrentTimeArray.Add(CurrentTime9)
        CurrentTimeArray.Add(CurrentTime10)
        CurrentTimeArray.Add(CurrentTime11)
        CurrentTimeArray.Add(CurrentTime12)
        CurrentTimeArray.Add(CurrentTime13)
        CurrentTimeArray.Add(CurrentTime14)
        CurrentTimeArray.Add(CurrentTime15)
        CurrentTimeArray.Add(CurrentTime16)

        TriggerTimerArray.Add(TriggerTimer1)
        TriggerTimerArray.Add(TriggerTimer2)
        TriggerTimerArray.Add(TriggerTimer3)
        TriggerTimerArray.Add(TriggerTimer4)
        TriggerTimerArray.Add(TriggerTimer5)
        TriggerTimerArray.Add(TriggerTimer6)
        TriggerTimerArray.Add(TriggerTimer7)
        TriggerTimerArray.Add(TriggerTimer8)
        TriggerTimerArray.Add(TriggerTimer9)
        TriggerTimerArray.Add(TriggerTimer10)
        TriggerTimerArray.Add(TriggerTimer11)
        TriggerTimerArray.Add(TriggerTimer12)
        TriggerTimerArray.Add(TriggerTimer13)
        TriggerTimerArray.Add(TriggerTimer14)
        TriggerTimerArray.Add(TriggerTimer15)
        TriggerTimerArray.Add(TriggerTimer16)

        CancelTimerArray.Add(CancelTimer1)
        CancelTimerArray.Add(CancelTimer2)
        CancelTimerArray.Add(CancelTimer3)
        CancelTimerArray.Add(CancelTimer4)
        CancelTimerArray.Add(CancelTimer5)
        CancelTimerArray.Add(CancelTimer6)
        CancelTimerArray.Add(CancelTimer7)
        CancelTimerArray.Add(CancelTimer8)
        CancelTimerArray.Add(CancelTimer9)
        CancelTimerArray.Add(CancelTimer10)
        CancelTimerArray.Add(CancelTimer11)
        CancelTimerArray.Add(CancelTimer12)
        CancelTimerArray.Add(CancelTimer13)
        CancelTimerArray.Add(CancelTimer14)
        CancelTimerArray.Add(CancelTimer15)
        CancelTimerArray.Add(CancelTimer16)


        ' RelayArray holds 32 entries, twice as many as the counter lists, so relay indexes run
        ' from 0 to 31.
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

        ' The second block continues the same list, so index 16 is Relay17 and index 31 is
        ' Relay32.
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
    End Sub

    ''' <summary>
    ''' Shared click handler for all sixteen down buttons. The button's Tag, which runs from 1 to
    ''' 16, becomes Index. For example, Tag "4" gives Index 3, and the request {233, 102, 3} goes
    ''' out before a two-byte reply is read.
    ''' </summary>
    Private Sub CountDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestDown1.Click, TestDown2.Click, TestDown3.Click, TestDown4.Click, TestDown5.Click, TestDown6.Click, TestDown7.Click, TestDown8.Click, TestDown9.Click, TestDown10.Click, TestDown11.Click, TestDown12.Click, TestDown13.Click, TestDown14.Click, TestDown15.Click, TestDown16.Click
        Dim Index As Integer
        Dim TempArray() As Byte
        'On déclare l'index de la commande
        Index = Int(sender.tag) - 1
        'Write to the NCD component
        NCDLib.WriteBytesAPI(NCDComponent1, True, {233, 102, Index})

        'Read data from the NCD component
        TempArray = NCDLib.ReadBytesAPI(NCDComponent1, True, 2)

        'Check to see if we got data
        If TempArray IsNot Nothing Then
            ' Byte 0 of the reply is passed as the counter value and byte 1 goes to the bit
            ' display for the same counter. If the read returns Nothing, the display keeps its old
            ' values.
            ShowTestCounter(Index, TempArray(0))
            ShowBinary(Index, TempArray(1))
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as CountDown, except the middle command byte is 103 instead of 102, so the up
    ''' and down paths differ only in that byte.
    ''' </summary>
    Private Sub CountUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles TestUp1.Click, TestUp2.Click, TestUp3.Click, TestUp4.Click, TestUp5.Click, TestUp6.Click, TestUp7.Click, TestUp8.Click, TestUp9.Click, TestUp10.Click, TestUp11.Click, TestUp12.Click, TestUp13.Click, TestUp14.Click, TestUp15.Click, TestUp16.Click
        Dim Index As Integer
        Dim TempArray() As Byte

        'On déclare l'index de la commande
        Index = Int(sender.tag) - 1
        'Write to the NCD component
        NCDLib.WriteBytesAPI(NCDComponent1, True, {233, 103, Index})

        'Read data from the NCD component
        TempArray = NCDLib.ReadBytesAPI(NCDComponent1, True, 2)

        'Check to see if we got data
        If TempArray IsNot Nothing Then
            ' Uses the same reply layout as CountDown: byte 0 is the counter value and byte 1 is
            ' the bit pattern.
            ShowTestCounter(Index, TempArray(0))
            ShowBinary(Index, TempArray(1))
        End If
    End Sub

    ''' <summary>
    ''' Sends one request for all counters and reads 16 bytes back, one raw value per counter in
    ''' index order.
    ''' </summary>
    Public Sub ReadRawCounterValues()
        Dim TempArray() As Byte
        'Write to the NCD component
        NCDLib.WriteBytesAPI(NCDComponent1, True, {233, 101, 1})

        'Read data from the NCD component
        TempArray = NCDLib.ReadBytesAPI(NCDComponent1, True, 16)
        'Check to see if we got data

        If TempArray IsNot Nothing Then

            ' The loop reads TempArray(0) through TempArray(15), so it relies on the reply holding
            ' the 16 bytes requested.
            For i As Integer = 0 To 15

                ' Shows the raw byte as decimal text, for example a byte of 200 displays as "200".
                TestCounterValueArray(i).Text = (TempArray(i)).ToString

                ' Each counter then gets its own ChangeCounterDisplay round trip, so one refresh
                ' costs one 16-byte read plus sixteen two-byte reads.
                ChangeCounterDisplay(i)

            Next

        End If

    End Sub


    'Entrée = ComboBox DataType
    Private Sub ChangeCounterType(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting SelectedIndex while the form loads would otherwise write to the device's EEPROM
        ' for every combo box being filled.
        If FormLoading = False Then
            Dim Index As Integer
            Dim data As Integer
            ' The combo box's Tag, from 1 to 16, selects the counter, in the same way as the
            ' button handlers.
            Index = Int(sender.tag) - 1
            data = sender.SelectedIndex
            ' Counter types live at EEPROM addresses 856 to 871. For example, Tag "4" gives Index
            ' 3 and writes the selected index to address 859.
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 856 + Index, {data})
            ' The store is followed by a reload, so the display request on the next line is
            ' answered with the new setting in place.
            ReloadLimits()
            ' Reads back the counter's value and bits under the new type.
            ChangeCounterDisplay(Index)
        End If
    End Sub

    ''' <summary>
    ''' Sends only the two bytes {233, 104} and reads nothing back. Every setting editor here calls
    ''' it right after storing to EEPROM and before ChangeCounterDisplay.
    ''' </summary>
    Public Sub ReloadLimits()
        NCDLib.WriteBytesAPI(NCDComponent1, True, {233, 104})
    End Sub

    ''' <summary>
    ''' Requests the current value of one counter with {233, 105, Index} and routes the two-byte
    ''' reply the same way as the up and down handlers. ReadRawCounterValues and all setting editors
    ''' share this path.
    ''' </summary>
    Public Sub ChangeCounterDisplay(ByVal Index As Integer)
        Dim TempArray() As Byte

        'Write to the NCD component
        NCDLib.WriteBytesAPI(NCDComponent1, True, {233, 105, Index})

        'Read data from the NCD component
        TempArray = NCDLib.ReadBytesAPI(NCDComponent1, True, 2)

        'Check to see if we got data
        If TempArray IsNot Nothing Then
            ' Byte 0 goes to the counter text and byte 1 to that counter's bits. Nothing changes
            ' on screen when no data comes back.
            ShowTestCounter(Index, TempArray(0))
            ShowBinary(Index, TempArray(1))
        End If

    End Sub
    ''' <summary>
    ''' Handles edits to a counter's minimum. The minimum is kept below the maximum before anything
    ''' is stored.
    ''' </summary>
    Private Sub MinimumChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If FormLoading = False Then
            Dim Index As Integer
            Dim data As Integer
            Index = Int(sender.tag) - 1
            'We first make sure the minimum is not superior to the maximum,
            'in such a case, we have to change the maximum at the same time as the min
            If MinArray(Index).value >= MaxArray(Index).value Then
                ' The minimum is pulled down to one below the maximum, and the maximum is left as
                ' it is. For example, with a maximum of 10, entering 12 or 10 sets the minimum to
                ' 9.
                MinArray(Index).value = MaxArray(Index).value - 1
            End If

            ' The stored value is the adjusted one, so the device never receives a minimum equal
            ' to or above the maximum shown on the form.
            data = MinArray(Index).value

            ' Minimums occupy EEPROM addresses 824 to 839. For example, Index 0 writes to 824 and
            ' Index 15 writes to 839.
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 824 + Index, {data})
            ReloadLimits()
            ChangeCounterDisplay(Index)

        End If

    End Sub

    ''' <summary>
    ''' Handles edits to a counter's maximum. It mirrors MinimumChanged, but here the maximum is
    ''' adjusted to stay above the minimum.
    ''' </summary>
    Private Sub MaximumChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If FormLoading = False Then
            Dim Index As Integer
            Dim data As Integer
            Index = Int(sender.tag) - 1
            'We first make sure the maximum is not below to the minimum,if we delete a value from the
            'max and it goes below min
            'in such a case, we have to change the min at the same time as the max
            If MaxArray(Index).value <= MinArray(Index).value Then
                ' The maximum is raised to one above the minimum, and the minimum is left as it
                ' is. For example, with a minimum of 5, entering 3 sets the maximum to 6.
                MaxArray(Index).value = MinArray(Index).value + 1
            End If

            data = MaxArray(Index).value

            ' Maximums occupy EEPROM addresses 840 to 855, the block right after the minimums.
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 840 + Index, {data})
            ReloadLimits()
            ChangeCounterDisplay(Index)
        End If
    End Sub

    ''' <summary>
    ''' Handles edits to a counter's power-up value. The value is clamped into the counter's
    ''' minimum–maximum range before it is stored.
    ''' </summary>
    Private Sub PowerUpChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If FormLoading = False Then
            Dim Index As Integer
            Dim data As Integer
            Index = Int(sender.tag) - 1
            'We then fix the new value not below to go beyond the accepted minimum and maximum
            If PowerUpArray(Index).value < MinArray(Index).value Then
                ' A value below the range snaps to the minimum. For example, with a range of 2 to
                ' 8, entering 1 gives 2.
                PowerUpArray(Index).value = MinArray(Index).Value
            ElseIf PowerUpArray(Index).value > MaxArray(Index).value Then
                ' A value above the range snaps to the maximum. For example, with a range of 2 to
                ' 8, entering 10 gives 8, while values from 2 to 8 pass through unchanged.
                PowerUpArray(Index).value = MaxArray(Index).Value
            End If
            data = PowerUpArray(Index).value
            ' Power-up values occupy EEPROM addresses 808 to 823. The four settings thus fill
            ' consecutive 16-byte blocks from 808 to 871: power-up, minimum, maximum, then type.
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 808 + Index, {data})
            ReloadLimits()
            ' Refreshes the counter through the same reload-then-read sequence used by the other
            ' setting editors.
            ChangeCounterDisplay(Index)
        End If

    End Sub


End Class
