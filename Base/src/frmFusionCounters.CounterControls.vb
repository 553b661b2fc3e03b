' Handles the per-counter settings and live values of the form, along with a timer that polls
' relay status, all through byte commands on NCDComponent1. Define_Arrays gathers the numbered
' controls into lists, so a handler can turn a control's Tag into a zero-based index and reach the
' matching controls in the other lists. It must run before any handler below. Each setting is
' stored as one byte in extended EEPROM, followed by command 104 and then a 105 query that redraws
' that counter. Every settings handler does nothing while FormLoading is true.
Imports ConfigurationUtility

Partial Public Class frmFusionCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the lookup lists that the handlers index. Each per-counter list holds 16 controls,
    ''' and position N belongs to the controls numbered N+1. For example, MinArray(0) is Min1 and
    ''' PowerUpArray(15) is PowerUp16. Any Index from 0 to 15 therefore reaches the same counter in
    ''' every list.
    ''' </summary>
    Sub Define_Arrays()
        'define the TextBox Arrays and Combo,min,max power up arrays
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

        MinArray = New ArrayList
        MinArray.Add(Min1)
        MinArray.Add(Min2)
        MinArray.Add(Min3)
        MinArray.Add(Min4)
        MinArray.Add(Min5)
        MinArray.Add(Min6)
        MinArray.Add(Min7)
        MinArray.Add(Min8)
        MinArray.Add(Min9)
        MinArray.Add(Min10)
        MinArray.Add(Min11)
        MinArray.Add(Min12)
        MinArray.Add(Min13)
        MinArray.Add(Min14)
        MinArray.Add(Min15)
        MinArray.Add(Min16)

        MaxArray = New ArrayList
        MaxArray.Add(Max1)
        MaxArray.Add(Max2)
        MaxArray.Add(Max3)
        MaxArray.Add(Max4)
        MaxArray.Add(Max5)
        MaxArray.Add(Max6)
        MaxArray.Add(Max7)
        MaxArray.Add(Max8)
        MaxArray.Add(Max9)
        MaxArray.Add(Max10)
        MaxArray.Add(Max11)
        MaxArray.Add(Max12)
        MaxArray.Add(Max13)
        MaxArray.Add(Max14)
        MaxArray.Add(Max15)
        MaxArray.Add(Max16)

        PowerUpArray = New ArrayList
        PowerUpArray.Add(PowerUp1)
        PowerUpArray.Add(PowerUp2)
        PowerUpArray.Add(PowerUp3)
        PowerUpArray.Add(PowerUp4)
        PowerUpArray.Add(PowerUp5)
        PowerUpArray.Add(PowerUp6)
        PowerUpArray.Add(PowerUp7)
        PowerUpArray.Add(PowerUp8)
        PowerUpArray.Add(PowerUp9)
        PowerUpArray.Add(PowerUp10)
        PowerUpArray.Add(PowerUp11)
        PowerUpArray.Add(PowerUp12)
        PowerUpArray.Add(PowerUp13)
        PowerUpArray.Add(PowerUp14)
        PowerUpArray.Add(PowerUp15)
        PowerUpArray.Add(PowerUp16)

        CounterTypeArray = New ArrayList
        CounterTypeArray.Add(CounterType1)
        CounterTypeArray.Add(CounterType2)
        CounterTypeArray.Add(CounterType3)
        CounterTypeArray.Add(CounterType4)
        CounterTypeArray.Add(CounterType5)
        CounterTypeArray.Add(CounterType6)
        CounterTypeArray.Add(CounterType7)
        CounterTypeArray.Add(CounterType8)
        CounterTypeArray.Add(CounterType9)
        CounterTypeArray.Add(CounterType10)
        CounterTypeArray.Add(CounterType11)
        CounterTypeArray.Add(CounterType12)
        CounterTypeArray.Add(CounterType13)
        CounterTypeArray.Add(CounterType14)
        CounterTypeArray.Add(CounterType15)
        CounterTypeArray.Add(CounterType16)

        ' Each counter has its own list of eight controls, B0 to B7. The suffix is the counter
        ' number, so BinByteArray3 holds B0_3 through B7_3.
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

        ' BinaryArray is a list of lists. BinaryArray(Index) gives the eight controls for one
        ' counter, and a second index from 0 to 7 picks one of them.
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

    End Sub
    ''' <summary>
    ''' A single handler serves all 16 down buttons. It sends 102 with the counter index, then reads
    ''' two bytes back. The first byte goes to ShowTestCounter and the second to ShowBinary for that
    ''' counter.
    ''' </summary>
    Private Sub CountDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestDown11.Click, TestDown8.Click, TestDown7.Click, TestDown6.Click, TestDown5.Click, TestDown4.Click, TestDown3.Click, TestDown2.Click, TestDown15.Click, TestDown14.Click, TestDown13.Click, TestDown12.Click, TestDown10.Click, TestDown9.Click, TestDown16.Click, TestDown1.Click

        ' The Tag must hold the button's number from 1 to 16, which gives an Index of 0 to 15. For
        ' example, Tag "4" gives Index 3, which selects CounterRaw4 and BinByteArray4. A Tag that
        ' is not numeric makes Int throw.
        Dim Index As Integer = Int(sender.tag) - 1 'Tag = button number
        Dim WStr(2) As Byte
        WStr(0) = 233 'Security 1
        WStr(1) = 102
        ' Index is sent as the third byte, so it must fit in 0 to 255. Storing a larger value in a
        ' Byte raises an OverflowException.
        WStr(2) = Index
        WriteBytesAPI(NCDComponent1, True, WStr)
        Dim BB() As Byte
        ' If nothing comes back, the read returns Nothing and the displays keep their old values.
        BB = ReadBytesAPI(NCDComponent1, True, 2)
        If (BB IsNot Nothing) Then
            ShowTestCounter(Index, BB(0))
            ShowBinary(Index, BB(1))
        End If
    End Sub
    ''' <summary>
    ''' Works the same way as CountDown, except that the command byte is 103. It reads the same
    ''' two-byte reply and updates the same displays.
    ''' </summary>
    Private Sub CountUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestUp11.Click, TestUp8.Click, TestUp7.Click, TestUp6.Click, TestUp5.Click, TestUp4.Click, TestUp3.Click, TestUp2.Click, TestUp15.Click, TestUp14.Click, TestUp13.Click, TestUp12.Click, TestUp10.Click, TestUp9.Click, TestUp16.Click, TestUp1.Click

        Dim Index As Integer = Int(sender.tag) - 1 'Tag = button number
        Dim WStr(2) As Byte
        WStr(0) = 233 'Security 1
        WStr(1) = 103
        WStr(2) = Index
        WriteBytesAPI(NCDComponent1, True, WStr)
        Dim BB() As Byte
        BB = ReadBytesAPI(NCDComponent1, True, 2)
        If (BB IsNot Nothing) Then
            ShowTestCounter(Index, BB(0))
            ShowBinary(Index, BB(1))
        End If
    End Sub
    ''' <summary>
    ''' Uses one command to fetch all 16 raw values. It then calls ChangeCounterDisplay once per
    ''' counter, so a full refresh makes 17 write and read exchanges with the device.
    ''' </summary>
    Sub ReadRawCounterValues()
        Dim Index As Integer
        Dim WStr(2) As Byte 'Builds a write string
        WStr(0) = 233 'Security 1
        WStr(1) = 101 'reads the Raw Counter Values
        ' The third byte is fixed at 1 here. It does not select a counter the way Index does in
        ' the other commands.
        WStr(2) = 1
        WriteBytesAPI(NCDComponent1, True, WStr)
        Dim BB() As Byte
        ' The reply is read as 16 bytes, one per counter, in counter order. BB(0) goes to
        ' CounterRaw1 and BB(15) goes to CounterRaw16.
        BB = ReadBytesAPI(NCDComponent1, True, 16)
        If (BB IsNot Nothing) Then
            For Index = 0 To 15
                TestCounterValueArray(Index).Text = BB(Index).ToString
                ' This sits inside the loop, so the value written to the text box is followed at
                ' once by a 105 query for that same counter.
                ChangeCounterDisplay(Index)
            Next
        End If
    End Sub
    ''' <summary>
    ''' The counter type is the combo box's SelectedIndex. It is stored as one byte at 0x358 plus
    ''' Index, so the 16 counters use 0x358 through 0x367.
    ''' </summary>
    Private Sub ChangeCounterType(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CounterType9.SelectedIndexChanged, CounterType8.SelectedIndexChanged, CounterType7.SelectedIndexChanged, CounterType6.SelectedIndexChanged, CounterType5.SelectedIndexChanged, CounterType4.SelectedIndexChanged, CounterType3.SelectedIndexChanged, CounterType2.SelectedIndexChanged, CounterType16.SelectedIndexChanged, CounterType15.SelectedIndexChanged, CounterType14.SelectedIndexChanged, CounterType13.SelectedIndexChanged, CounterType12.SelectedIndexChanged, CounterType11.SelectedIndexChanged, CounterType10.SelectedIndexChanged, CounterType1.SelectedIndexChanged

        ' While the form is filling its controls, selection changes raise this event too. The
        ' guard stops those loads from being written back to EEPROM.
        If FormLoading = False Then
            Dim Index As Integer = Int(sender.tag) - 1
            Dim A As Integer = sender.SelectedIndex
            Dim WStr(0) As Byte
            'Save the Counter Type
            WStr(0) = A
            StoreExtendedEEPROMonCPU(NCDComponent1, &H358 + Index, WStr)
            ' The order is store, then command 104, then the 105 query. The display is read only
            ' after the device has been told to reload its limits.
            ReloadLimits()
            ChangeCounterDisplay(Index)
        End If
    End Sub
    ''' <summary>
    ''' Sends only the two bytes 233 and 104. No reply is read, so the next exchange on
    ''' NCDComponent1 is the first read after it.
    ''' </summary>
    Public Sub ReloadLimits()
        Dim WStr(1) As Byte 'Builds a write string
        WStr(0) = 233 'Security 1
        WStr(1) = 104
        WriteBytesAPI(NCDComponent1, True, WStr)
    End Sub
    ''' <summary>
    ''' Asks the device for one counter's display bytes with command 105 plus Index. The first reply
    ''' byte goes to ShowTestCounter and the second to ShowBinary, the same as the count buttons.
    ''' Index must be 0 to 15 to fit the lists.
    ''' </summary>
    Public Sub ChangeCounterDisplay(ByVal Index As Integer)

        Dim WStr(2) As Byte 'Builds a write string
        WStr(0) = 233 'Security 1
        WStr(1) = 105
        WStr(2) = Index
        WriteBytesAPI(NCDComponent1, True, WStr)
        Dim BB() As Byte
        BB = ReadBytesAPI(NCDComponent1, True, 2)
        If (BB IsNot Nothing) Then
            ShowTestCounter(Index, BB(0))
            ShowBinary(Index, BB(1))
        End If
    End Sub
    ''' <summary>
    ''' Keeps Min strictly below Max before storing it. For example, with Max at 10, entering a Min
    ''' of 10 or 12 is pulled back to 9, and 9 is what gets saved.
    ''' </summary>
    Private Sub MinimumChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Min9.ValueChanged, Min8.ValueChanged, Min7.ValueChanged, Min6.ValueChanged, Min5.ValueChanged, Min4.ValueChanged, Min3.ValueChanged, Min2.ValueChanged, Min16.ValueChanged, Min15.ValueChanged, Min14.ValueChanged, Min13.ValueChanged, Min12.ValueChanged, Min11.ValueChanged, Min10.ValueChanged, Min1.ValueChanged

        If FormLoading = False Then
            Dim Index As Integer = Int(sender.tag) - 1
            If MinArray(Index).value >= MaxArray(Index).value Then MinArray(Index).value = MaxArray(Index).value - 1
            ' The saved byte is the corrected control value, not the value the user typed. It must
            ' be 0 to 255, or the Byte assignment overflows.
            Dim B As Integer = MinArray(Index).value
            Dim WStr(0) As Byte
            'Save the Limit Min
            WStr(0) = B
            ' The Min block starts at 0x338, which is 16 bytes after the power-up block at 0x328.
            ' Counter 16 writes to 0x347, just below the Max block at 0x348.
            StoreExtendedEEPROMonCPU(NCDComponent1, &H338 + Index, WStr)
            ReloadLimits()
            ChangeCounterDisplay(Index)
        End If
    End Sub
    ''' <summary>
    ''' The mirror of MinimumChanged. Max is pushed up to at least Min plus 1. For example, with Min
    ''' at 5, entering a Max of 5 or 3 becomes 6.
    ''' </summary>
    Private Sub MaximumChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Max9.ValueChanged, Max8.ValueChanged, Max7.ValueChanged, Max6.ValueChanged, Max5.ValueChanged, Max4.ValueChanged, Max3.ValueChanged, Max2.ValueChanged, Max16.ValueChanged, Max15.ValueChanged, Max14.ValueChanged, Max13.ValueChanged, Max12.ValueChanged, Max11.ValueChanged, Max10.ValueChanged, Max1.ValueChanged

        If FormLoading = False Then
            Dim Index As Integer = Int(sender.tag) - 1
            If MaxArray(Index).value <= MinArray(Index).value Then MaxArray(Index).value = MinArray(Index).value + 1
            Dim B As Integer = MaxArray(Index).value
            Dim WStr(0) As Byte
            'Save the Limit Max
            WStr(0) = B
            ' Max values use 0x348 through 0x357, the 16 bytes between the Min block and the
            ' counter-type block at 0x358.
            StoreExtendedEEPROMonCPU(NCDComponent1, &H348 + Index, WStr)
            ReloadLimits()
            ChangeCounterDisplay(Index)
        End If
    End Sub
    ''' <summary>
    ''' Clamps the power-up value into the range Min to Max, both ends included, before storing it.
    ''' For example, with Min 3 and Max 9, an entry of 12 is saved as 9 and an entry of 1 is saved
    ''' as 3.
    ''' </summary>
    Private Sub PowerUpChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerUp9.ValueChanged, PowerUp8.ValueChanged, PowerUp7.ValueChanged, PowerUp6.ValueChanged, PowerUp5.ValueChanged, PowerUp4.ValueChanged, PowerUp3.ValueChanged, PowerUp2.ValueChanged, PowerUp16.ValueChanged, PowerUp15.ValueChanged, PowerUp14.ValueChanged, PowerUp13.ValueChanged, PowerUp12.ValueChanged, PowerUp11.ValueChanged, PowerUp10.ValueChanged, PowerUp1.ValueChanged

        If FormLoading = False Then
            Dim Index As Integer = Int(sender.tag) - 1
            'Range check the value of Powerup
            If PowerUpArray(Index).value < MinArray(Index).value Then
                ' A value equal to Min or Max is left as it is. Only values outside the range are
                ' moved.
                PowerUpArray(Index).value = MinArray(Index).Value
            ElseIf PowerUpArray(Index).value > MaxArray(Index).value Then
                PowerUpArray(Index).value = MaxArray(Index).Value
            End If
            Dim Num As Integer = PowerUpArray(Index).value
            Dim WStr(0) As Byte
            'Save the Limit Power up
            WStr(0) = Num
            ' Power-up values take the first block, 0x328 through 0x337.
            StoreExtendedEEPROMonCPU(NCDComponent1, &H328 + Index, WStr)
            ReloadLimits()
            ChangeCounterDisplay(Index)
        End If
    End Sub
    ''' <summary>
    ''' Polls the relay status on each tick. It reads 32 bytes into the form field RelayStat, then
    ''' runs EvalFinalState for 32 relay numbers, given as a port from 1 to 4 and a bit from 0 to 7.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        ' The timer is turned off for the whole exchange, so a new tick cannot start another write
        ' and read on NCDComponent1 before this reply has been read.
        Timer1.Enabled = False
        Dim WStr(3) As Byte 'command to get the state of the 32 relays
        WStr(0) = &HFE 'format command
        WStr(1) = &H7C 'command first 3 bytes
        WStr(2) = 0 'start byte
        WStr(3) = 1 'status mode
        WriteBytesAPI(NCDComponent1, True, WStr)
        ' The reply is kept in the field RelayStat, not a local variable, so it still holds the
        ' last reading after this tick ends.
        RelayStat = ReadBytesAPI(NCDComponent1, True, 32)
        If RelayStat IsNot Nothing Then
            ' A short or missing reply skips every EvalFinalState call, and the displayed relay
            ' states stay unchanged until a later tick.
            If RelayStat.Length = 32 Then
                'read relay state of port 1
                EvalFinalState(1, 1, 0)
                ' The relay number equals (port minus 1) times 8, plus bit, plus 1. For example,
                ' port 3 bit 2 gives relay 19.
                EvalFinalState(2, 1, 1)
                EvalFinalState(3, 1, 2)
                EvalFinalState(4, 1, 3)
                EvalFinalState(5, 1, 4)
                EvalFinalState(6, 1, 5)
                EvalFinalState(7, 1, 6)
                EvalFinalState(8, 1, 7)
                'read relay state of port 2
                EvalFinalState(9, 2, 0)
                EvalFinalState(10, 2, 1)
                EvalFinalState(11, 2, 2)
                EvalFinalState(12, 2, 3)
                EvalFinalState(13, 2, 4)
                EvalFinalState(14, 2, 5)
                EvalFinalState(15, 2, 6)
                EvalFinalState(16, 2, 7)
                'read relay state of port 3
                EvalFinalState(17, 3, 0)
                EvalFinalState(18, 3, 1)
                EvalFinalState(19, 3, 2)
                EvalFinalState(20, 3, 3)
                EvalFinalState(21, 3, 4)
                EvalFinalState(22, 3, 5)
                EvalFinalState(23, 3, 6)
                EvalFinalState(24, 3, 7)
                'read relay state of port 4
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
        ' The timer is turned back on on every path through this handler, including a reply that
        ' is empty or the wrong length.
        Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' Opens the relay map as a modal dialog on the same NCDComponent1. The form's message loop
    ''' still runs during ShowDialog, so the timer is stopped first. This keeps the polling
    ''' exchanges from running while the dialog is open.
    ''' </summary>
    Private Sub DetailMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailMap.Click
        Timer1.Enabled = False
        Dim frmMap As New frmRelayStatusMap
        frmMap.NCDComponent1 = NCDComponent1
        frmMap.ShowDialog()
        ' ShowDialog returns only after the dialog closes, so the form is disposed and polling
        ' restarts once the user has finished with the map.
        frmMap.Dispose()
        Timer1.Enabled = True
    End Sub
End Class
