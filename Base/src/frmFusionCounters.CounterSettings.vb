' Shows and edits settings for 16 counters on a device reached through NCDComponent1. On load it
' fills the 16 counter-type drop-downs, then reads live counter values and the stored type,
' minimum, maximum and power-up settings from the device into the form's control arrays. It then
' lists the 32 relay controls in RelayArray, clears FormLoading and starts Timer1, which is
' stopped again when the form closes. Power-up values are checked against the minimum and maximum
' already loaded, and any value out of range is written back to the device. Each read leaves its
' controls as they were when the device returns Nothing.
Partial Public Class frmFusionCounters
    Inherits System.Windows.Forms.Form

#Region "Routines & Functions"

    ''' <summary>
    ''' Turning Timer1 off here keeps the periodic work started at the end of Load from running once
    ''' the form begins closing.
    ''' </summary>
    Private Sub frmFusionCounters_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Timer1.Enabled = False

    End Sub
#End Region

#Region "Load"
    Private Sub frmFusionCounters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The drop-downs must be filled before ReadMenuSettings, because it only selects an index
        ' below Items.Count, so an empty list would reject every stored type.
        PopulateDropMenus()
        ' Define_Arrays runs before any read, and every read below goes through CounterTypeArray,
        ' MinArray, MaxArray, PowerUpArray or BinaryArray.
        Define_Arrays()

        ReadRawCounterValues()
        ReadBinaryCounterValues()
        ReadMenuSettings()

        ' Minimum and maximum must be loaded before ReadPowerupSettings, because it clamps each
        ' power-up value against MinArray and MaxArray.
        ReadMinSettings()
        ReadMaxSettings()
        ReadPowerupSettings()

        ' RelayArray index 0 is Relay1, and so on through index 31 for Relay32.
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

        ' FormLoading is cleared only after every setting has been loaded, and only then is Timer1
        ' started.
        FormLoading = False
        Timer1.Enabled = True

    End Sub

