' Loads one evaluator's settings from the controller into the form and writes them back as the
' user edits them. Evaluator selects the evaluator, and FormLoading blocks writes. The load
' handler first fills every event combo from the master event list. It then reads the on/off byte,
' the event choices and match values, and the interpretation method, and only after that clears
' FormLoading and starts Timer1. Afterwards each combo, radio button or interpretation change
' stores its value and calls ReloadLimits, while Timer1 keeps polling the controller and lights
' eight bit indicators from the reply. EEPROM addresses step by 32 per evaluator.
Imports ConfigurationUtility

Partial Public Class frmSetupEvaluationParametersDigitalTLEE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the 40 event combos and the four match values for evaluator Index from three sources:
    ''' 12 bytes of extended EEPROM and two 17-byte replies to a request carrying a 16-bit number.
    ''' Each event byte above EventListSize_All becomes 0, because the combos hold entries 0 through
    ''' EventListSize_All and a larger SelectedIndex would throw.
    ''' </summary>
    Sub ReadDrops(ByVal Index As Integer)

        Dim Value As Integer

        ' For Index 2 the read starts at 315 + 64 = 379; 16 bytes are fetched but only the first
        ' 12 are used.
        Dim Base As Integer = 315 + (32 * Index)
        Dim Data() As Byte = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, Base, 16)
        ' If the read fails, these 12 combos keep what they held, and the two requests below still
        ' run.
        If Data IsNot Nothing Then
            For i = 0 To 11
                ' With EventListSize_All at, say, 50, a stored 50 is kept as the last entry while
                ' 51 becomes 0, the first entry.
                If Data(i) > NCDLib.ReactorV2.MasterEventList.EventListSize_All Then
                    Data(i) = 0
                End If
            Next
            GEA1.SelectedIndex = Data(0)
            GEA2.SelectedIndex = Data(1)
            GEA3.SelectedIndex = Data(2)
            GEA4.SelectedIndex = Data(3)
            EventBG1_ON_B0.SelectedIndex = Data(4)
            EventBG1_ON_B1.SelectedIndex = Data(5)
            EventBG1_ON_B2.SelectedIndex = Data(6)
            EventBG1_ON_B3.SelectedIndex = Data(7)
            EventBG1_ON_B4.SelectedIndex = Data(8)
            EventBG1_ON_B5.SelectedIndex = Data(9)
            EventBG1_ON_B6.SelectedIndex = Data(10)
            EventBG1_ON_B7.SelectedIndex = Data(11)
        End If


        ' The number follows the fixed bytes 0 and 3, split by GetLSB and GetMSB. For Index 2
        ' Value is 2618.
        Value = 2616 + Index
        NCDLib.WriteBytesAPI(NCDComponent1, True, {0, 3, NCDLib.Math.GetLSB(Value), NCDLib.Math.GetMSB(Value)})

        Dim ArrayofValues As Array
        ' The reply is read straight after the write. Bytes 0 to 15 carry settings, and bytes 15
        ' and 16 are also checked together as a marker.
        ArrayofValues = NCDLib.ReadBytesAPI(NCDComponent1, True, 17)

        If ArrayofValues IsNot Nothing Then


            ' A reply with &HFF at position 15 and &HF0 at position 16 is not loaded, so GEB1 to
            ' GEB4, the match values and the BG1 off combos keep their previous contents.
            If Not (ArrayofValues(16) = &HF0 AndAlso ArrayofValues(15) = &HFF) Then

                ' Only event bytes are bounded: positions 1, 3, 5, 7 and 8 to 15. Positions 0, 2,
                ' 4 and 6 are match values and pass through as read.
                For k = 1 To 15
                    If (k >= 8 OrElse k Mod 2 = 1) AndAlso ArrayofValues(k) > NCDLib.ReactorV2.MasterEventList.EventListSize_All Then
                        ArrayofValues(k) = 0
                    End If
                Next

                ' The first eight bytes alternate match value then event: value 1, event 1, value
                ' 2, event 2, and so on.
                MatchValue1.Value = ArrayofValues(0)
                GEB1.SelectedIndex = ArrayofValues(1)
                MatchValue2.Value = ArrayofValues(2)
                GEB2.SelectedIndex = ArrayofValues(3)
                MatchValue3.Value = ArrayofValues(4)
                GEB3.SelectedIndex = ArrayofValues(5)
                MatchValue4.Value = ArrayofValues(6)
                GEB4.SelectedIndex = ArrayofValues(7)
                EventBG1_OFF_B0.SelectedIndex = ArrayofValues(8)
                EventBG1_OFF_B1.SelectedIndex = ArrayofValues(9)
                EventBG1_OFF_B2.SelectedIndex = ArrayofValues(10)
                EventBG1_OFF_B3.SelectedIndex = ArrayofValues(11)
                EventBG1_OFF_B4.SelectedIndex = ArrayofValues(12)
                EventBG1_OFF_B5.SelectedIndex = ArrayofValues(13)
                EventBG1_OFF_B6.SelectedIndex = ArrayofValues(14)
                EventBG1_OFF_B7.SelectedIndex = ArrayofValues(15)

            End If

        End If


        ' Same request with a number 16 higher; for Index 2 that is 2634.
        Value = 2632 + Index
        NCDLib.WriteBytesAPI(NCDComponent1, True, {0, 3, NCDLib.Math.GetLSB(Value), NCDLib.Math.GetMSB(Value)})

        ArrayofValues = NCDLib.ReadBytesAPI(NCDComponent1, True, 17)

        If ArrayofValues IsNot Nothing Then


            ' Same &HFF, &HF0 marker as above. Here it ends the method, which amounts to skipping
            ' the load because nothing follows this block.
            If ArrayofValues(16) = &HF0 Then
                If ArrayofValues(15) = &HFF Then
                    Exit Sub
                End If
            End If

            ' All 16 bytes here are event indices, so every one is bounded.
            For k = 0 To 15
                If ArrayofValues(k) > NCDLib.ReactorV2.MasterEventList.EventListSize_All Then
                    ArrayofValues(k) = 0
                End If
            Next

            EventBG2_ON_B0.SelectedIndex = ArrayofValues(0)
            EventBG2_ON_B1.SelectedIndex = ArrayofValues(1)
            EventBG2_ON_B2.SelectedIndex = ArrayofValues(2)
            EventBG2_ON_B3.SelectedIndex = ArrayofValues(3)
            EventBG2_ON_B4.SelectedIndex = ArrayofValues(4)
            EventBG2_ON_B5.SelectedIndex = ArrayofValues(5)
            EventBG2_ON_B6.SelectedIndex = ArrayofValues(6)
            EventBG2_ON_B7.SelectedIndex = ArrayofValues(7)
            EventBG2_OFF_B0.SelectedIndex = ArrayofValues(8)
            EventBG2_OFF_B1.SelectedIndex = ArrayofValues(9)
            EventBG2_OFF_B2.SelectedIndex = ArrayofValues(10)
            EventBG2_OFF_B3.SelectedIndex = ArrayofValues(11)
            EventBG2_OFF_B4.SelectedIndex = ArrayofValues(12)
            EventBG2_OFF_B5.SelectedIndex = ArrayofValues(13)
            EventBG2_OFF_B6.SelectedIndex = ArrayofValues(14)
            EventBG2_OFF_B7.SelectedIndex = ArrayofValues(15)


        End If
    End Sub
    ''' <summary>
    ''' Reads the single byte at 297 + 32 × Index, which InterpretationMethod_SelectedIndexChanged
    ''' writes. It is not bounded, so the stored value must already be a valid index of the
    ''' InterpretationMethod list.
    ''' </summary>
    Sub ReadInterpretationMethod(ByVal Index As Integer)
        Dim Base As Integer = 297 + (32 * Index)
        Dim Data() As Byte = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, Base, 1)
        If Data IsNot Nothing Then
            InterpretationMethod.SelectedIndex = Data(0)
        End If
    End Sub
    ''' <summary>
    ''' Each tick asks the controller about the current evaluator, sent 1-based (Evaluator 0 goes
    ''' out as 1), and reads a 2-byte reply. Only the second byte drives the display: TextBox1 shows
    ''' it in decimal, and each of its eight bits sets one B*L label plus two linked labels.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        NCDLib.WriteBytesAPI(NCDComponent1, True, {233, 100, Evaluator + 1})

        Dim data() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, True, 2)

        ' A failed read leaves the previous display in place until the next tick.
        If data IsNot Nothing Then

            Dim DataIndex = 0
            Dim Lower As Integer = data(0)
            Dim Upper As Integer = data(1)
            Dim TwoBytes As Integer = Upper

            TextBox1.Text = TwoBytes.ToString

            ' Worked example: a second byte of 5 (binary 00000101) shows 1 on yellow in B0L and
            ' B2L and highlights their linked labels, while the other six show 0 on white.
            If (TwoBytes And (2 ^ 7)) = (2 ^ 7) Then
                B7L.Text = "1"
                B7L.BackColor = Color.Yellow
                Label19.BackColor = Color.Yellow
                Label40.BackColor = Color.Yellow
            Else
                B7L.Text = "0"
                B7L.BackColor = Color.White
                Label19.BackColor = Color.Transparent
                Label40.BackColor = Color.Transparent
            End If

            If (TwoBytes And (2 ^ 6)) = (2 ^ 6) Then
                B6L.Text = "1"
                B6L.BackColor = Color.Yellow
                Label20.BackColor = Color.Yellow
                Label38.BackColor = Color.Yellow
            Else
                B6L.Text = "0"
                B6L.BackColor = Color.White
                Label20.BackColor = Color.Transparent
                Label38.BackColor = Color.Transparent
            End If

            If (TwoBytes And (2 ^ 5)) = (2 ^ 5) Then
                B5L.Text = "1"
                B5L.BackColor = Color.Yellow
                Label21.BackColor = Color.Yellow
                Label36.BackColor = Color.Yellow
            Else
                B5L.Text = "0"
                B5L.BackColor = Color.White
                Label21.BackColor = Color.Transparent
                Label36.BackColor = Color.Transparent
            End If

            If (TwoBytes And (2 ^ 4)) = (2 ^ 4) Then
                B4L.Text = "1"
                B4L.BackColor = Color.Yellow
                Label22.BackColor = Color.Yellow
                Label34.BackColor = Color.Yellow
            Else
                B4L.Text = "0"
                B4L.BackColor = Color.White
                Label22.BackColor = Color.Transparent
                Label34.BackColor = Color.Transparent
            End If

            If (TwoBytes And (2 ^ 3)) = (2 ^ 3) Then
                B3L.Text = "1"
                B3L.BackColor = Color.Yellow
                Label23.BackColor = Color.Yellow
                Label33.BackColor = Color.Yellow
            Else
                B3L.Text = "0"
                B3L.BackColor = Color.White
                Label23.BackColor = Color.Transparent
                Label33.BackColor = Color.Transparent
            End If

            If (TwoBytes And (2 ^ 2)) = (2 ^ 2) Then
                B2L.Text = "1"
                B2L.BackColor = Color.Yellow
                Label24.BackColor = Color.Yellow
                Label32.BackColor = Color.Yellow
            Else
                B2L.Text = "0"
                B2L.BackColor = Color.White
                Label24.BackColor = Color.Transparent
                Label32.BackColor = Color.Transparent
            End If

            If (TwoBytes And (2 ^ 1)) = (2 ^ 1) Then
                B1L.Text = "1"
                B1L.BackColor = Color.Yellow
                Label25.BackColor = Color.Yellow
                Label31.BackColor = Color.Yellow
            Else
                B1L.Text = "0"
                B1L.BackColor = Color.White
                Label25.BackColor = Color.Transparent
                Label31.BackColor = Color.Transparent
            End If

            If (TwoBytes And (2 ^ 0)) = (2 ^ 0) Then
                B0L.Text = "1"
                B0L.BackColor = Color.Yellow
                Label26.BackColor = Color.Yellow
                Label30.BackColor = Color.Yellow
            Else
                B0L.Text = "0"
                B0L.BackColor = Color.White
                Label26.BackColor = Color.Transparent
                Label30.BackColor = Color.Transparent
            End If

        End If

    End Sub


    Sub AddEventsToAllDropMenus()
    End Sub

    ''' <summary>
    ''' Appends every master event name, entries 0 through EventListSize_All inclusive, to all 40
    ''' event combos, so an item's index equals the stored event byte. Items are not cleared first,
    ''' so a second call would double every list.
    ''' </summary>
    Sub AddBitEventstoDropMenus()
        Dim EventList(1000) As String
        EventList = NCDLib.ReactorV2.MasterEventList.EventList
        For i = 0 To NCDLib.ReactorV2.MasterEventList.EventListSize_All
            GEA1.Items.Add(EventList(i))
            GEA2.Items.Add(EventList(i))
            GEA3.Items.Add(EventList(i))
            GEA4.Items.Add(EventList(i))
            GEB1.Items.Add(EventList(i))
            GEB2.Items.Add(EventList(i))
            GEB3.Items.Add(EventList(i))
            GEB4.Items.Add(EventList(i))
            EventBG1_ON_B0.Items.Add(EventList(i))
            EventBG1_ON_B1.Items.Add(EventList(i))
            EventBG1_ON_B2.Items.Add(EventList(i))
            EventBG1_ON_B3.Items.Add(EventList(i))
            EventBG1_ON_B4.Items.Add(EventList(i))
            EventBG1_ON_B5.Items.Add(EventList(i))
            EventBG1_ON_B6.Items.Add(EventList(i))
            EventBG1_ON_B7.Items.Add(EventList(i))
            EventBG1_OFF_B0.Items.Add(EventList(i))
            EventBG1_OFF_B1.Items.Add(EventList(i))
            EventBG1_OFF_B2.Items.Add(EventList(i))
            EventBG1_OFF_B3.Items.Add(EventList(i))
            EventBG1_OFF_B4.Items.Add(EventList(i))
            EventBG1_OFF_B5.Items.Add(EventList(i))
            EventBG1_OFF_B6.Items.Add(EventList(i))
            EventBG1_OFF_B7.Items.Add(EventList(i))

            EventBG2_ON_B0.Items.Add(EventList(i))
            EventBG2_ON_B1.Items.Add(EventList(i))
            EventBG2_ON_B2.Items.Add(EventList(i))
            EventBG2_ON_B3.Items.Add(EventList(i))
            EventBG2_ON_B4.Items.Add(EventList(i))
            EventBG2_ON_B5.Items.Add(EventList(i))
            EventBG2_ON_B6.Items.Add(EventList(i))
            EventBG2_ON_B7.Items.Add(EventList(i))
            EventBG2_OFF_B0.Items.Add(EventList(i))
            EventBG2_OFF_B1.Items.Add(EventList(i))
            EventBG2_OFF_B2.Items.Add(EventList(i))
            EventBG2_OFF_B3.Items.Add(EventList(i))
            EventBG2_OFF_B4.Items.Add(EventList(i))
            EventBG2_OFF_B5.Items.Add(EventList(i))
            EventBG2_OFF_B6.Items.Add(EventList(i))
            EventBG2_OFF_B7.Items.Add(EventList(i))
        Next

    End Sub

    Private Sub InterpretationMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles InterpretationMethod.SelectedIndexChanged
        If FormLoading = False Then
            ' Stores the new index as one byte at 297 + 32 × Evaluator; for Evaluator 1 that is
            ' address 329. Nothing is stored while the form loads.
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 297 + (Evaluator * 32), {InterpretationMethod.SelectedIndex})
        End If
    End Sub

    ''' <summary>
    ''' Panel visibility changes on every CheckedChanged, including those raised while loading and
    ''' by the button being unchecked. Only the EEPROM write is guarded.
    ''' </summary>
    Private Sub EvalOFF_CheckedChanged(sender As Object, e As EventArgs) Handles EvalOFF.CheckedChanged
        TurnEvalOff(Evaluator)

        Sets.Visible = False
        Sets2.Visible = False
        Sets3.Visible = False
    End Sub

    ''' <summary>
    ''' Counterpart of the handler above, showing the three panels.
    ''' </summary>
    Private Sub EvalON_CheckedChanged(sender As Object, e As EventArgs) Handles EvalON.CheckedChanged
        TurnEvalOn(Evaluator)
        Sets.Visible = True
        Sets2.Visible = True
        Sets3.Visible = True
    End Sub

    ''' <summary>
    ''' Reads the byte at 296 + 32 × Index: 0 means off, any other value on. Setting Checked raises
    ''' the handlers above, which write nothing while FormLoading is True. If the read fails,
    ''' neither button changes and the panels keep their current visibility.
    ''' </summary>
    Sub ReadEvalOnOff(ByVal Index As Integer)
        Dim Data() As Byte = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 296 + (Index * 32), 1)

        If Data IsNot Nothing Then
            If Data(0) = 0 Then
                EvalOFF.Checked = True

                Sets.Visible = False
                Sets2.Visible = False
                Sets3.Visible = False
            Else
                EvalON.Checked = True

                Sets.Visible = True
                Sets2.Visible = True
                Sets3.Visible = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' One handler serves all 40 event combos. It passes only Evaluator to WriteDrops, not the
    ''' changed combo, and then calls ReloadLimits. Selections made by ReadDrops during loading are
    ''' ignored.
    ''' </summary>
    Private Sub DropChange(sender As Object, e As EventArgs) Handles GEA1.SelectedIndexChanged, GEA2.SelectedIndexChanged, GEA3.SelectedIndexChanged, GEA4.SelectedIndexChanged, GEB1.SelectedIndexChanged, GEB2.SelectedIndexChanged, GEB3.SelectedIndexChanged, GEB4.SelectedIndexChanged, EventBG1_ON_B0.SelectedIndexChanged, EventBG1_ON_B1.SelectedIndexChanged, EventBG1_ON_B2.SelectedIndexChanged, EventBG1_ON_B3.SelectedIndexChanged, EventBG1_ON_B4.SelectedIndexChanged, EventBG1_ON_B5.SelectedIndexChanged, EventBG1_ON_B6.SelectedIndexChanged, EventBG1_ON_B7.SelectedIndexChanged, EventBG1_OFF_B0.SelectedIndexChanged, EventBG1_OFF_B1.SelectedIndexChanged, EventBG1_OFF_B2.SelectedIndexChanged, EventBG1_OFF_B3.SelectedIndexChanged, EventBG1_OFF_B4.SelectedIndexChanged, EventBG1_OFF_B5.SelectedIndexChanged, EventBG1_OFF_B6.SelectedIndexChanged, EventBG1_OFF_B7.SelectedIndexChanged, EventBG2_ON_B0.SelectedIndexChanged, EventBG2_ON_B1.SelectedIndexChanged, EventBG2_ON_B2.SelectedIndexChanged, EventBG2_ON_B3.SelectedIndexChanged, EventBG2_ON_B4.SelectedIndexChanged, EventBG2_ON_B5.SelectedIndexChanged, EventBG2_ON_B6.SelectedIndexChanged, EventBG2_ON_B7.SelectedIndexChanged, EventBG2_OFF_B0.SelectedIndexChanged, EventBG2_OFF_B1.SelectedIndexChanged, EventBG2_OFF_B2.SelectedIndexChanged, EventBG2_OFF_B3.SelectedIndexChanged, EventBG2_OFF_B4.SelectedIndexChanged, EventBG2_OFF_B5.SelectedIndexChanged, EventBG2_OFF_B6.SelectedIndexChanged, EventBG2_OFF_B7.SelectedIndexChanged
        If FormLoading = False Then
            WriteDrops(Evaluator)
            ReloadLimits()
        End If
    End Sub

    ''' <summary>
    ''' Stores the on/off byte that ReadEvalOnOff reads, 0 for off and 1 for on. Both radio buttons
    ''' raise CheckedChanged on a switch, so only the one now checked writes; nothing is written while
    ''' the form loads.
    ''' </summary>
    Sub TurnEvalOff(ByVal Index As Integer)
        If FormLoading = True Or EvalOFF.Checked = False Then Exit Sub
        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 296 + (Index * 32), {0})
        ReloadLimits()
    End Sub

    ''' <summary>
    ''' Writes 1 to the same byte TurnEvalOff clears, under the same guard, and likewise reloads the
    ''' limits.
    ''' </summary>
    Sub TurnEvalOn(ByVal Index As Integer)
        If FormLoading = True Or EvalON.Checked = False Then Exit Sub
        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 296 + (Index * 32), {1})
        ReloadLimits()
    End Sub

    ''' <summary>
    ''' The combos are filled before ReadDrops selects in them, and every read runs while FormLoading
    ''' is True, so the change handlers do not write the values straight back.
    ''' </summary>
    Private Sub frmSetupEvaluationParametersDigitalTLEE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        AddBitEventstoDropMenus()
        Source.Text = DataSourceDescription
        ReadEvalOnOff(Evaluator)
        ReadDrops(Evaluator)
        ReadInterpretationMethod(Evaluator)
        FormLoading = False
        ' Polling starts only after every setting has been read and FormLoading is cleared.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the events and match values once more. WriteDrops turns the timer back on, so it is
    ''' stopped last.
    ''' </summary>
    Private Sub frmSetupEvaluationParametersDigitalTLEE_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteDrops(Evaluator)
        ReloadLimits()
        Timer1.Enabled = False
    End Sub


End Class
