' Runs the timer-event page of the controller form: an editable list of 16-byte event frames kept
' in timerEvents, a live display and setter for the controller clock, and transfer of the list to
' a file or to the board. The list view rows and timerEvents share indices. currentSelectedEventId
' marks the row whose editor contents UpdateCurrentSelectedEvent writes back, so handlers that
' reshape the list first save the editor, then set that id to -1 before FillList rebuilds the
' rows. Device traffic goes through WriteBytesAPI and ReadByteAPI on NCDComponent1. Handlers that
' talk to the device stop timerUpdateTimer first, so the clock poll cannot run between their
' writes and reads. Several writes are wrapped in a 254,33,140,86,120 … 254,33,140,86,0 pair, and
' each half of the pair is answered by a byte that Confirm reads.
Imports ConfigurationUtility
Imports ConfigurationUtility.NCDLib

Partial Public Class frmIxbelioII
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Inserts 43 daylight-saving events, a spring and fall pair for 2010 through 2030 plus 2009
    ''' fall, ahead of the existing events. Each date is built by changing fields of the same frame,
    ''' which starts with all flag bits set (&amp;HFF), &amp;H20 in byte 1, weekday 1 and hour 2.
    ''' The bytes hold BCD, as timerPage_GetFrameFromGUI writes them: Frame(3) = 17 is &amp;H11,
    ''' month 11.
    ''' </summary>
    Private Sub AddDST_Click(sender As [Object], e As EventArgs) Handles AddDST.Click
        ' The editor is saved before the inserts shift every index. Resetting the id afterwards
        ' stops a later save from writing into a row that now holds a different event.
        UpdateCurrentSelectedEvent()
        currentSelectedEventId = -1
        ' 956 existing events plus the 43 added make 999, the list limit used by the add and copy
        ' handlers.
        If timerEvents.Count > 956 Then
            Exit Sub
        End If

        Dim IIdx As Integer
        Dim TEvent As FrameData = New FrameData()
        TEvent.Init()
        TEvent.Frame(0) = &HFF
        TEvent.Frame(1) = &H20
        TEvent.Frame(5) = 1
        TEvent.Frame(6) = 2
        TEvent.Description = "DST Event 2030 Fall"
        TEvent.Frame(2) = 48
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 3
        TEvent.Frame(9) = DST_BACKWARD
        ' Every insert goes to index 0, so the last insert ends up first. The DST events therefore
        ' sit in date order, from 2009 fall up to 2030 fall, and the older events follow them.
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2030 Spring"
        TEvent.Frame(2) = 48
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 16
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2029 Fall"
        TEvent.Frame(2) = 41
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 4
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2029 Spring"
        TEvent.Frame(2) = 41
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 17
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2028 Fall"
        TEvent.Frame(2) = 40
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 5
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2028 Spring"
        TEvent.Frame(2) = 40
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 18
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2027 Fall"
        TEvent.Frame(2) = 39
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 7
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2027 Spring"
        TEvent.Frame(2) = 39
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 20
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2026 Fall"
        TEvent.Frame(2) = 38
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 1
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2026 Spring"
        TEvent.Frame(2) = 38
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 8
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2025 Fall"
        TEvent.Frame(2) = 37
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 2
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2025 Spring"
        TEvent.Frame(2) = 37
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 9
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2024 Fall"
        TEvent.Frame(2) = 36
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 3
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2024 Spring"
        TEvent.Frame(2) = 36
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 16
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2023 Fall"
        TEvent.Frame(2) = 35
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 5
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2023 Spring"
        TEvent.Frame(2) = 35
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 18
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2022 Fall"
        TEvent.Frame(2) = 34
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 6
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2022 Spring"
        TEvent.Frame(2) = 34
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 19
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2021 Fall"
        TEvent.Frame(2) = 33
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 7
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2021 Spring"
        TEvent.Frame(2) = 33
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 20
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2020 Fall"
        TEvent.Frame(2) = 32
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 1
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2020 Spring"
        TEvent.Frame(2) = 32
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 8
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2019 Fall"
        TEvent.Frame(2) = 25
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 3
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2019 Spring"
        TEvent.Frame(2) = 25
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 16
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2018 Fall"
        TEvent.Frame(2) = 24
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 4
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2018 Spring"
        TEvent.Frame(2) = 24
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 17
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2017 Fall"
        TEvent.Frame(2) = 23
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 5
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2017 Spring"
        TEvent.Frame(2) = 23
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 18
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2016 Fall"
        TEvent.Frame(2) = 22
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 6
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2016 Spring"
        TEvent.Frame(2) = 22
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 19
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2015 Fall"
        TEvent.Frame(2) = 21
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 1
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2015 Spring"
        TEvent.Frame(2) = 21
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 8
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2014 Fall"
        TEvent.Frame(2) = 20
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 2
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2014 Spring"
        TEvent.Frame(2) = 20
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 9
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2013 Fall"
        TEvent.Frame(2) = 19
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 3
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2013 Spring"
        TEvent.Frame(2) = 19
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 16
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2012 Fall"
        TEvent.Frame(2) = 18
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 4
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2012 Spring"
        TEvent.Frame(2) = 18
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 17
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2011 Fall"
        TEvent.Frame(2) = 17
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 6
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2011 Spring"
        TEvent.Frame(2) = 17
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 19
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2010 Fall"
        TEvent.Frame(2) = 16
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 7
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2010 Spring"
        TEvent.Frame(2) = 16
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 20
        TEvent.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2009 Fall"
        TEvent.Frame(2) = 9
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 1
        TEvent.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, TEvent)

        FillList()

        ' Selects the last row, which is the last existing event, or the 2030 fall event if the
        ' list was empty. It then loads that row into the editor.
        IIdx = timerEvents.Count - 1
        lstTimerEvent.SelectedItems.Clear()
        lstTimerEvent.Items(IIdx).Selected = True
        lstTimerEvent.EnsureVisible(IIdx)
        Dim eventToAddtimerEvents = timerEvents.GetFrame(IIdx)
        timerPage_UpdateGUIwithFrame(eventToAddtimerEvents.Frame)
        txtEventDescription.Text = eventToAddtimerEvents.Description
        lbEventNumber.Text = String.Format("{0:D4}", (IIdx + 1))
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
    End Sub


    ''' <summary>
    ''' Removes events by their type byte (Frame(9)), not by their description. Any event given a
    ''' DST type is removed, whether or not AddDST created it.
    ''' </summary>
    Private Sub DSTClear_Click(sender As [Object], e As EventArgs) Handles DSTClear.Click
        Dim IIdx As Integer
        Dim Value As Integer
        ' The loop walks backwards, so deleting an entry never shifts an index that the loop has
        ' not visited yet.
        For IIdx = timerEvents.Count - 1 To 0 Step -1
            Value = timerEvents.GetFrame(IIdx).Frame(9)
            If Value = DST_BACKWARD Or Value = DST_FORWARD Then timerEvents.DeleteFrame(IIdx)
        Next
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        currentSelectedEventId = -1
    End Sub


    ''' <summary>
    ''' Appends a copy of the first selected event at the end of the list and selects it. Edits in
    ''' the editor are saved first, so the copy includes them.
    ''' </summary>
    Private Sub btnCopyEvent_Click(sender As [Object], e As EventArgs) Handles btnCopyEvent.Click

        UpdateCurrentSelectedEvent()

        ' 999 is the list limit; at 999 events only the message is shown.
        If Not timerEvents.Count >= 999 Then
            If lstTimerEvent.SelectedIndices.Count > 0 Then

                currentSelectedEventId = -1

                Dim idx = lstTimerEvent.SelectedIndices(0)
                Dim eventToCopyFromtimerEvents = timerEvents.GetFrame(idx)

                timerEvents.AddFrame(eventToCopyFromtimerEvents)
                FillList()

                Dim newidx = timerEvents.Count - 1
                lstTimerEvent.SelectedItems.Clear()
                lstTimerEvent.Items(newidx).Selected = True
                lstTimerEvent.EnsureVisible(newidx)

                labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            Else

                MsgBox("Please select the event to copy first!")
            End If
        Else

            MsgBox("Maxium event is 999!")
        End If
    End Sub


    Private Sub btnSortEvent_Click(sender As [Object], e As EventArgs) Handles btnSortEvent.Click
        SortEvent()
    End Sub


    ''' <summary>
    ''' The list is always sorted before anything is saved. Cancel on the first prompt aborts. On
    ''' the file prompt, Cancel also skips the board prompt, while No skips only the file save.
    ''' </summary>
    Private Sub btnTimerSave_Click(sender As [Object], e As EventArgs) Handles btnTimerSave.Click
        Dim msgBoxResult As DialogResult
        If DialogResult.Cancel = MessageBox.Show("All Timer Events will be Sorted in Chronological order", "Sort", MessageBoxButtons.OKCancel) Then
            Exit Sub
        End If

        SortEvent()
        msgBoxResult = MessageBox.Show("Do you want save events to file?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.[Question], MessageBoxDefaultButton.Button1)
        If msgBoxResult = System.Windows.Forms.DialogResult.Yes Then
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                SaveTimeEventsToFile(SaveFileDialog1.FileName)
            End If
        End If
        If msgBoxResult = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        msgBoxResult = MessageBox.Show("Do you want save events to board?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.[Question], MessageBoxDefaultButton.Button1)
        If msgBoxResult = System.Windows.Forms.DialogResult.Yes Then
            SaveTimeEventsToChip()
        End If
    End Sub

    ''' <summary>
    ''' Appends a blank event named from the new count (with 5 events the new one is "Event 6"). It
    ''' then selects the event and loads it into the editor.
    ''' </summary>
    Private Sub btnAddEvent_Click(sender As [Object], e As EventArgs) Handles btnAddEvent.Click


        UpdateCurrentSelectedEvent()


        If Not timerEvents.Count >= 999 Then


            Dim eventToAddtimerEvents As New FrameData
            eventToAddtimerEvents.Description = "Event " & (timerEvents.Count + 1).ToString

            eventToAddtimerEvents.Init()


            timerEvents.AddFrame(eventToAddtimerEvents)


            FillList()


            Dim numEvents = timerEvents.Count - 1
            lstTimerEvent.SelectedItems.Clear()
            lstTimerEvent.Items(numEvents).Selected = True
            lstTimerEvent.EnsureVisible(numEvents)

            eventToAddtimerEvents = timerEvents.GetFrame(numEvents)


            timerPage_UpdateGUIwithFrame(eventToAddtimerEvents.Frame)
            txtEventDescription.Text = eventToAddtimerEvents.Description
            lbEventNumber.Text = String.Format("{0:D4}", (numEvents + 1))

            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        Else

            MsgBox("Maxium event is 999!")
        End If


    End Sub


    ''' <summary>
    ''' Only the answer Yes deletes; No and Cancel both leave the list unchanged.
    ''' </summary>
    Private Sub btnDeleteEvent_Click(sender As [Object], e As EventArgs) Handles btnDeleteEvent.Click


        If lstTimerEvent.SelectedItems.Count > 0 Then


            If MsgBox("Are you sure you want to delete the event?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes Then


                ' The id is cleared before the list is rebuilt, so the editor, which still holds
                ' the deleted event, is not written over whichever event now sits at that index.
                currentSelectedEventId = -1

                Dim idx = lstTimerEvent.SelectedIndices(0)


                timerEvents.DeleteFrame(idx)


                FillList()

                ' Keeps the selection at the same position, which now holds the next event. If the
                ' last row was deleted, the previous row is selected instead: deleting index 4 of
                ' 5 leaves 4 rows, so index 3 is selected.
                If idx < lstTimerEvent.Items.Count Then

                    lstTimerEvent.Items(idx).Selected = True
                ElseIf lstTimerEvent.Items.Count > 0 Then

                    lstTimerEvent.Items(idx - 1).Selected = True
                End If

                ' Selecting a row raises the selection handler, which sets the id too. This line
                ' makes sure the id also matches when the list is now empty.
                If lstTimerEvent.SelectedIndices.Count > 0 Then currentSelectedEventId = lstTimerEvent.SelectedIndices(0) Else currentSelectedEventId = -1


                RefreshTimerPageControls()

                labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            End If
        Else

            MsgBox("Please select the event to delete first!")
        End If


    End Sub


    ''' <summary>
    ''' With an empty list, only the count label and the id are reset and no question is asked.
    ''' </summary>
    Private Sub btnClearEvents_Click(sender As [Object], e As EventArgs) Handles btnClearEvents.Click
        If lstTimerEvent.Items.Count = 0 Then
            currentSelectedEventId = -1
            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            Exit Sub
        End If

        If MsgBox("Are you sure you want to delete all events?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes Then
            timerEvents.DeleteAllFrames()
            FillList()
            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            currentSelectedEventId = -1
        End If
    End Sub


    ''' <summary>
    ''' Saves the event that was being edited, then loads the newly selected one into the editor. It
    ''' does nothing when the first selected index equals currentSelectedEventId, so events that
    ''' leave the selected index unchanged do not reload the editor.
    ''' </summary>
    Private Sub lstTimerEvent_SelectedIndexChanged(sender As [Object], e As EventArgs) Handles lstTimerEvent.SelectedIndexChanged

        Dim id As Integer = -1
        If lstTimerEvent.SelectedIndices.Count > 0 Then
            id = lstTimerEvent.SelectedIndices(0)
        Else
            id = -1
        End If

        If currentSelectedEventId = id Then

            Exit Sub
        End If


        ' This must run before currentSelectedEventId changes; otherwise the pending edits would
        ' be lost or stored into the newly selected event.
        UpdateCurrentSelectedEvent()


        If lstTimerEvent.SelectedIndices.Count > 0 Then


            currentSelectedEventId = lstTimerEvent.SelectedIndices(0)
            Dim eventToSelecttimerEvents = timerEvents.GetFrame(currentSelectedEventId)


            txtEventDescription.Text = eventToSelecttimerEvents.Description
            lbEventNumber.Text = String.Format("{0:D4}", currentSelectedEventId + 1)

            timerPage_UpdateGUIwithFrame(eventToSelecttimerEvents.Frame)
        Else


            currentSelectedEventId = -1
        End If

        RefreshTimerPageControls()
    End Sub


    ''' <summary>
    ''' The mode dialog gets the shared connection. The clock poll stays off until the dialog closes
    ''' and the mode button has been updated.
    ''' </summary>
    Private Sub btnChangeMode_Click(sender As Object, e As EventArgs) Handles btnChangeMode.Click
        timerUpdateTimer.Enabled = False
        Dim frmDeviceMode As New frmDeviceMode
        frmDeviceMode.NCDComponent1 = NCDComponent1
        frmDeviceMode.ShowDialog()
        Call CheckMode()
        Refresh()
        timerUpdateTimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Sends 254,33 and reads one byte. "U" paints the mode button as run mode and "V" as
    ''' configuration mode. -1 means no reply; any other byte leaves the button as it was.
    ''' </summary>
    Sub CheckMode()
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)
        Dim Tmp As Integer = ReadByteAPI(NCDComponent1, UsingAPI)

        If Tmp = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If

        If Tmp = Asc("U") Then
            btnChangeMode.BackColor = System.Drawing.Color.Lime
            btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked"
        End If
        If Tmp = Asc("V") Then
            btnChangeMode.BackColor = System.Drawing.Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub

    ''' <summary>
    ''' Sets the controller clock to the time shown in the event editor, so the selected event can
    ''' be seen to fire. ReSync makes FormClosing set the clock back to PC time afterwards.
    ''' </summary>
    Private Sub TestEvent_Click(sender As Object, e As EventArgs) Handles btnTestEvent.Click
        Warning.Visible = True
        Warning.Text = "NOTICE:  SAVE Event Schedule to the Ixbelio Controller BEFORE Testing.  Cannot Test Unsaved Events.  Testing an Event will Change the Time of the Ixbelio controller to the Event Time."
        ReSync = True

        timerUpdateTimer.Enabled = False
        If lstTimerEvent.SelectedItems.Count > 0 Then
            Dim day As Integer
            Dim dow As Integer
            Dim Mon As Integer
            Dim hour As Integer
            Dim min As Integer
            Dim sec As Integer
            Dim year As Integer
            Dim iTmp As Integer = -1

            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
            iTmp = Confirm()
            Call CheckMode()
            Refresh()
            ' Without API framing, the device is given 500 ms before the next command.
            If Not UsingAPI Then NCDComponent1.Sleep(500)

            ' The editor indices are turned back into the values that timerPage_GetFrameFromGUI
            ' stores: year index + 9, month, day and weekday index + 1, and hour, minute and
            ' second as the index.
            Mon = cmbMonth.SelectedIndex + 1
            day = cmbDay.SelectedIndex + 1
            dow = cmbWeekday.SelectedIndex + 1
            hour = cmbHour.SelectedIndex
            min = cmbMinute.SelectedIndex
            sec = cmbSecond.SelectedIndex
            year = (cmbYear.SelectedIndex + 9)

            SetTimeToChip(year, Mon, day, dow, hour, min, sec)

            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
            iTmp = Confirm()
            If Not UsingAPI Then NCDComponent1.Sleep(500)
            Call CheckMode()

        Else
            MsgBox("Please select the event you would like to test.")
        End If
        timerUpdateTimer.Enabled = True
    End Sub


    Private Sub cmbYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbYear.SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' Translates the chosen list index into a device value and stores it at EEPROM address 143,
    ''' inside the same 254,33,140,86 bracket used elsewhere. frmIxbelioII_Load reads the same
    ''' address back.
    ''' </summary>
    Private Sub ChargeLevel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ChargeLevel.SelectionChangeCommitted


        'Writes the charge level to the EEPROM
        timerUpdateTimer.Enabled = False
        Dim Tmp As Integer
        Dim ChargeLevelI As Integer = GetChargeLevelValueByIndex(ChargeLevel.SelectedIndex)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
        Tmp = Confirm()
        Call CheckMode()
        Refresh()
        PutEE(143, ChargeLevelI)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
        Tmp = Confirm()
        Call CheckMode()
        timerUpdateTimer.Enabled = True

    End Sub
    ''' <summary>
    ''' Sends 254,53,Addr and returns the first reply that is not -1. It makes up to 4 tries, each
    ''' after a 100 ms pause. If all 4 fail, it shows an error and returns -1. The function has no
    ''' declared type, so it returns Object.
    ''' </summary>
    Function GetEE(Addr As Integer)
        GetEE = -1
        Dim IICnt As Integer
        For IICnt = 1 To 4
            Threading.Thread.Sleep(100)
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
            GetEE = ReadByteAPI(NCDComponent1, UsingAPI)
            If GetEE <> -1 Then Exit Function

        Next
        MsgBox("Communications Error.  Device did not respond as expected.")
    End Function

    ''' <summary>
    ''' Sends 254,54,Addr,Dat and returns the device's reply byte. Retries, timing and the -1 result
    ''' after four failed tries follow GetEE.
    ''' </summary>
    Public Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        PutEE = -1
        Dim IICnt As Integer
        For IICnt = 1 To 4
            Threading.Thread.Sleep(100)
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 54, Addr, Dat)
            PutEE = ReadByteAPI(NCDComponent1, UsingAPI)
            If PutEE <> -1 Then Exit Function
        Next
        MsgBox("Communications Error.  Device did not respond as expected.")
    End Function

    ''' <summary>
    ''' Event types 4 to 7 raise a warning but stay selected. The control refresh then shows or
    ''' hides the bank and relay fields to match the new type.
    ''' </summary>
    Private Sub cmbEvent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbEvent.SelectedIndexChanged

        Select Case cmbEvent.SelectedIndex
            Case 4, 5, 6, 7
                MsgBox("WARNING: Vendor Tech Support Staff Recommends that you avoid the use of this setting.  Commands that Direct Control of the Device to a Computer or to the Ixbelio Processor can lock-out the Ixbelio Processor or the Computer, causing loss of control.  We STRONGLY DISCOURAGE the use of this setting as it has caused tech-support issues that have lasted weeks to troubleshoot.  PLEASE AVOID THIS SETTING.")
        End Select

        RefreshTimerPageControls()
    End Sub

    Private Sub RebootNow_Click(sender As Object, e As EventArgs) Handles RebootNow.Click
        timerUpdateTimer.Enabled = False
        NCDComponent1.Purge()
        ' The same bytes that SetTimeToChip and SaveTimeEventsToChip send when CheckBoxReboot is
        ' checked. The input buffer is purged first, so the diagnostic labels show only this
        ' exchange.
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
        CMD_Data("Reboot Command", "")
        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub ShowStatus_Click(sender As Object, e As EventArgs) Handles ShowStatus.Click
        timerUpdateTimer.Enabled = False
        Dim frmOverrideController As New frmOverrideController
        frmOverrideController.NCDComponent1 = NCDComponent1
        frmOverrideController.ShowDialog()
        Refresh()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills the diagnostic labels with the library's last transmitted and received strings. It
    ''' must be called straight after the exchange it describes, before any other traffic replaces
    ''' those strings.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String)

        If Not UsingAPI Then
            CMD_Description.Text = Description

        Else
            CMD_Description.Text = Description + "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        CMD_Transmit.Text = GetLastTransmitString()
        CMD_Receive.Text = GetLastReceivingString()
        CMD_Method.Text = Component

    End Sub
    ''' <summary>
    ''' If Process.Start fails, the exception is swallowed and nothing is shown.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)

        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Ixbelio_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between the compact height, which ends at GroupBox11, and the full height, which
    ''' ends at GroupBox23 plus 20 pixels. Both heights add frmBASE.OSOffset.
    ''' </summary>
    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox11.Top + GroupBox11.Height + frmBASE.OSOffset
        End If

    End Sub

    Private Sub frmIxbelioII_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        ' A failed read gives -1 and disables the charge-level list. A value missing from the
        ' table gives index -1, so nothing is selected.
        Dim x As Integer = GetEE(143)
        If x > -1 Then
            ChargeLevel.SelectedIndex = GetChargeLevelIndexByValue(x)
        Else
            ChargeLevel.Enabled = False
        End If
        CheckMode()
        FillList()
        ' The clock poll starts only after the mode check and the first list fill have finished
        ' with the connection.
        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub frmIxbelioII_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The poll is stopped first, so a tick cannot run during the resync exchange.
        timerUpdateTimer.Enabled = False
        ' A tested event moved the controller clock, so it is set back to the PC time.
        If ReSync Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
            Confirm()
            NCDComponent1.IxbeLio.SyncTimeWithPcTime()
            ReSync = False
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
            Confirm()
        End If
    End Sub

    ''' <summary>
    ''' The timer is disabled while the clock is read, so no other tick is handled during the
    ''' exchange.
    ''' </summary>
    Private Sub timerUpdateTimer_Tick(sender As Object, e As EventArgs) Handles timerUpdateTimer.Tick
        timerUpdateTimer.Enabled = False
        UpdateCurrentTimeFromChip()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>Shows the controller clock: 65,99 answers sec, min, hour, day, month, weekday (1 = Sunday), year in BCD and one more byte.</summary>
    Private Sub UpdateCurrentTimeFromChip()
        ' The input is purged before the request, so stale bytes are not read as part of the
        ' 8-byte answer.
        If Not NCDComponent1.IsOpen Then Exit Sub
        NCDComponent1.Purge()
        WriteBytesAPI(NCDComponent1, UsingAPI, 65, 99)
        Dim d() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        If d Is Nothing Then Exit Sub
        Try
            ' Each byte is BCD and the year is offset from 2000: d(6) = &H24 gives 24, so the year
            ' is 2024. Impossible values make the DateTime constructor or WeekdayName throw
            ' ArgumentException. The exception is caught, and the labels keep their last values.
            Dim t As New DateTime(NCDLib.Math.ConvertFromBCD(d(6)) + 2000, NCDLib.Math.ConvertFromBCD(d(4)), NCDLib.Math.ConvertFromBCD(d(3)), NCDLib.Math.ConvertFromBCD(d(2)), NCDLib.Math.ConvertFromBCD(d(1)), NCDLib.Math.ConvertFromBCD(d(0)))
            lbSetTimeDayOfWeek.Text = WeekdayName(NCDLib.Math.ConvertFromBCD(d(5)), True, FirstDayOfWeek.Sunday)
            lbSetTimeSecond.Text = t.Second.ToString
            lbSetTimeMinute.Text = t.Minute.ToString
            lbSetTimeHour.Text = t.Hour.ToString
            lbSetTimeDayOfMonth.Text = t.Day.ToString
            lbSetTimeMonth.Text = MonthName(t.Month, True)
            lbSetTimeYear.Text = t.Year.ToString
            lbCurrentTime.Text = t.ToLongTimeString
        Catch ex As ArgumentException
        End Try
    End Sub

    ''' <summary>
    ''' Writes the date and time from the set-time fields inside the same 254,33,140,86 bracket,
    ''' with the poll stopped. CheckMode refreshes the mode button after each half of the bracket.
    ''' </summary>
    Private Sub btnSetTime_Click(sender As Object, e As EventArgs) Handles btnSetTime.Click
        timerUpdateTimer.Enabled = False
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
        Confirm()
        CheckMode()
        Refresh()
        UpdateChipTimeFromGUI()
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
        Confirm()
        CheckMode()
        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub btnSyncWithPC_Click(sender As Object, e As EventArgs) Handles btnSyncWithPC.Click
        ' The clock is set one second ahead, which allows for the time the write takes. DayOfWeek
        ' counts Sunday as 0, which matches the weekday list index; SetTimeToChip then receives
        ' index + 1, so Sunday arrives as 1.
        Dim t As Date = Date.Now.AddSeconds(1)
        txtSecond.Text = t.Second.ToString
        txtMinute.Text = t.Minute.ToString
        txtHour.Text = t.Hour.ToString
        txtDay.Text = t.Day.ToString
        cmbSetTimeWeekDay.SelectedIndex = t.DayOfWeek
        cmbSetTimeMonth.SelectedIndex = t.Month - 1
        txtYear.Text = t.Year.ToString
        btnSetTime_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The year is reduced to two digits, so 2024 becomes 24. A bad number in any field, or any
    ''' exception raised inside SetTimeToChip, produces the same message and sends nothing further.
    ''' </summary>
    Private Sub UpdateChipTimeFromGUI()
        Try
            SetTimeToChip(Integer.Parse(txtYear.Text) - 2000, cmbSetTimeMonth.SelectedIndex + 1, Integer.Parse(txtDay.Text), cmbSetTimeWeekDay.SelectedIndex + 1, Integer.Parse(txtHour.Text), Integer.Parse(txtMinute.Text), Integer.Parse(txtSecond.Text))
        Catch ex As Exception
            MessageBox.Show("The time was not set. Please enter valid numbers for the time and date.")
        End Try
    End Sub

    ''' <summary>Arguments are decimal, year in two digits, weekday 1 = Sunday; sent in BCD with the sum of the seven.</summary>
    Private Sub SetTimeToChip(ByVal year As Integer, ByVal month As Integer, ByVal dayofMonth As Integer, ByVal dayofWeek As Integer, ByVal hour As Integer, ByVal minute As Integer, ByVal second As Integer)
        If Not NCDComponent1.IsOpen Then Exit Sub
        ' 85 is the code of "U", the reply that CheckMode treats as run mode. In that mode the
        ' time is not written.
        If NCDLib.DeviceInitialization.Test_2WAY_RAW(NCDComponent1) = 85 Then
            MessageBox.Show("Can't set time in RUN mode. Please set jump to Program mode.")
            Exit Sub
        End If
        ' The layout is 65,100, then second, minute, hour, day, month, weekday, year, and a
        ' checksum. Only positions 2 to 8 are converted to BCD and summed. For 2024-03-10, Sunday,
        ' 02:00:00, the BCD bytes are 0,0,2,16,3,1,36, so the sum is 58 and d(9) = 58.
        Dim d() As Byte = {65, 100, second, minute, hour, dayofMonth, month, dayofWeek, year, 0}
        Dim sum As Integer = 0
        For i As Integer = 2 To 8
            d(i) = NCDLib.Math.ConvertToBCD(d(i))
            sum += d(i)
        Next
        d(9) = sum Mod 256
        WriteBytesAPI(NCDComponent1, UsingAPI, d)
        CMD_Data("Set Time of Ixbelio Controller", "")
        If CheckBoxReboot.Checked Then WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
    End Sub

    ''' <summary>
    ''' Reads one reply byte. It returns -1 if nothing arrives.
    ''' </summary>
    Public Function Confirm() As Integer
        Dim b() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        If b Is Nothing Then Return -1
        Return b(0)
    End Function

    ''' <summary>
    ''' The index and value tables must stay the same seven entries in the same order. For example,
    ''' 170 maps to index 2, and a value not in the table maps to -1.
    ''' </summary>
    Private Function GetChargeLevelIndexByValue(v As Integer) As Integer
        Return Array.IndexOf(New Integer() {92, 171, 170, 169, 167, 166, 165}, v)
    End Function

    Private Function GetChargeLevelValueByIndex(v As Integer) As Byte
        ' An index outside 0 to 6, including -1 for no selection, falls back to 92, the value at
        ' index 0.
        If v < 0 Or v > 6 Then Return 92
        Return New Byte() {92, 171, 170, 169, 167, 166, 165}(v)
    End Function

    Private Sub btnTimeCompensation_Click(sender As Object, e As EventArgs) Handles btnTimeCompensation.Click
        timerUpdateTimer.Enabled = False
        Dim MyDialog As New frmCompensation
        MyDialog.NCDComponent1 = NCDComponent1
        MyDialog.ShowDialog()
        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub btnMidnightBackupBuffer_Click(sender As Object, e As EventArgs) Handles btnMidnightBackupBuffer.Click
        timerUpdateTimer.Enabled = False
        Dim MyDialog As New frmMidnightBuffer
        MyDialog.NCDComponent1 = NCDComponent1
        MyDialog.ShowDialog()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' The id is cleared before the new list replaces the old one, so the editor's stale contents
    ''' are not stored into a loaded event.
    ''' </summary>
    Private Sub btnTimerLoad_Click(sender As Object, e As EventArgs) Handles btnTimerLoad.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        currentSelectedEventId = -1
        timerEvents.Load(OpenFileDialog1.FileName)
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
    End Sub

    ''' <summary>Writes an empty event list to the controller.</summary>
    Private Sub EraseEvents_Click(sender As Object, e As EventArgs) Handles EraseEvents.Click
        ' An empty collection is put in place so that SaveTimeEventsToChip sends a count of 0. The
        ' save's own UpdateCurrentSelectedEvent then finds no row to update. The local list is put
        ' back unchanged afterwards.
        If MsgBox("Are you sure you want to erase all events in the controller?", MsgBoxStyle.YesNoCancel, "Erase Events") <> MsgBoxResult.Yes Then Exit Sub
        Dim Events As FrameDataCollection = timerEvents
        timerEvents = New FrameDataCollection
        SaveTimeEventsToChip()
        timerEvents = Events
    End Sub

    ''' <summary>Moves the selected event: to the top, up one, down one or to the bottom.</summary>
    Private Sub MoveEvent_Click(sender As Object, e As EventArgs) Handles MoveToTop.Click, btnMoveUp.Click, btnMoveDown.Click, MoveToBottom.Click
        ' The target index j starts at i - 1 (move up), and the other buttons replace it. Example:
        ' with A,B,C and A selected, MoveToBottom gives j = 2. Deleting A leaves B,C, and
        ' inserting at 2 appends it, giving B,C,A. Moving down from 0 gives j = 1, giving B,A,C.
        If lstTimerEvent.SelectedIndices.Count = 0 Then Exit Sub
        UpdateCurrentSelectedEvent()
        Dim i As Integer = lstTimerEvent.SelectedIndices(0)
        Dim j As Integer = i - 1
        If sender Is MoveToTop Then j = 0
        If sender Is btnMoveDown Then j = i + 1
        If sender Is MoveToBottom Then j = timerEvents.Count - 1
        ' The handler exits when the move would leave the list or keep the event where it is.
        If j < 0 Or j >= timerEvents.Count Or j = i Then Exit Sub
        Dim f As FrameData = timerEvents.GetFrame(i)
        timerEvents.DeleteFrame(i)
        timerEvents.Insert(j, f)
        currentSelectedEventId = -1
        FillList()
        lstTimerEvent.Items(j).Selected = True
        lstTimerEvent.EnsureVisible(j)
    End Sub

    Private Sub chk_CheckedChanged(sender As Object, e As EventArgs) Handles chkEventActive.CheckedChanged, chkYear.CheckedChanged, chkMonth.CheckedChanged, chkDay.CheckedChanged, chkWeekday.CheckedChanged, chkHour.CheckedChanged, chkMinute.CheckedChanged, chkSecond.CheckedChanged
        RefreshTimerPageControls()
    End Sub

    Private Function timerPage_GetBit(ByVal _byte As Byte, ByVal _pos As Byte) As Boolean
        Return NCDLib.Math.GetBit(_byte, _pos) <> 0
    End Function

    Private Function timerPage_SetBit(ByVal _byte As Byte, ByVal _pos As Byte, ByVal value As Boolean) As Byte
        Return NCDLib.Math.SetBit(_byte, _pos, If(value, 1, 0))
    End Function

    ''' <summary>Rebuilds the list ("* 0001 Description", * = active), keeping the scroll position.</summary>
    Private Sub FillList()
        Dim topItemIndex As Integer = -1
        ' The previous top row is restored, clamped to the new length: a top row of 50 in a list
        ' now 30 long becomes row 29.
        If lstTimerEvent.Items.Count > 0 Then topItemIndex = lstTimerEvent.TopItem.Index
        lstTimerEvent.Items.Clear()
        For i As Integer = 0 To timerEvents.Count - 1
            Dim timerEvent As FrameData = timerEvents.GetFrame(i)
            lstTimerEvent.Items.Add(String.Format("{2} {0:D4} {1}", i + 1, timerEvent.Description, If(timerPage_GetBit(timerEvent.Frame(0), 0), "*", " ")))
        Next
        If topItemIndex > -1 And lstTimerEvent.Items.Count > 0 Then
            lstTimerEvent.TopItem = lstTimerEvent.Items(System.Math.Min(topItemIndex, lstTimerEvent.Items.Count - 1))
        End If
        ' The button states depend on the row count, so they are refreshed after every rebuild.
        RefreshTimerPageControls()
    End Sub

    ''' <summary>Stores the editor into the event being edited and refreshes its row.</summary>
    Private Sub UpdateCurrentSelectedEvent()
        If currentSelectedEventId < 0 Or currentSelectedEventId >= timerEvents.Count Then Exit Sub
        Dim fd As New FrameData
        fd.Description = txtEventDescription.Text
        fd.Frame = timerPage_GetFrameFromGUI()
        timerEvents.SetFrame(currentSelectedEventId, fd)
        lstTimerEvent.Items(currentSelectedEventId).Text = String.Format("{2} {0:D4} {1}", currentSelectedEventId + 1, fd.Description, If(chkEventActive.Checked, "*", " "))
    End Sub

    ''' <summary>
    ''' Loads a frame into the editor only when it has exactly 16 bytes. Bits 0 to 7 of Frame(0) are
    ''' the active flag and the year, month, day, weekday, hour, minute and second match flags.
    ''' </summary>
    Private Sub timerPage_UpdateGUIwithFrame(ByVal frame() As Byte)
        If frame.Length <> 16 Then Exit Sub
        chkEventActive.Checked = timerPage_GetBit(frame(0), 0)
        chkYear.Checked = timerPage_GetBit(frame(0), 1)
        chkMonth.Checked = timerPage_GetBit(frame(0), 2)
        chkDay.Checked = timerPage_GetBit(frame(0), 3)
        chkWeekday.Checked = timerPage_GetBit(frame(0), 4)
        chkHour.Checked = timerPage_GetBit(frame(0), 5)
        chkMinute.Checked = timerPage_GetBit(frame(0), 6)
        chkSecond.Checked = timerPage_GetBit(frame(0), 7)
        ' The year has its own Try. A year byte outside the list, such as BCD 5, which gives index
        ' -4, then leaves the other fields still loaded. Example: &H21 gives 21, so the index is
        ' 12.
        Try
            cmbYear.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(2)) - 9
        Catch ex As Exception
        End Try
        ' The first field whose index is outside its list throws ArgumentOutOfRangeException,
        ' which is an ArgumentException. The remaining fields then keep their previous values.
        Try
            cmbMonth.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(3)) - 1
            cmbDay.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(4)) - 1
            cmbWeekday.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(5)) - 1
            cmbHour.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(6))
            cmbMinute.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(7))
            cmbSecond.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(8))
            ' This list holds event types 0-9 only.
            If frame(9) < cmbEvent.Items.Count Then cmbEvent.SelectedIndex = frame(9)
            cmbBank.SelectedIndex = frame(10)
            cmbRelay.SelectedIndex = frame(11)
            cmbMatching.SelectedIndex = frame(12)
        Catch ex As ArgumentException
        End Try
    End Sub

    ''' <summary>
    ''' Builds the 16-byte frame that UpdateCurrentSelectedEvent stores. Bytes 13 to 15 stay 0.
    ''' Hour, minute, second, event, bank, relay and match treat no selection (-1) as 0. Year,
    ''' month, day and weekday are not clamped, so an empty month list gives month 0.
    ''' </summary>
    Private Function timerPage_GetFrameFromGUI() As Byte()
        Dim frame(15) As Byte
        frame(0) = timerPage_SetBit(frame(0), 0, chkEventActive.Checked)
        frame(0) = timerPage_SetBit(frame(0), 1, chkYear.Checked)
        frame(0) = timerPage_SetBit(frame(0), 2, chkMonth.Checked)
        frame(0) = timerPage_SetBit(frame(0), 3, chkDay.Checked)
        frame(0) = timerPage_SetBit(frame(0), 4, chkWeekday.Checked)
        frame(0) = timerPage_SetBit(frame(0), 5, chkHour.Checked)
        frame(0) = timerPage_SetBit(frame(0), 6, chkMinute.Checked)
        frame(0) = timerPage_SetBit(frame(0), 7, chkSecond.Checked)
        ' BCD 20 is &H20, the same value AddDST writes into byte 1.
        frame(1) = NCDLib.Math.ConvertToBCD(20)
        frame(2) = NCDLib.Math.ConvertToBCD(cmbYear.SelectedIndex + 9)
        frame(3) = NCDLib.Math.ConvertToBCD(cmbMonth.SelectedIndex + 1)
        frame(4) = NCDLib.Math.ConvertToBCD(cmbDay.SelectedIndex + 1)
        frame(5) = NCDLib.Math.ConvertToBCD(cmbWeekday.SelectedIndex + 1)
        frame(6) = NCDLib.Math.ConvertToBCD(System.Math.Max(cmbHour.SelectedIndex, 0))
        frame(7) = NCDLib.Math.ConvertToBCD(System.Math.Max(cmbMinute.SelectedIndex, 0))
        frame(8) = NCDLib.Math.ConvertToBCD(System.Math.Max(cmbSecond.SelectedIndex, 0))
        frame(9) = System.Math.Max(cmbEvent.SelectedIndex, 0)
        frame(10) = System.Math.Max(cmbBank.SelectedIndex, 0)
        frame(11) = System.Math.Max(cmbRelay.SelectedIndex, 0)
        frame(12) = System.Math.Max(cmbMatching.SelectedIndex, 0)
        Return frame
    End Function

    ''' <summary>
    ''' Types DST_BACKWARD and DST_FORWARD hide the bank and relay fields and lock the time. Types 2
    ''' and 3 hide the relay field. Any field is enabled only while the event is active and its own
    ''' flag is checked. The type, bank and relay fields also need at least one date or time flag
    ''' checked.
    ''' </summary>
    Private Sub RefreshTimerPageControls()
        Dim DSTisSelected As Boolean = cmbEvent.SelectedIndex = DST_BACKWARD Or cmbEvent.SelectedIndex = DST_FORWARD
        Dim computerIsInControl As Boolean = cmbEvent.SelectedIndex = 2 Or cmbEvent.SelectedIndex = 3
        Dim programTimerEvent As Boolean = chkEventActive.Checked
        Dim modifyRelay As Boolean = chkYear.Checked Or chkMonth.Checked Or chkDay.Checked Or chkWeekday.Checked Or chkHour.Checked Or chkMinute.Checked Or chkSecond.Checked

        groupSelectTimerEvent.Enabled = programTimerEvent
        groupEventToTrigger.Enabled = programTimerEvent
        cmbYear.Enabled = chkYear.Checked And programTimerEvent
        cmbMonth.Enabled = chkMonth.Checked And programTimerEvent
        cmbDay.Enabled = chkDay.Checked And programTimerEvent
        cmbWeekday.Enabled = chkWeekday.Checked And programTimerEvent
        cmbHour.Enabled = chkHour.Checked And programTimerEvent And Not DSTisSelected
        cmbMinute.Enabled = chkMinute.Checked And programTimerEvent And Not DSTisSelected
        cmbSecond.Enabled = chkSecond.Checked And programTimerEvent And Not DSTisSelected
        cmbEvent.Enabled = programTimerEvent And modifyRelay
        cmbBank.Enabled = programTimerEvent And modifyRelay
        cmbRelay.Enabled = programTimerEvent And modifyRelay And Not computerIsInControl And Not DSTisSelected
        lbSelectBank.Visible = Not DSTisSelected
        lbSelectRelay.Visible = Not DSTisSelected And Not computerIsInControl
        cmbBank.Visible = Not DSTisSelected
        cmbRelay.Visible = Not DSTisSelected And Not computerIsInControl
        ' DST events always run at 02:00:00.
        If DSTisSelected Then
            cmbHour.SelectedIndex = 2
            cmbMinute.SelectedIndex = 0
            cmbSecond.SelectedIndex = 0
        End If

        Dim n As Integer = lstTimerEvent.Items.Count
        Dim bOK As Boolean = lstTimerEvent.SelectedIndices.Count = 1
        Dim i As Integer = If(bOK, lstTimerEvent.SelectedIndices(0), -1)
        ' Buttons that act on one event need exactly one selected row. Moves are limited at the
        ' list ends.
        btnCopyEvent.Enabled = bOK And n < 999
        btnDeleteEvent.Enabled = bOK
        btnTestEvent.Enabled = bOK
        btnMoveUp.Enabled = bOK And i > 0
        MoveToTop.Enabled = bOK And i > 0
        btnMoveDown.Enabled = bOK And i < n - 1
        MoveToBottom.Enabled = bOK And i < n - 1
        btnAddEvent.Enabled = n < 999
        ' AddDST adds 43 events, so it stays enabled only while 43 more fit under 999.
        AddDST.Enabled = n < (999 - 43)
        DSTClear.Enabled = n > 0
        btnClearEvents.Enabled = n > 0
    End Sub

    ''' <summary>
    ''' Saves the editor, sorts the whole collection, rebuilds the list and selects the first row.
    ''' Setting the id to -1 makes that selection load its event instead of overwriting it.
    ''' </summary>
    Private Sub SortEvent()
        UpdateCurrentSelectedEvent()
        currentSelectedEventId = -1
        timerEvents.Sort()
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        If lstTimerEvent.Items.Count > 0 Then lstTimerEvent.Items(0).Selected = True
        RefreshTimerPageControls()
    End Sub

    Private Sub SaveTimeEventsToFile(filename As String)
        ' The form is redrawn before a possibly slow write, so the closed dialogs do not stay
        ' painted over it.
        Me.Refresh()
        timerEvents.Save(filename)
    End Sub

    ''' <summary>65,246,0 halts the event engine (answers 0); record 0 holds the count and 64, records 1..N the events (0,4,lsb,msb,16 bytes,sum); 65,246,1 resumes (answers 1); 65,248 reloads.</summary>
    Private Sub SaveTimeEventsToChip()
        ' Pending edits are saved first, so the board receives what the editor shows.
        UpdateCurrentSelectedEvent()
        Dim response As Integer = -1
        ' Makes up to 6 attempts, 200 ms apart, to halt the event engine. If it never answers 0,
        ' nothing is written and a message is shown.
        For tries As Integer = 0 To 5
            WriteBytesAPI(NCDComponent1, UsingAPI, 65, 246, 0)
            response = ReadByteAPI(NCDComponent1, UsingAPI)
            If response = 0 Then Exit For
            Threading.Thread.Sleep(200)
        Next
        If response <> 0 Then
            MessageBox.Show("Fail to connect to Device!")
            Return
        End If
        SaveBar.Visible = True
        SaveBar.Minimum = 0
        SaveBar.Maximum = timerEvents.Count
        Dim n As Integer = timerEvents.Count
        ' The count record always uses API framing (True), whatever UsingAPI is. Its checksum
        ' covers only the two count bytes and 64. Example: for 300 events the count bytes are 44
        ' and 1, so the checksum is 44 + 1 + 64 = 109.
        WriteBytesAPI(NCDComponent1, True, 0, 4, 0, 0, n And 255, n >> 8, 0, 0, 0, 0, 0, 64, 0, 0, 0, 0, 0, 0, 0, 0, ((n And 255) + (n >> 8) + 64) And 255)
        For i As Integer = 0 To n - 1
            ' The record is 21 bytes. Byte 0 stays 0, byte 1 is 4, bytes 2 and 3 are the record
            ' number (i + 1, low byte first), bytes 4 to 19 are the frame, and byte 20 is the low
            ' byte of the frame's sum. Array.Copy needs every frame to hold at least 16 bytes.
            Dim rec(20) As Byte
            Dim sum As Integer = 0
            rec(1) = 4
            rec(2) = (i + 1) And 255
            rec(3) = (i + 1) >> 8
            Array.Copy(timerEvents.GetFrame(i).Frame, 0, rec, 4, 16)
            For j As Integer = 4 To 19
                sum += rec(j)
            Next
            rec(20) = sum And 255
            WriteBytesAPI(NCDComponent1, True, rec)
            SaveBar.Value = i
            SaveBar.Refresh()
        Next
        ' Makes up to 6 attempts to resume the engine, purging the input before each one. The loop
        ' ends after the last attempt whether or not 1 was received.
        For tries As Integer = 0 To 5
            NCDComponent1.Purge()
            WriteBytesAPI(NCDComponent1, UsingAPI, 65, 246, 1)
            If ReadByteAPI(NCDComponent1, UsingAPI) = 1 Then Exit For
            Threading.Thread.Sleep(200)
        Next
        ' The reply to the reload command is read, which takes it out of the input, but the value
        ' is not checked.
        WriteBytesAPI(NCDComponent1, UsingAPI, 65, 248)
        response = ReadByteAPI(NCDComponent1, UsingAPI)
        If CheckBoxReboot.Checked Then WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
        SaveBar.Visible = False
    End Sub

End Class
