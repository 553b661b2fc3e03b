' Handles the per-timer and per-relay controls of the timer form and turns each edit into a
' command to the controller through NCDComponent1. PopulateDropMenus fills the sixteen
' constant-event and sixteen end-event drop lists from the library's master event list. It also
' gathers the sixteen copies of each timer control into parallel lists, so position k holds copy
' k+1. The selection and value handlers work out a slot from each control's Tag and store one
' value in extended EEPROM on the controller. The hours, minutes and seconds handlers then send a
' reload. Every handler that writes EEPROM does nothing while FormLoading is True, so values
' filled in during loading are not written back. EvalFinalState colours one relay indicator from
' the RelayStat bytes, and the context menu handlers give a relay to Ixbelio or ProXR.
Partial Public Class frmFusionTimers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must run only once per form: a second call would add every event name to each drop list
    ''' again and put duplicate controls into each of the eight lists.
    ''' </summary>
    Public Sub PopulateDropMenus()

        Dim EList(1000) As String
        EList = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList.EventList
        ' The upper bound is inclusive, so EventList must hold EventListSize_All + 1 names. Item n
        ' of every drop list is event n, which is why the change handlers can store SelectedIndex
        ' directly as the event number.
        For n = 0 To ConfigurationUtility.NCDLib.ReactorV2.MasterEventList.EventListSize_All

            ConstantEvent1.Items.Add(EList(n))
            ConstantEvent2.Items.Add(EList(n))
            ConstantEvent3.Items.Add(EList(n))
            ConstantEvent4.Items.Add(EList(n))
            ConstantEvent5.Items.Add(EList(n))
            ConstantEvent6.Items.Add(EList(n))
            ConstantEvent7.Items.Add(EList(n))
            ConstantEvent8.Items.Add(EList(n))
            ConstantEvent9.Items.Add(EList(n))
            ConstantEvent10.Items.Add(EList(n))
            ConstantEvent11.Items.Add(EList(n))
            ConstantEvent12.Items.Add(EList(n))
            ConstantEvent13.Items.Add(EList(n))
            ConstantEvent14.Items.Add(EList(n))
            ConstantEvent15.Items.Add(EList(n))
            ConstantEvent16.Items.Add(EList(n))

            EndEvent1.Items.Add(EList(n))
            EndEvent2.Items.Add(EList(n))
            EndEvent3.Items.Add(EList(n))
            EndEvent4.Items.Add(EList(n))
            EndEvent5.Items.Add(EList(n))
            EndEvent6.Items.Add(EList(n))
            EndEvent7.Items.Add(EList(n))
            EndEvent8.Items.Add(EList(n))
            EndEvent9.Items.Add(EList(n))
            EndEvent10.Items.Add(EList(n))
            EndEvent11.Items.Add(EList(n))
            EndEvent12.Items.Add(EList(n))
            EndEvent13.Items.Add(EList(n))
            EndEvent14.Items.Add(EList(n))
            EndEvent15.Items.Add(EList(n))
            EndEvent16.Items.Add(EList(n))


        Next

        ' From here each group of sixteen controls is added in numeric order, so list index 0
        ' holds copy 1 and index 15 holds copy 16.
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

        HoursArray.Add(Hours1)
        HoursArray.Add(Hours2)
        HoursArray.Add(Hours3)
        HoursArray.Add(Hours4)
        HoursArray.Add(Hours5)
        HoursArray.Add(Hours6)
        HoursArray.Add(Hours7)
        HoursArray.Add(Hours8)
        HoursArray.Add(Hours9)
        HoursArray.Add(Hours10)
        HoursArray.Add(Hours11)
        HoursArray.Add(Hours12)
        HoursArray.Add(Hours13)
        HoursArray.Add(Hours14)
        HoursArray.Add(Hours15)
        HoursArray.Add(Hours16)

        MinutesArray.Add(Minutes1)
        MinutesArray.Add(Minutes2)
        MinutesArray.Add(Minutes3)
        MinutesArray.Add(Minutes4)
        MinutesArray.Add(Minutes5)
        MinutesArray.Add(Minutes6)
        MinutesArray.Add(Minutes7)
        MinutesArray.Add(Minutes8)
        MinutesArray.Add(Minutes9)
        MinutesArray.Add(Minutes10)
        MinutesArray.Add(Minutes11)
        MinutesArray.Add(Minutes12)
        MinutesArray.Add(Minutes13)
        MinutesArray.Add(Minutes14)
        MinutesArray.Add(Minutes15)
        MinutesArray.Add(Minutes16)

        SecondsArray.Add(Seconds1)
        SecondsArray.Add(Seconds2)
        SecondsArray.Add(Seconds3)
        SecondsArray.Add(Seconds4)
        SecondsArray.Add(Seconds5)
        SecondsArray.Add(Seconds6)
        SecondsArray.Add(Seconds7)
        SecondsArray.Add(Seconds8)
        SecondsArray.Add(Seconds9)
        SecondsArray.Add(Seconds10)
        SecondsArray.Add(Seconds11)
        SecondsArray.Add(Seconds12)
        SecondsArray.Add(Seconds13)
        SecondsArray.Add(Seconds14)
        SecondsArray.Add(Seconds15)
        SecondsArray.Add(Seconds16)

        ConstantEventArray.Add(ConstantEvent1)
        ConstantEventArray.Add(ConstantEvent2)
        ConstantEventArray.Add(ConstantEvent3)
        ConstantEventArray.Add(ConstantEvent4)
        ConstantEventArray.Add(ConstantEvent5)
        ConstantEventArray.Add(ConstantEvent6)
        ConstantEventArray.Add(ConstantEvent7)
        ConstantEventArray.Add(ConstantEvent8)
        ConstantEventArray.Add(ConstantEvent9)
        ConstantEventArray.Add(ConstantEvent10)
        ConstantEventArray.Add(ConstantEvent11)
        ConstantEventArray.Add(ConstantEvent12)
        ConstantEventArray.Add(ConstantEvent13)
        ConstantEventArray.Add(ConstantEvent14)
        ConstantEventArray.Add(ConstantEvent15)
        ConstantEventArray.Add(ConstantEvent16)

        EndEventArray.Add(EndEvent1)
        EndEventArray.Add(EndEvent2)
        EndEventArray.Add(EndEvent3)
        EndEventArray.Add(EndEvent4)
        EndEventArray.Add(EndEvent5)
        EndEventArray.Add(EndEvent6)
        EndEventArray.Add(EndEvent7)
        EndEventArray.Add(EndEvent8)
        EndEventArray.Add(EndEvent9)
        EndEventArray.Add(EndEvent10)
        EndEventArray.Add(EndEvent11)
        EndEventArray.Add(EndEvent12)
        EndEventArray.Add(EndEvent13)
        EndEventArray.Add(EndEvent14)
        EndEventArray.Add(EndEvent15)
        EndEventArray.Add(EndEvent16)

    End Sub

    ''' <summary>
    ''' Tags run 1 to 16 and the device index runs 0 to 15. For example, TriggerTimer3 with Tag 3
    ''' sends &amp;HE9, &amp;H6B, 2, 1. The sender and its Tag are read late-bound, so a Tag that
    ''' cannot convert to a number fails at run time.
    ''' </summary>
    Private Sub TriggerTimer(sender As System.Object, e As System.EventArgs) Handles TriggerTimer1.Click, TriggerTimer2.Click, TriggerTimer3.Click, TriggerTimer4.Click, TriggerTimer5.Click, TriggerTimer6.Click, TriggerTimer7.Click, TriggerTimer8.Click, TriggerTimer9.Click, TriggerTimer10.Click, TriggerTimer11.Click, TriggerTimer12.Click, TriggerTimer13.Click, TriggerTimer14.Click, TriggerTimer15.Click, TriggerTimer16.Click
        Dim Index As Integer
        Index = sender.tag - 1

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, (New Byte() {&HE9, &H6B, Index, 1}))

    End Sub

    ''' <summary>
    ''' Builds the same command as TriggerTimer, and only the last byte differs: 0 here against 1
    ''' there. CancelTimer7 with Tag 7 sends &amp;HE9, &amp;H6B, 6, 0.
    ''' </summary>
    Private Sub CancelTimer(sender As System.Object, e As System.EventArgs) Handles CancelTimer1.Click, CancelTimer2.Click, CancelTimer3.Click, CancelTimer4.Click, CancelTimer5.Click, CancelTimer6.Click, CancelTimer7.Click, CancelTimer8.Click, CancelTimer9.Click, CancelTimer10.Click, CancelTimer11.Click, CancelTimer12.Click, CancelTimer13.Click, CancelTimer14.Click, CancelTimer15.Click, CancelTimer16.Click
        Dim Index As Integer
        Index = sender.tag - 1

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, (New Byte() {&HE9, &H6B, Index, 0}))

    End Sub

    ''' <summary>
    ''' The sixteen constant-event slots take addresses &amp;H398 to &amp;H3A7. For example,
    ''' choosing item 12 in ConstantEvent5 (Tag 5) stores 12 at &amp;H39C. Unlike the time handlers,
    ''' this one sends no reload afterwards.
    ''' </summary>
    Private Sub ConstantEventChanged(sender As System.Object, e As System.EventArgs) Handles ConstantEvent1.SelectedIndexChanged, ConstantEvent2.SelectedIndexChanged, ConstantEvent3.SelectedIndexChanged, ConstantEvent4.SelectedIndexChanged, ConstantEvent5.SelectedIndexChanged, ConstantEvent6.SelectedIndexChanged, ConstantEvent7.SelectedIndexChanged, ConstantEvent8.SelectedIndexChanged, ConstantEvent9.SelectedIndexChanged, ConstantEvent10.SelectedIndexChanged, ConstantEvent11.SelectedIndexChanged, ConstantEvent12.SelectedIndexChanged, ConstantEvent13.SelectedIndexChanged, ConstantEvent14.SelectedIndexChanged, ConstantEvent15.SelectedIndexChanged, ConstantEvent16.SelectedIndexChanged

        If FormLoading = False Then
            Dim index As Integer = Int(sender.tag) - 1
            Dim Value As Integer = sender.SelectedIndex
            ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, &H398 + index, {Value})
        End If

    End Sub

    Private Sub EndEventChanged(sender As System.Object, e As System.EventArgs) Handles EndEvent1.SelectedIndexChanged, EndEvent2.SelectedIndexChanged, EndEvent3.SelectedIndexChanged, EndEvent4.SelectedIndexChanged, EndEvent5.SelectedIndexChanged, EndEvent6.SelectedIndexChanged, EndEvent7.SelectedIndexChanged, EndEvent8.SelectedIndexChanged, EndEvent9.SelectedIndexChanged, EndEvent10.SelectedIndexChanged, EndEvent11.SelectedIndexChanged, EndEvent12.SelectedIndexChanged, EndEvent13.SelectedIndexChanged, EndEvent14.SelectedIndexChanged, EndEvent15.SelectedIndexChanged, EndEvent16.SelectedIndexChanged

        If FormLoading = False Then
            ' The end event boxes are tagged 0 to 15, so this handler adds the tag itself, with no
            ' -1 as in the other handlers: tag 0 writes &H3A8 and tag 15 writes &H3B7.
            Dim index As Integer = Int(sender.tag)
            ' As in the constant-event handler, the stored value is the list position, which
            ' equals the event number given how PopulateDropMenus filled the list.
            Dim Value As Integer = sender.SelectedIndex
            ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, &H3A8 + index, {Value})
        End If

    End Sub

    ''' <summary>
    ''' Hours use &amp;H368 to &amp;H377. Minutes follow at &amp;H378, seconds at &amp;H388,
    ''' constant events at &amp;H398 and end events at &amp;H3A8. That makes five contiguous blocks
    ''' of sixteen bytes, so changing one base address would overlap the next block. For example,
    ''' Hours2 set to 5 stores 5 at &amp;H369 and then calls ReloadLimits.
    ''' </summary>
    Private Sub Hours1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Hours1.ValueChanged, Hours2.ValueChanged, Hours3.ValueChanged, Hours4.ValueChanged, Hours5.ValueChanged, Hours6.ValueChanged, Hours7.ValueChanged, Hours8.ValueChanged, Hours9.ValueChanged, Hours10.ValueChanged, Hours11.ValueChanged, Hours12.ValueChanged, Hours13.ValueChanged, Hours14.ValueChanged, Hours15.ValueChanged, Hours16.ValueChanged
        If FormLoading = False Then
            Dim index As Integer = Int(sender.tag) - 1
            Dim Value As Integer = sender.value
            ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, &H368 + index, {Value})
            ReloadLimits()
        End If
    End Sub

    ''' <summary>
    ''' Same Tag-to-index rule as Hours. Minutes16 (Tag 16) writes &amp;H387, the last byte before
    ''' the seconds block.
    ''' </summary>
    Private Sub Minutes1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Minutes1.ValueChanged, Minutes2.ValueChanged, Minutes3.ValueChanged, Minutes4.ValueChanged, Minutes5.ValueChanged, Minutes6.ValueChanged, Minutes7.ValueChanged, Minutes8.ValueChanged, Minutes9.ValueChanged, Minutes10.ValueChanged, Minutes11.ValueChanged, Minutes12.ValueChanged, Minutes13.ValueChanged, Minutes14.ValueChanged, Minutes15.ValueChanged, Minutes16.ValueChanged
        If FormLoading = False Then
            Dim index As Integer = Int(sender.tag) - 1
            Dim Value As Integer = sender.value
            ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, &H378 + index, {Value})
            ReloadLimits()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern again. Seconds1 writes &amp;H388 and Seconds16 writes &amp;H397, just below the
    ''' constant-event block at &amp;H398.
    ''' </summary>
    Private Sub Seconds1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Seconds1.ValueChanged, Seconds2.ValueChanged, Seconds3.ValueChanged, Seconds4.ValueChanged, Seconds5.ValueChanged, Seconds6.ValueChanged, Seconds7.ValueChanged, Seconds8.ValueChanged, Seconds9.ValueChanged, Seconds10.ValueChanged, Seconds11.ValueChanged, Seconds12.ValueChanged, Seconds13.ValueChanged, Seconds14.ValueChanged, Seconds15.ValueChanged, Seconds16.ValueChanged
        If FormLoading = False Then
            Dim index As Integer = Int(sender.tag) - 1
            Dim Value As Integer = sender.value
            ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, &H388 + index, {Value})
            ReloadLimits()
        End If
    End Sub

    ''' <summary>
    ''' Sends the two-byte command &amp;HE9, &amp;H68 after every hours, minutes or seconds store.
    ''' It is Public, so it can also be called from outside this form.
    ''' </summary>
    Public Sub ReloadLimits()

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, (New Byte() {&HE9, &H68}))

    End Sub

    ''' <summary>
    ''' Timer1 stays off while the modal status map is open, so the two forms do not use
    ''' NCDComponent1 at once. The dialog is given the same component instance, not a new one.
    ''' </summary>
    Private Sub DetailMap_Click(sender As System.Object, e As System.EventArgs) Handles DetailMap.Click
        Timer1.Enabled = False
        Dim EvForm As New frmRelayStatusMap
        EvForm.NCDComponent1 = NCDComponent1
        EvForm.ShowDialog()
        EvForm.Dispose()
        Timer1.Enabled = True
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click

    End Sub

    ''' <summary>
    ''' Relay is 1-based into RelayArray, so relay 1 is RelayArray(0). Bank is an offset into
    ''' RelayStat, where groups lie at Bank - 1, + 3, + 7, + 11, + 15, + 19 and + 23, each four
    ''' apart. Bank must be at least 1 so that Bank - 1 is a valid index. Bit selects one of eight
    ''' relays within the bank.
    ''' </summary>
    Sub EvalFinalState(Relay As Byte, Bank As Byte, Bit As Byte)
        Dim Mask As Byte


        ' These tests set Mask to 2 raised to Bit, so Bit 5 gives 32. A Bit above 7 leaves Mask at
        ' 0. Every "= Mask" test below is then true, and the relay shows as ProXR on.
        If Bit = 0 Then
            Mask = 1
        End If
        If Bit = 1 Then
            Mask = 2
        End If
        If Bit = 2 Then
            Mask = 4
        End If
        If Bit = 3 Then
            Mask = 8
        End If
        If Bit = 4 Then
            Mask = 16
        End If
        If Bit = 5 Then
            Mask = 32
        End If
        If Bit = 6 Then
            Mask = 64
        End If
        If Bit = 7 Then
            Mask = 128
        End If
        'get highest priority command
        If (RelayStat(Bank + 11) And Mask) = Mask Then
            ' Precedence runs as follows. The bit in group +11 hands the relay to ProXR, and group
            ' -1 gives its state. Otherwise, if groups +19 and +23 are both clear, group +15
            ' selects Reactor (state from +3), else Ixbelio (state from +7). If +19 and +23 are
            ' both set, the state is +3 AND +7. If only one is set, it is +3 OR +7.
            If (RelayStat(Bank - 1) And Mask) = Mask Then
                ' Each branch copies its colours from a sample control such as ProXROn, so
                ' restyling that control changes every indicator in that state. The text is "1"
                ' for on and "0" for off.
                RelayArray(Relay - 1).forecolor = ProXROn.ForeColor
                RelayArray(Relay - 1).backcolor = ProXROn.BackColor
                RelayArray(Relay - 1).text = "1"
            Else
                RelayArray(Relay - 1).forecolor = ProXRControlled.ForeColor
                RelayArray(Relay - 1).backcolor = ProXRControlled.BackColor
                RelayArray(Relay - 1).text = "0"
            End If
        ElseIf ((RelayStat(Bank + 19) And Mask) = 0) And ((RelayStat(Bank + 23) And Mask) = 0) Then
            ' Reactor is checked before Ixbelio, so a bit set in both +15 and +7 shows as
            ' Reactor.
            If (RelayStat(Bank + 15) And Mask) = Mask Then

                ' Reached only when both +19 and +23 are clear and the +15 bit is set. Worked
                ' case: with Bit 0, RelayStat(Bank + 15) = 1 and RelayStat(Bank + 3) = 0 give the
                ' Reactor-controlled colours and "0".
                If (RelayStat(Bank + 3) And Mask) = Mask Then
                    RelayArray(Relay - 1).forecolor = ReactorOn.ForeColor
                    RelayArray(Relay - 1).backcolor = ReactorOn.BackColor
                    RelayArray(Relay - 1).text = "1"
                Else
                    RelayArray(Relay - 1).forecolor = ReactorControlled.ForeColor
                    RelayArray(Relay - 1).backcolor = ReactorControlled.BackColor
                    RelayArray(Relay - 1).text = "0"
                End If
            ElseIf (RelayStat(Bank + 7) And Mask) = Mask Then

                ' The +7 bit here serves as both the Ixbelio selector and its state. A clear bit
                ' therefore shows as Ixbelio controlled with "0".
                RelayArray(Relay - 1).forecolor = IxbelioOn.ForeColor
                RelayArray(Relay - 1).backcolor = IxbelioOn.BackColor
                RelayArray(Relay - 1).text = "1"
            Else
                RelayArray(Relay - 1).forecolor = IxbelioControlled.ForeColor
                RelayArray(Relay - 1).backcolor = IxbelioControlled.BackColor
                RelayArray(Relay - 1).text = "0"
            End If
        ElseIf ((RelayStat(Bank + 19) And Mask) = Mask) And ((RelayStat(Bank + 23) And Mask) = Mask) Then

            ' Worked case with Bit 3 (Mask 8): +19 = 8 and +23 = 8 enter this branch. Then +3 = 8
            ' with +7 = 0 shows the AND-off colours and "0".
            If ((RelayStat(Bank + 3) And Mask) = Mask) And ((RelayStat(Bank + 7) And Mask) = Mask) Then
                RelayArray(Relay - 1).forecolor = MaskAND_On.ForeColor
                RelayArray(Relay - 1).backcolor = MaskAND_On.BackColor
                RelayArray(Relay - 1).text = "1"
            Else
                RelayArray(Relay - 1).forecolor = MaskAND_Off.ForeColor
                RelayArray(Relay - 1).backcolor = MaskAND_Off.BackColor
                RelayArray(Relay - 1).text = "0"

            End If
        ElseIf ((RelayStat(Bank + 3) And Mask) = Mask) Or ((RelayStat(Bank + 7) And Mask) = Mask) Then
            ' Reached only when exactly one of the +19 and +23 bits is set, because the both-clear
            ' and both-set cases are taken above. For Bit 2 (Mask 4), +19 = 4, +23 = 0, +3 = 0 and
            ' +7 = 4 give the OR-on colours and "1".
            RelayArray(Relay - 1).forecolor = MaskOR_On.ForeColor
            RelayArray(Relay - 1).backcolor = MaskOR_On.BackColor
            RelayArray(Relay - 1).text = "1"
        Else
            RelayArray(Relay - 1).forecolor = MaskOR_Off.ForeColor
            RelayArray(Relay - 1).backcolor = MaskOR_Off.BackColor
            RelayArray(Relay - 1).text = "0"
        End If

    End Sub

    ''' <summary>
    ''' The relay number comes from the Tag of the control that opened the context menu. The loop
    ''' gives Bank = 1 + (RelayNumber - 1) \ 8 for relays 1 to 32 and counts RelayReference from 1
    ''' to 8 within each bank. Relay 10 gives Bank 2 and RelayReference 2. Above 32, Bank stays at 4
    ''' while the reference keeps cycling.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToIxbelioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GiveControlOfThisRelayToIxbelioToolStripMenuItem.Click
        Dim ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim ContextMenuStrip = DirectCast(ToolStripMenuItem.Owner, ContextMenuStrip)
        Dim RelayNumber As Byte = ContextMenuStrip.SourceControl.Tag
        Dim RelayReference As Byte = 0
        Dim Bank As Byte = 0


        For i As Byte = 1 To RelayNumber
            If i = 1 Then
                Bank = Bank + 1
            End If
            If i = 9 Then
                Bank = Bank + 1
            End If
            If i = 17 Then
                Bank = Bank + 1
            End If
            If i = 25 Then
                Bank = Bank + 1
            End If
            RelayReference = RelayReference + 1
            If RelayReference = 9 Then
                RelayReference = 1
            End If
        Next


        ' Moves 1 to 8 onto 0 to 7. A Tag of 0 skips the loop and leaves RelayReference at 0, so
        ' this step overflows the Byte. Tags must therefore start at 1.
        RelayReference = RelayReference - 1
        ' Ixbelio control uses codes 100 to 107 under command &H40; relay 10 sends &H40, 101, 2.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, (New Byte() {&H40, 100 + RelayReference, Bank}))

        ' The command goes through UsingAPI rather than the fixed True used by the timer commands,
        ' so the form's current setting decides how it is sent.
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Uses the same bank and position loop as the Ixbelio handler. Only the base code added to the
    ''' position differs, so relay 17 gives Bank 3 and position 1.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToProXRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GiveControlOfThisRelayToProXRToolStripMenuItem.Click
        Dim ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim ContextMenuStrip = DirectCast(ToolStripMenuItem.Owner, ContextMenuStrip)
        Dim RelayNumber As Byte = ContextMenuStrip.SourceControl.Tag
        Dim RelayReference As Byte = 0
        Dim Bank As Byte = 0


        For i As Byte = 1 To RelayNumber
            If i = 1 Then
                Bank = Bank + 1
            End If
            If i = 9 Then
                Bank = Bank + 1
            End If
            If i = 17 Then
                Bank = Bank + 1
            End If
            If i = 25 Then
                Bank = Bank + 1
            End If
            RelayReference = RelayReference + 1
            If RelayReference = 9 Then
                RelayReference = 1
            End If
        Next


        ' Moves 1 to 8 onto 0 to 7. Relay 17 therefore adds 0 to the base and sends &H40, 108, 3.
        RelayReference = RelayReference - 1

        ' ProXR control uses codes 108 to 115, the eight codes after the Ixbelio range; relay 10
        ' sends &H40, 109, 2.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, (New Byte() {&H40, 108 + RelayReference, Bank}))

        ' Closes GiveControl only after the command has been sent, so if the write throws, the
        ' menu stays open.
        GiveControl.Close()
    End Sub

End Class