#End Region

    ''' <summary>
    ''' Each of the 16 bytes at &amp;H358 is the selected index of one counter's type drop-down. For
    ''' example, byte 5 selects "05 Select Opposite Pairs (Halt Limits Counter)", while a byte of 24
    ''' or more is skipped and that drop-down keeps its current selection.
    ''' </summary>
    Public Sub ReadMenuSettings()
        Dim dat() As Byte
        Dim loopX As Integer

        dat = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, &H358, 16)

        If dat Is Nothing = False Then
            For loopX = 0 To 15
                If dat(loopX) < CounterTypeArray(loopX).Items.Count Then CounterTypeArray(loopX).selectedindex() = dat(loopX)
            Next loopX
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Byte i of the block at &amp;H338 becomes counter i's minimum, copied without any range check
    ''' here.
    ''' </summary>
    Public Sub ReadMinSettings()
        Dim dat() As Byte
        Dim loopX As Integer

        dat = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, &H338, 16)

        If dat Is Nothing = False Then
            For loopX = 0 To 15
                MinArray(loopX).value() = dat(loopX)
            Next loopX
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Byte i of the block at &amp;H348 becomes counter i's maximum, copied the same way as the
    ''' minimums.
    ''' </summary>
    Public Sub ReadMaxSettings()
        Dim dat() As Byte
        Dim loopX As Integer

        dat = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, &H348, 16)

        If dat Is Nothing = False Then
            For loopX = 0 To 15
                MaxArray(loopX).value() = dat(loopX)
            Next loopX
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Forces each stored power-up value into its counter's [min, max] range before showing it. For
    ''' example, with min 10 and max 200, a stored 5 becomes 10 and a stored 250 becomes 200. Both
    ''' changes set SettingsChanged, so the device copy is rewritten to match what is displayed.
    ''' </summary>
    Public Sub ReadPowerupSettings()
        Dim dat() As Byte
        Dim loopX As Integer
        Dim SettingsChanged As Boolean = False

        dat = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, &H328, 16)

        If dat Is Nothing = False Then
            For loopX = 0 To 15
                ' The minimum is tested first, so if a minimum exceeds its maximum (min 50, max
                ' 20, stored 30), the value becomes 50 and the ElseIf is never reached.
                If dat(loopX) < MinArray(loopX).value Then
                    dat(loopX) = CByte(MinArray(loopX).Value)
                    SettingsChanged = True
                ElseIf dat(loopX) > MaxArray(loopX).value Then
                    dat(loopX) = CByte(MaxArray(loopX).Value)
                    SettingsChanged = True
                End If
                PowerUpArray(loopX).Value() = dat(loopX)
            Next loopX
        Else
            Exit Sub
        End If

        If SettingsChanged Then
            ' All 16 entries are written back together, unchanged ones included, so the whole
            ' block is replaced.
            ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, &H328, New Byte(15) {dat(0), dat(1), dat(2), dat(3), dat(4), dat(5), dat(6), dat(7), dat(8), dat(9), dat(10), dat(11), dat(12), dat(13), dat(14), dat(15)})
        End If
    End Sub

    Sub PopulateDropMenus()

        ' Only entries 0 to 23 are filled. Each entry's list index equals its two-digit code,
        ' which is the byte ReadMenuSettings stores. Even codes are rollover counters and odd
        ' codes are halt-limits counters.
        Dim Values(1000) As String

        Values(0) = "00 Binary Standard (Rollover Counter)"
        Values(1) = "01 Binary Standard (Halt Limits Counter)"
        Values(2) = "02 Select One (Rollover Counter)"
        Values(3) = "03 Select One (Halt Limits Counter)"
        Values(4) = "04 Select Opposite Pairs (Rollover Counter)"
        Values(5) = "05 Select Opposite Pairs (Halt Limits Counter)"
        Values(6) = "06 Select Pairs (Rollover Counter)"
        Values(7) = "07 Select Pairs (Halt Limits Counter)"
        Values(8) = "08 Sequence (Rollover Counter)"
        Values(9) = "09 Sequence (Halt Limits Counter)"
        Values(10) = "10 Sequence Every Other (Rollover Counter)"
        Values(11) = "11 Sequence Every Other (Halt Limits Counter)"
        Values(12) = "12 Binary Group of Four (Rollover Counter)"
        Values(13) = "13 Binary Group of Four (Halt Limits Counter)"
        Values(14) = "14 Binary Mirror (Rollover Counter)"
        Values(15) = "15 Binary Mirror (Halt Limits Counter)"
        Values(16) = "16 Binary Dual (Rollover Counter)"
        Values(17) = "17 Binary Dual (Halt Limits Counter)"
        Values(18) = "18 Binary Pairs (Rollover Counter)"
        Values(19) = "19 Binary Pairs (Halt Limits Counter)"
        Values(20) = "20 Double Binary (Rollover Counter)"
        Values(21) = "21 Double Binary (Halt Limits Counter)"
        Values(22) = "22 Random (Rollover Counter)"
        Values(23) = "23 Random (Halt Limits Counter)"

        ' Every drop-down receives the same 24 entries in the same order, so a stored index means
        ' the same type for each counter.
        For x As Integer = 0 To 23
            CounterType1.Items.Add(Values(x))
            CounterType2.Items.Add(Values(x))
            CounterType3.Items.Add(Values(x))
            CounterType4.Items.Add(Values(x))
            CounterType5.Items.Add(Values(x))
            CounterType6.Items.Add(Values(x))
            CounterType7.Items.Add(Values(x))
            CounterType8.Items.Add(Values(x))
            CounterType9.Items.Add(Values(x))
            CounterType10.Items.Add(Values(x))
            CounterType11.Items.Add(Values(x))
            CounterType12.Items.Add(Values(x))
            CounterType13.Items.Add(Values(x))
            CounterType14.Items.Add(Values(x))
            CounterType15.Items.Add(Values(x))
            CounterType16.Items.Add(Values(x))

        Next x

    End Sub

    ''' <summary>
    ''' Sends a three-byte command and reads back 16 bytes, one per counter, each shown as eight
    ''' bits by ShowBinary. If no reply arrives, the bit display is left unchanged.
    ''' </summary>
    Sub ReadBinaryCounterValues()

        Dim dat() As Byte

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {233, &H65, &H2})

        dat = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, True, 16)

        If dat Is Nothing = False Then

            For x As Integer = 0 To 15
                ShowBinary(x, dat(x))
            Next
        End If


    End Sub

    ''' <summary>
    ''' Maps the low eight bits of Dat onto BinaryArray(Index)(0) through (7), with mask 1 for bit 0
    ''' up to mask 128 for bit 7. A set bit shows "1" on red and a clear bit shows "0" on white, so
    ''' Dat = 5 lights bits 0 and 2, and bits above 7 are ignored.
    ''' </summary>
    Sub ShowBinary(ByVal Index As Integer, ByVal Dat As Integer)
        ' The Integer result of And is treated as True whenever it is nonzero.
        If Dat And 1 Then
            BinaryArray(Index)(0).text = "1"
            BinaryArray(Index)(0).backcolor = Color.Red
        Else
            BinaryArray(Index)(0).text = "0"
            BinaryArray(Index)(0).backcolor = Color.White
        End If

        If Dat And 2 Then
            BinaryArray(Index)(1).text = "1"
            BinaryArray(Index)(1).backcolor = Color.Red
        Else
            BinaryArray(Index)(1).text = "0"
            BinaryArray(Index)(1).backcolor = Color.White
        End If

        If Dat And 4 Then
            BinaryArray(Index)(2).text = "1"
            BinaryArray(Index)(2).backcolor = Color.Red
        Else
            BinaryArray(Index)(2).text = "0"
            BinaryArray(Index)(2).backcolor = Color.White
        End If

        If Dat And 8 Then
            BinaryArray(Index)(3).text = "1"
            BinaryArray(Index)(3).backcolor = Color.Red
        Else
            BinaryArray(Index)(3).text = "0"
            BinaryArray(Index)(3).backcolor = Color.White
        End If


        If Dat And 16 Then
            BinaryArray(Index)(4).text = "1"
            BinaryArray(Index)(4).backcolor = Color.Red
        Else
            BinaryArray(Index)(4).text = "0"
            BinaryArray(Index)(4).backcolor = Color.White
        End If

        If Dat And 32 Then
            BinaryArray(Index)(5).text = "1"
            BinaryArray(Index)(5).backcolor = Color.Red
        Else
            BinaryArray(Index)(5).text = "0"
            BinaryArray(Index)(5).backcolor = Color.White
        End If

        If Dat And 64 Then
            BinaryArray(Index)(6).text = "1"
            BinaryArray(Index)(6).backcolor = Color.Red
        Else
            BinaryArray(Index)(6).text = "0"
            BinaryArray(Index)(6).backcolor = Color.White
        End If


        If Dat And 128 Then
            BinaryArray(Index)(7).text = "1"
            BinaryArray(Index)(7).backcolor = Color.Red
        Else
            BinaryArray(Index)(7).text = "0"
            BinaryArray(Index)(7).backcolor = Color.White
        End If


    End Sub

    ''' <summary>
    ''' Shows a counter's value as decimal text in the matching TestCounterValueArray control.
    ''' </summary>
    Sub ShowTestCounter(ByVal Index As Integer, ByVal Dat As Integer)
        TestCounterValueArray(Index).text = Dat.ToString
    End Sub

End Class
