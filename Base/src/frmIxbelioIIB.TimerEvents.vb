Imports NCD.NCDComponent
Imports NCDLib = ConfigurationUtility.NCDLib

Partial Public Class frmIxbelioIIB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the editor into the event being left, then inserts the fixed DST preset block at the
    ''' front of timerEvents. It then rebuilds the list, selects the last row and loads that row's
    ''' frame into the editor. RefreshTimerPageControls enables the AddDST button only while the
    ''' count is below 956.
    ''' </summary>
    Private Sub AddDST_Click(sender As System.Object, e As System.EventArgs) Handles AddDST.Click
        ' This runs while currentSelectedEventId still holds the old index, before the list is
        ' reshaped and the id is reset.
        UpdateCurrentSelectedEvent()
        ' With the id at -1, the next SelectedIndexChanged is never taken as "Didn't Change", so
        ' the newly selected frame is loaded into the controls.
        currentSelectedEventId = -1

        ' The guard allows the batch only while Count is at most 956, because the batch adds 43
        ' events (2009 Fall plus a Fall and Spring pair for each year from 2010 to 2030). For
        ' example, 956 + 43 = 999, which is the same cap that btnAddEvent_Click and
        ' btnCopyEvent_Click enforce.
        If (timerEvents.Count > 956) Then
            ' Unlike btnAddEvent_Click and btnCopyEvent_Click, this leaves quietly with no message
            ' and changes nothing in the list.
            Exit Sub
        End If
        ' One FrameData object is filled and passed to Insert for every preset. Each block below
        ' overwrites only its Description and four bytes, and every other byte keeps the value set
        ' here.
        Dim newEvent As ConfigurationUtility.FrameData : newEvent = New ConfigurationUtility.FrameData
        ' Init runs before any byte is assigned, so every byte this method never sets keeps the
        ' value Init gives it.
        newEvent.Init()

        ' These bytes are the same for every preset. Only Frame(2), Frame(3), Frame(4), Frame(9)
        ' and Description change between inserts.
        newEvent.Frame(0) = 255
        ' Frame(0), set just above to 255, has all eight bits set. timerPage_UpdateGUIwithFrame
        ' therefore shows each preset as active, with the year, month, day, weekday, hour, minute
        ' and second checks all ticked.
        newEvent.Frame(1) = 32
        newEvent.Frame(5) = 1
        ' timerPage_UpdateGUIwithFrame reads Frame(6) as the hour index. This value matches the
        ' hour index that RefreshTimerPageControls forces whenever a DST event type is selected.
        newEvent.Frame(6) = 2

        'Year 2030
        newEvent.Description = "DST Event 2030 Fall"

        ' Frame(2), Frame(3) and Frame(4) are the BCD fields that timerPage_UpdateGUIwithFrame
        ' maps into cmbYear (minus 9), cmbMonth (minus 1) and cmbDay (minus 1).
        newEvent.Frame(2) = 48
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 3
        ' Fall entries carry 9 in Frame(9) and Spring entries carry 8. DSTClear_Click removes
        ' events by exactly these two values, so they must stay in step.
        newEvent.Frame(9) = DST_BACKWARD

        ' Every entry goes in at index 0, so each one pushes the earlier ones down. The last one
        ' inserted, 2009 Fall, ends up first, and the preset block reads oldest to newest ahead of
        ' the existing events.
        timerEvents.Insert(0, newEvent)

        ' Only the description, the three date bytes and the event type change from the entry
        ' before. Frame(0), Frame(1), Frame(5) and Frame(6) carry over unchanged.
        newEvent.Description = "DST Event 2030 Spring"
        newEvent.Frame(2) = 48
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 16
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2029
        newEvent.Description = "DST Event 2029 Fall"

        newEvent.Frame(2) = 41
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 4
        newEvent.Frame(9) = DST_BACKWARD

        ' Each year from here down follows the same pattern: a Fall entry with DST_BACKWARD, then
        ' a Spring entry with DST_FORWARD, each placed at index 0.
        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2029 Spring"
        newEvent.Frame(2) = 41
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 17
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2028
        newEvent.Description = "DST Event 2028 Fall"

        newEvent.Frame(2) = 40
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 5
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2028 Spring"
        newEvent.Frame(2) = 40
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 18
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2027
        newEvent.Description = "DST Event 2027 Fall"

        newEvent.Frame(2) = 39
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 7
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2027 Spring"
        newEvent.Frame(2) = 39
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 20
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2026
        newEvent.Description = "DST Event 2026 Fall"

        newEvent.Frame(2) = 38
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 1
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2026 Spring"
        newEvent.Frame(2) = 38
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 8
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2025
        newEvent.Description = "DST Event 2025 Fall"

        newEvent.Frame(2) = 37
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 2
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2025 Spring"
        newEvent.Frame(2) = 37
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 9
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2024
        newEvent.Description = "DST Event 2024 Fall"

        newEvent.Frame(2) = 36
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 3
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2024 Spring"
        newEvent.Frame(2) = 36
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 16
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2023
        newEvent.Description = "DST Event 2023 Fall"

        newEvent.Frame(2) = 35
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 5
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2023 Spring"
        newEvent.Frame(2) = 35
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 18
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2022
        newEvent.Description = "DST Event 2022 Fall"

        newEvent.Frame(2) = 34
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 6
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2022 Spring"
        newEvent.Frame(2) = 34
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 19
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2021
        newEvent.Description = "DST Event 2021 Fall"

        newEvent.Frame(2) = 33
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 7
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2021 Spring"
        newEvent.Frame(2) = 33
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 20
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2020
        newEvent.Description = "DST Event 2020 Fall"

        newEvent.Frame(2) = 32
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 1
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2020 Spring"
        newEvent.Frame(2) = 32
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 8
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2019
        newEvent.Description = "DST Event 2019 Fall"

        newEvent.Frame(2) = 25
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 3
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2019 Spring"
        newEvent.Frame(2) = 25
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 16
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2018
        newEvent.Description = "DST Event 2018 Fall"

        newEvent.Frame(2) = 24
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 4
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2018 Spring"
        newEvent.Frame(2) = 24
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 17
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2017
        newEvent.Description = "DST Event 2017 Fall"

        newEvent.Frame(2) = 23
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 5
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2017 Spring"
        newEvent.Frame(2) = 23
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 18
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2016
        newEvent.Description = "DST Event 2016 Fall"

        newEvent.Frame(2) = 22
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 6
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2016 Spring"
        newEvent.Frame(2) = 22
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 19
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2015
        newEvent.Description = "DST Event 2015 Fall"

        newEvent.Frame(2) = 21
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 1
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2015 Spring"
        newEvent.Frame(2) = 21
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 8
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2014
        newEvent.Description = "DST Event 2014 Fall"

        newEvent.Frame(2) = 20
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 2
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2014 Spring"
        newEvent.Frame(2) = 20
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 9
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2013
        newEvent.Description = "DST Event 2013 Fall"

        newEvent.Frame(2) = 19
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 3
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2013 Spring"
        newEvent.Frame(2) = 19
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 16
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2012
        newEvent.Description = "DST Event 2012 Fall"

        newEvent.Frame(2) = 18
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 4
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2012 Spring"
        newEvent.Frame(2) = 18
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 17
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2011
        newEvent.Description = "DST Event 2011 Fall"

        newEvent.Frame(2) = 17
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 6
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2011 Spring"
        newEvent.Frame(2) = 17
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 19
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2010
        newEvent.Description = "DST Event 2010 Fall"

        newEvent.Frame(2) = 16
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 7
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2010 Spring"
        newEvent.Frame(2) = 16
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 20
        newEvent.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, newEvent)

        'Year 2009
        newEvent.Description = "DST Event 2009 Fall"

        newEvent.Frame(2) = 9
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 1
        newEvent.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, newEvent)


        ' FillList rebuilds every row from timerEvents and keeps the scroll position. It ends by
        ' calling RefreshTimerPageControls, so the button states reflect the larger count.
        FillList()
        ' The last list item is selected. After the front inserts, that is whichever event was
        ' already last, or 2009 Fall if the list was empty.
        Dim listViewIndex As Integer : listViewIndex = timerEvents.Count - 1
        ' If clearing raises SelectedIndexChanged with nothing selected, the handler returns early
        ' because the id is already -1. Selecting the row afterwards makes the handler store that
        ' row's index as currentSelectedEventId.
        lstTimerEvent.SelectedItems.Clear()
        ' Count - 1 is a valid row here, because the inserts above leave at least 43 events in the
        ' list.
        lstTimerEvent.Items(listViewIndex).Selected = True
        lstTimerEvent.EnsureVisible(listViewIndex)

        ' The editor is also loaded directly here, so the description, event number and frame
        ' fields show the selected row even if the selection handler skipped it.
        Dim frameData As ConfigurationUtility.FrameData = timerEvents.GetFrame(listViewIndex)
        timerPage_UpdateGUIwithFrame(frameData.Frame)
        txtEventDescription.Text = frameData.Description
        ' The number is 1-based and zero-padded to four digits. For example, index 0 shows "0001"
        ' and index 998 shows "0999".
        lbEventNumber.Text = String.Format("{0:D4}", listViewIndex + 1)

        ' The count comes from the ListView items, which FillList has just made equal to
        ' timerEvents.Count.
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
    End Sub

    ''' <summary>
    ''' Removes every DST event from the list, then rebuilds the list and drops the editor's link to
    ''' any event. Unlike AddDST_Click, it does not store the editor into the current event first.
    ''' </summary>
    Private Sub DSTClear_Click(sender As System.Object, e As System.EventArgs) Handles DSTClear.Click
        ' This runs from the end down to 0 so that DeleteFrame shifts only indices already
        ' visited. Any event whose Frame(9) is 8 or 9 is removed, whoever created it.
        For count As Integer = timerEvents.Count - 1 To 0 Step -1
            Dim evnt As Integer
            ' Frame(9) is the event-type byte, the same byte that timerPage_UpdateGUIwithFrame
            ' puts into cmbEvent.
            evnt = timerEvents.GetFrame(count).Frame(9)
            If evnt = DST_BACKWARD Or evnt = DST_FORWARD Then
                timerEvents.DeleteFrame(count)
            End If
        Next

        ' The ids that rows held before this shift after deletions, so currentSelectedEventId is
        ' reset below rather than reused.
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        currentSelectedEventId = -1
    End Sub

    ''' <summary>
    ''' The editor is stored into the selected event first, so the copy includes edits that have not
    ''' been saved yet.
    ''' </summary>
    Private Sub btnCopyEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyEvent.Click
        UpdateCurrentSelectedEvent()
        ' The cap is checked before the selection. With 999 events the limit message shows even
        ' when nothing is selected.
        If (timerEvents.Count < 999) Then
            If (lstTimerEvent.SelectedIndices.Count > 0) Then
                ' Resetting the id before the rebuild means the next selection change loads the
                ' new row instead of writing the editor over it.
                currentSelectedEventId = -1
                ' The copy is appended at the end, not beside the source, and the end item is then
                ' selected.
                Dim frameData As ConfigurationUtility.FrameData = timerEvents.GetFrame(lstTimerEvent.SelectedIndices(0))
                timerEvents.AddFrame(frameData)
                FillList()
                ' The new end row is selected. SelectedIndexChanged then loads the copy into the
                ' editor, because the id is -1 at that point.
                Dim listViewIndex As Integer : listViewIndex = timerEvents.Count - 1
                lstTimerEvent.SelectedItems.Clear()
                lstTimerEvent.Items(listViewIndex).Selected = True
                lstTimerEvent.EnsureVisible(listViewIndex)

                labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            Else
                MsgBox("Please select the event to copy first!")
            End If
        Else
            MsgBox("Maxium event is 999!")
        End If

    End Sub

    ''' <summary>
    ''' Stores the current edit, sorts timerEvents, rebuilds the list and selects the first row. See
    ''' SortEvent.
    ''' </summary>
    Private Sub btnSortEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnSortEvent.Click
        SortEvent()
    End Sub

    ''' <summary>
    ''' Asks whether to sort, then offers saving to a file and then to the controller. Cancel at the
    ''' first prompt stops before anything is sorted or saved.
    ''' </summary>
    Private Sub btnTimerSave_Click(sender As System.Object, e As System.EventArgs) Handles btnTimerSave.Click

        Dim result As DialogResult
        result = MessageBox.Show("All Timer Events will be Sorted in Chronological order", "Sort", MessageBoxButtons.OKCancel)
        If result = DialogResult.Cancel Then
            Exit Sub
        End If

        ' Sorting always happens once OK is pressed, before either save prompt.
        SortEvent()
        ' The same result variable is reused, so the Cancel check further down refers to this file
        ' prompt, not to the sort prompt.
        result = MessageBox.Show("Do you want save events to file?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        If (result = DialogResult.Yes) Then
            ' The file dialog's own Cancel only skips the file write. It does not affect the board
            ' prompt that follows.
            If (SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                SaveTimeEventsToFile(SaveFileDialog1.FileName)
            End If
        End If

        ' Cancel on the file prompt skips the board prompt. No goes on to it, and so does Yes even
        ' when the file dialog itself was cancelled.
        If (result = DialogResult.Cancel) Then
            Exit Sub
        End If

        result = MessageBox.Show("Do you want save events to board?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        If (result = DialogResult.Yes) Then
            ' SaveTimeEventsToChip stores the editor once more and rewrites the whole event table
            ' on the controller.
            SaveTimeEventsToChip()
        End If

    End Sub

    ''' <summary>
    ''' Stores the current edit, appends a default event at the end, selects it and loads it into
    ''' the editor. It stops with a message once 999 events exist.
    ''' </summary>
    Private Sub btnAddEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnAddEvent.Click
        UpdateCurrentSelectedEvent()

        If (timerEvents.Count < 999) Then
            Dim newEvent As ConfigurationUtility.FrameData : newEvent = New ConfigurationUtility.FrameData
            ' The number is taken from the count before the add. For example, with 5 events the
            ' new one is named "Event 6", which matches the number its row shows.
            newEvent.Description = "Event " & (timerEvents.Count + 1).ToString()
            newEvent.Init()
            ' The event is appended, so it gets index Count - 1 after the add. The code below
            ' relies on that index.
            timerEvents.AddFrame(newEvent)

            FillList()
            Dim listViewIndex As Integer : listViewIndex = timerEvents.Count - 1
            lstTimerEvent.SelectedItems.Clear()
            lstTimerEvent.Items(listViewIndex).Selected = True
            lstTimerEvent.EnsureVisible(listViewIndex)

            Dim frameData As ConfigurationUtility.FrameData = timerEvents.GetFrame(listViewIndex)
            timerPage_UpdateGUIwithFrame(frameData.Frame)
            txtEventDescription.Text = frameData.Description
            lbEventNumber.Text = String.Format("{0:D4}", listViewIndex + 1)

            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        Else
            MsgBox("Maxium event is 999!")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected row after a Yes, then keeps a row selected at or near the same place
    ''' and refreshes the editor and buttons.
    ''' </summary>
    Private Sub btnDeleteEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteEvent.Click

        If (lstTimerEvent.SelectedItems.Count > 0) Then
            ' Only Yes deletes. No and Cancel both leave the list untouched.
            If (MsgBox("Are you sure you want to delete the event?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes) Then
                ' The id is cleared before DeleteFrame so that the selection changes raised by the
                ' rebuild never write the editor over a shifted index.
                currentSelectedEventId = -1
                ' The index is read before DeleteFrame and FillList, which rebuild the items.
                Dim listViewIndex As Integer : listViewIndex = lstTimerEvent.SelectedIndices(0)
                timerEvents.DeleteFrame(listViewIndex)

                FillList()
                ' Select the Item visible
                If (listViewIndex < lstTimerEvent.Items.Count) Then
                    ' When the deleted row was not the last, the event after it moves up into the
                    ' same index. For example, deleting index 3 of 10 leaves 9 rows and selects
                    ' the new index 3.
                    lstTimerEvent.Items(listViewIndex).Selected = True
                Else
                    If (lstTimerEvent.Items.Count > 0) Then
                        ' When the deleted row was the last, the index now equals Count, so the
                        ' row before it is chosen. For example, deleting index 9 of 10 selects
                        ' index 8. The outer check skips this when the list is now empty.
                        lstTimerEvent.Items(listViewIndex - 1).Selected = True
                    End If
                End If
                ' The id is read back from the ListView so it agrees with whatever row is actually
                ' selected, or is -1 if none is.
                If (lstTimerEvent.SelectedIndices.Count > 0) Then
                    currentSelectedEventId = lstTimerEvent.SelectedIndices(0)
                Else
                    currentSelectedEventId = -1
                End If

                RefreshTimerPageControls()
                labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)

            End If
            ' The exit keeps the "select first" message for the case where nothing was selected. A
            ' No or Cancel answer ends here silently.
            Exit Sub

        End If
        MsgBox("Please select the event to delete first!")

    End Sub

    ''' <summary>
    ''' Empties the whole list after a Yes. Nothing is sent to the controller; EraseEvents_Click
    ''' does that.
    ''' </summary>
    Private Sub btnClearEvents_Click(sender As System.Object, e As System.EventArgs) Handles btnClearEvents.Click

        ' On an empty list, the label and id are reset without asking for confirmation.
        If (lstTimerEvent.Items.Count = 0) Then
            currentSelectedEventId = -1
            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            Exit Sub
        End If

        ' Only Yes clears. No and Cancel leave both timerEvents and the list as they were.
        If (MsgBox("Are you sure you want to delete all events?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes) Then
            timerEvents.DeleteAllFrames()
            FillList()
            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            currentSelectedEventId = -1
        End If

    End Sub

    ''' <summary>
    ''' Keeps the editor tied to one event. It writes the editor back into the event being left,
    ''' then loads the newly selected event and records its index in currentSelectedEventId.
    ''' </summary>
    Private Sub lstTimerEvent_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstTimerEvent.SelectedIndexChanged
        ' This is -1 when nothing is selected, which matches the id value that means no event is
        ' being edited.
        Dim selectedIndex As Integer : selectedIndex = -1


        If (lstTimerEvent.SelectedIndices.Count > 0) Then
            selectedIndex = lstTimerEvent.SelectedIndices(0)
        Else
            selectedIndex = -1
        End If


        ' When the selection moves, ListView raises this event once for the deselect and once for
        ' the select. This check skips the call that leaves the index unchanged.
        If (currentSelectedEventId = selectedIndex) Then
            ' Didn't Change
            Exit Sub
        End If

        ' This has to come before currentSelectedEventId is reassigned, so it acts on the event
        ' being left.
        UpdateCurrentSelectedEvent()

        ' The index is read again here instead of reusing selectedIndex. Both come from the same
        ' SelectedIndices, so they agree.
        If (lstTimerEvent.SelectedIndices.Count > 0) Then
            currentSelectedEventId = lstTimerEvent.SelectedIndices(0)
            ' The frame is loaded into the combos and checks last. Their change handlers call
            ' RefreshTimerPageControls, which may adjust hour, minute and second for DST types.
            Dim frameData As ConfigurationUtility.FrameData = timerEvents.GetFrame(currentSelectedEventId)
            txtEventDescription.Text = frameData.Description
            lbEventNumber.Text = String.Format("{0:D4}", currentSelectedEventId + 1)
            timerPage_UpdateGUIwithFrame(frameData.Frame)
        Else
            ' With no selection the editor keeps showing the last event, but it is no longer
            ' linked to any index, so UpdateCurrentSelectedEvent will not store it.
            currentSelectedEventId = -1
        End If

        RefreshTimerPageControls()

    End Sub

    ''' <summary>
    ''' Opens the device-mode dialog on the shared NCDComponent1, then reads the mode back so the
    ''' button shows the controller's current state.
    ''' </summary>
    Private Sub btnChangeMode_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeMode.Click
        ' ShowDialog runs its own message loop, so an enabled form Timer would keep ticking while
        ' the dialog is open. The timer is stopped first and restarted after the mode is re-read.
        timerUpdateTimer.Enabled = False
        ' The dialog is handed this form's NCDComponent1, so both talk over the same connection.
        Dim F As New frmDeviceMode
        F.NCDComponent1 = NCDComponent1
        F.ShowDialog()

        ' The mode is re-read after the dialog closes, so the button reflects any change made
        ' inside it.
        CheckMode()

        Me.Refresh()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends the two-byte query FE 21 and reads one reply byte to colour and label btnChangeMode.
    ''' It is also called after each command bracket in this form.
    ''' </summary>
    Public Sub CheckMode()
        Dim S As Integer

        ' A reply of -1 means no byte came back. 85 shows run mode and 86 shows configuration
        ' mode. Any other reply leaves the button as it was.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})
        ' ReadByteAPI returns -1 when no reply byte is read, which leads to the message below.
        S = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If S = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        Else
            If S = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked"
            End If
            If S = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If

    End Sub


    ''' <summary>
    ''' Writes the selected event's date and time to the controller clock, between the same two
    ''' bracket commands used elsewhere, so that the event can be triggered on the device.
    ''' </summary>
    Private Sub TestEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnTestEvent.Click

        ' The notice and ReSync are set even when no event is selected.
        Warning.Visible = True
        Warning.Text = "NOTICE:  SAVE Event Schedule to the Ixbelio Controller BEFORE Testing.  Cannot Test Unsaved Events.  Testing an Event will Change the Time of the Ixbelio controller to the Event Time."
        ' ReSync makes frmIxbelioIIB_FormClosing set the controller clock back to the PC time when
        ' the form closes.
        ReSync = True

        ' The timer is stopped before any command is sent, so the clock polling in
        ' timerUpdateTimer_Tick never interleaves with these writes.
        timerUpdateTimer.Enabled = False

        If (lstTimerEvent.SelectedItems.Count > 0) Then

            Dim D1 As Integer
            Dim D2 As Integer
            Dim D3 As Integer
            Dim D4 As Integer
            Dim D5 As Integer
            Dim D6 As Integer
            Dim D7 As Integer
            Dim D8 As Integer

            ' The write of the event time to the chip is bracketed by these two commands, the
            ' second one ending in 0. ChargeLevel_SelectedIndexChanged brackets its PutEE the same
            ' way, and both replies are read with Confirm but not checked.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H78})
            D8 = Confirm()
            ' CheckMode runs after the opening bracket, so btnChangeMode shows the mode the
            ' controller reports at that point.
            CheckMode()
            Me.Refresh()

            If (UsingAPI = False) Then
                ' The pause applies only on the direct, non-API link.
                NCDComponent1.Sleep(500)
            End If

            ' Month, day and weekday are 1-based from their combo indices. Hour, minute and second
            ' are the raw indices.
            D1 = cmbMonth.SelectedIndex + 1
            ' Combo indices are 0-based, so index 0 becomes day 1 and weekday 1.
            D2 = cmbDay.SelectedIndex + 1
            D3 = cmbWeekday.SelectedIndex + 1
            D4 = cmbHour.SelectedIndex
            D5 = cmbMinute.SelectedIndex
            D6 = cmbSecond.SelectedIndex
            ' The year is the combo index plus 9. For example, index 0 sends 9 and index 5 sends
            ' 14.
            D7 = cmbYear.SelectedIndex + 9

            ' The year goes first here, ahead of month, day, weekday, hour, minute and second.
            SetTimeToChip(D7, D1, D2, D3, D4, D5, D6)

            ' This is the same command as the opening bracket, with the last byte 0.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H0})
            D8 = Confirm()

            If (UsingAPI = False) Then
                NCDComponent1.Sleep(500)
            End If

            CheckMode()

        Else
            MsgBox("Please select the event you would like to test.")
        End If
        ' The timer is re-enabled on both paths, including when nothing was selected.
        timerUpdateTimer.Enabled = True

    End Sub

    Private Sub cmbYear_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbYear.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Sends the chosen charge level to the controller, between the same opening and closing
    ''' commands that TestEvent_Click uses. It runs on SelectionChangeCommitted, so setting
    ''' SelectedIndex from code in frmIxbelioIIB_Load does not trigger a write.
    ''' </summary>
    Private Sub ChargeLevel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ChargeLevel.SelectionChangeCommitted

        timerUpdateTimer.Enabled = False

        ' The combo index is mapped to a device value. An index outside 0 to 6 falls back to 92,
        ' the first entry in the table.
        Dim idxLevel As Integer = GetChargeLevelValueByIndex(ChargeLevel.SelectedIndex)

        ' The controller is put into the bracketed state before PutEE writes device memory.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H78})
        Dim DON As Integer
        DON = Confirm()
        CheckMode()
        Me.Refresh()

        ' The charge level is stored in device memory at address 143, using the value from
        ' GetChargeLevelValueByIndex rather than the raw combo index.
        PutEE(143, idxLevel)

        ' The bracket is closed after the write, and the mode is re-read so btnChangeMode stays
        ' current.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H0})
        DON = Confirm()
        CheckMode()
        ' The clock polling resumes only after every command in the bracket has been sent.
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' This makes up to 4 attempts, each preceded by a 100 ms sleep. The first reply that isn't -1
    ''' is returned. If all 4 attempts fail, a message box is shown and -1 is returned, so callers
    ''' must handle -1.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)
        ' The function has no As clause, so it returns Object. frmIxbelioIIB_Load converts the
        ' result to Integer.
        Dim c As Object = -1

        For n As Integer = 1 To 4
            Threading.Thread.Sleep(100)
            ' The read request is FE 35 followed by the address byte, and the reply is one byte.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, Addr})
            c = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If c <> -1 Then
                Return c
            End If
        Next

        ' This is reached only after 4 attempts that each returned -1, and c still holds that -1.
        MsgBox("Communications Error.  Device did not respond as expected.")

        Return c
    End Function
    ''' <summary>
    ''' This uses the same 4-try and 100 ms retry scheme as GetEE, and returns the device's reply
    ''' byte or -1 after the error message.
    ''' </summary>
    Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        Dim c As Object = -1

        For n As Integer = 1 To 4
            Threading.Thread.Sleep(100)
            ' The write request is FE 36, the address and the data byte. The byte that comes back
            ' is returned as is.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H36, Addr, Dat})
            c = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If c <> -1 Then
                Return c
            End If
        Next

        MsgBox("Communications Error.  Device did not respond as expected.")
        Return c
    End Function

    ''' <summary>
    ''' Shows a warning for event types 4 to 7, then re-evaluates which editor controls are enabled
    ''' or visible for the newly chosen type.
    ''' </summary>
    Private Sub cmbEvent_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbEvent.SelectedIndexChanged
        Select Case cmbEvent.SelectedIndex
            ' For indices 4 to 7 the warning is only shown. The selection is kept and the controls
            ' still refresh.
            Case 4, 5, 6, 7
                MsgBox("WARNING: Fabrikam Tech Support Staff Recommends that you avoid the use of this setting.  Commands that Direct Control of the Device to a Computer or to the Ixbelio Processor can lock-out the Ixbelio Processor or the Computer, causing loss of control.  We STRONGLY DISCOURAGE the use of this setting as it has caused tech-support issues that have lasted weeks to troubleshoot.  PLEASE AVOID THIS SETTING.")
        End Select
        ' The refresh also covers types 2 and 3, which hide the relay picker, and the two DST
        ' types, which hide the bank and relay pickers and fix the time.
        RefreshTimerPageControls()
    End Sub

    ''' <summary>
    ''' Sends the reboot command with clock polling paused, then shows the command's transmit and
    ''' receive data in the command panel.
    ''' </summary>
    Private Sub RebootNow_Click(sender As System.Object, e As System.EventArgs) Handles RebootNow.Click
        timerUpdateTimer.Enabled = False
        ' The port is purged before the reboot command is sent. No reply is read afterwards, so
        ' the receive field shows whatever NCDLib last recorded.
        NCDComponent1.Purge()

        ' FE 21 8C 63 is the same reboot sequence that SetTimeToChip and SaveTimeEventsToChip send
        ' when CheckBoxReboot is ticked.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H63})

        CMD_Data("Reboot Command", "")
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the override dialog on the shared connection, with clock polling stopped until the
    ''' dialog closes.
    ''' </summary>
    Private Sub ShowStatus_Click(sender As System.Object, e As System.EventArgs) Handles ShowStatus.Click
        timerUpdateTimer.Enabled = False
        Dim F As New frmOverrideController
        F.NCDComponent1 = NCDComponent1
        F.ShowDialog()

        Me.Refresh()
        timerUpdateTimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Fills the command panel with a description, the last transmitted and received strings
    ''' recorded by NCDLib, and the method text. The description carries an API note when UsingAPI
    ''' is set.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            ' In API mode the transmit and receive strings are in API framing, which is why the
            ' description carries the note.
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If

        ' These read whatever NCDLib recorded for the most recent exchange, so CMD_Data must be
        ' called right after the command it describes.
        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component

    End Sub

    ''' <summary>
    ''' Opens the given address with Process.Start, which hands it to the shell's default handler.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        ' If the link can't be opened, the failure is ignored with no message.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub


    ''' <summary>
    ''' Opens the quick start guide through LinkTo, so a failure to open it is ignored.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.fabrikam.example/QSG/Ixbelio_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click
        ' The button text doubles as the expanded or collapsed state. "MORE" grows the form to the
        ' bottom of GroupBox23 plus the OS offset and 20 pixels. "LESS" shrinks it back to the
        ' bottom of GroupBox11 plus the offset.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' OSOffset is added to both heights, so the two sizes stay in step with the platform's
            ' window frame.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox11.Top + GroupBox11.Height + frmBASE.OSOffset
        End If
    End Sub

    ''' <summary>
    ''' Each date or time check handler below only re-evaluates enabled state through
    ''' RefreshTimerPageControls. The frame is written only when UpdateCurrentSelectedEvent runs.
    ''' </summary>
    Private Sub chkYear_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkYear.CheckedChanged
        RefreshTimerPageControls()

    End Sub

    Private Sub chkMinute_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMinute.CheckedChanged
        RefreshTimerPageControls()
    End Sub

    Private Sub chkHour_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkHour.CheckedChanged

        RefreshTimerPageControls()
    End Sub

    Private Sub chkWeekday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkWeekday.CheckedChanged

        RefreshTimerPageControls()
    End Sub

    Private Sub chkDay_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkDay.CheckedChanged

        RefreshTimerPageControls()
    End Sub

    Private Sub chkMonth_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMonth.CheckedChanged
        RefreshTimerPageControls()
    End Sub

    Private Sub chkSecond_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkSecond.CheckedChanged

        RefreshTimerPageControls()
    End Sub

    ''' <summary>
    ''' Reads the charge level from device memory, reports the device mode, fills the event list and
    ''' only then starts clock polling, so no Tick runs while these reads are under way.
    ''' </summary>
    Private Sub frmIxbelioIIB_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        ' Address 143 is the same location that ChargeLevel_SelectedIndexChanged writes.
        Dim x As Integer = GetEE(143)
        ' GetEE returns -1 after four failed tries, and the charge combo is then disabled rather
        ' than left showing a wrong value.
        If x > -1 Then
            ' A value outside the seven-entry table gives -1. Setting SelectedIndex to -1 leaves
            ' the combo with no selection.
            ChargeLevel.SelectedIndex = GetChargeLevelIndexByValue(x)
        Else
            ChargeLevel.Enabled = False
        End If
        CheckMode()
        FillList()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Stops polling and, if an event test moved the controller clock, sets the clock back to the
    ''' PC time inside the usual opening and closing bracket.
    ''' </summary>
    Private Sub frmIxbelioIIB_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        timerUpdateTimer.Enabled = False
        ' A tested event moved the controller clock, so it is set back to the PC time.
        If ReSync Then
            ' The decimal bytes 254, 33, 140, 86, 120 are the same FE 21 8C 56 78 that opens the
            ' bracket in TestEvent_Click.
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
            Confirm()
            NCDComponent1.IxbeLio.SyncTimeWithPcTime()
            ' ReSync is cleared, so the resync is done at most once per test session.
            ReSync = False
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
            Confirm()
        End If
    End Sub

    ''' <summary>
    ''' The timer is disabled during the read so that no further Tick is raised while the clock is
    ''' being read, and it is re-enabled once the read ends.
    ''' </summary>
    Private Sub timerUpdateTimer_Tick(sender As Object, e As EventArgs) Handles timerUpdateTimer.Tick
        timerUpdateTimer.Enabled = False
        UpdateCurrentTimeFromChip()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>Shows the controller clock: 65,99 answers sec, min, hour, day, month, weekday (1 = Sunday), year in BCD and one more byte.</summary>
    Private Sub UpdateCurrentTimeFromChip()
        ' A closed port skips the poll silently, and the labels keep their last values.
        If Not NCDComponent1.IsOpen Then Exit Sub
        ' Purging drops any stale bytes, so the 8-byte read below lines up with the reply to this
        ' request.
        NCDComponent1.Purge()
        WriteBytesAPI(NCDComponent1, UsingAPI, 65, 99)
        ' No reply leaves d as Nothing, and the labels are not touched.
        Dim d() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        If d Is Nothing Then Exit Sub
        Try
            ' Year, month, day, hour, minute and second are decoded from BCD, and the year is
            ' offset by 2000. For example, a year byte of 0x24 gives 2024. Invalid fields make
            ' DateTime throw ArgumentOutOfRangeException, which the ArgumentException catch
            ' absorbs.
            Dim t As New DateTime(NCDLib.Math.ConvertFromBCD(d(6)) + 2000, NCDLib.Math.ConvertFromBCD(d(4)), NCDLib.Math.ConvertFromBCD(d(3)), NCDLib.Math.ConvertFromBCD(d(2)), NCDLib.Math.ConvertFromBCD(d(1)), NCDLib.Math.ConvertFromBCD(d(0)))
            ' The weekday comes from the controller's own byte, not from t.DayOfWeek, so it shows
            ' whatever the chip holds even if it disagrees with the date.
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
    ''' Writes the time typed into the set-time fields to the controller, between the opening and
    ''' closing bracket commands, with polling paused.
    ''' </summary>
    Private Sub btnSetTime_Click(sender As Object, e As EventArgs) Handles btnSetTime.Click
        timerUpdateTimer.Enabled = False
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
        Confirm()
        CheckMode()
        Refresh()
        ' UpdateChipTimeFromGUI parses the text boxes. A parse failure shows a message, but the
        ' closing bracket below is still sent.
        UpdateChipTimeFromGUI()
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
        Confirm()
        CheckMode()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills the set-time fields from the PC clock plus one second, then runs the same path as the
    ''' Set Time button.
    ''' </summary>
    Private Sub btnSyncWithPC_Click(sender As Object, e As EventArgs) Handles btnSyncWithPC.Click
        Dim t As Date = Date.Now.AddSeconds(1)
        txtSecond.Text = t.Second.ToString
        txtMinute.Text = t.Minute.ToString
        txtHour.Text = t.Hour.ToString
        txtDay.Text = t.Day.ToString
        ' DayOfWeek counts Sunday as 0, which matches the combo's 0-based index.
        ' UpdateChipTimeFromGUI adds 1, so Sunday is sent as 1.
        cmbSetTimeWeekDay.SelectedIndex = t.DayOfWeek
        cmbSetTimeMonth.SelectedIndex = t.Month - 1
        txtYear.Text = t.Year.ToString
        ' The handler is called directly with this click's sender and arguments, and neither is
        ' used inside it.
        btnSetTime_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Parses the set-time fields and passes them to SetTimeToChip. For example, a year of 2024 is
    ''' sent as 24.
    ''' </summary>
    Private Sub UpdateChipTimeFromGUI()
        Try
            ' Integer.Parse throws on empty or non-numeric text. The catch below turns that into a
            ' message, and nothing is sent.
            SetTimeToChip(Integer.Parse(txtYear.Text) - 2000, cmbSetTimeMonth.SelectedIndex + 1, Integer.Parse(txtDay.Text), cmbSetTimeWeekDay.SelectedIndex + 1, Integer.Parse(txtHour.Text), Integer.Parse(txtMinute.Text), Integer.Parse(txtSecond.Text))
        Catch ex As Exception
            MessageBox.Show("The time was not set. Please enter valid numbers for the time and date.")
        End Try
    End Sub

    ''' <summary>Arguments are decimal, year in two digits, weekday 1 = Sunday; sent in BCD with the sum of the seven.</summary>
    Private Sub SetTimeToChip(ByVal year As Integer, ByVal month As Integer, ByVal dayofMonth As Integer, ByVal dayofWeek As Integer, ByVal hour As Integer, ByVal minute As Integer, ByVal second As Integer)
        ' A closed port returns without any message.
        If Not NCDComponent1.IsOpen Then Exit Sub
        ' 85 is the same run-mode reply that CheckMode tests, and the time is refused in that
        ' mode.
        If NCDLib.DeviceInitialization.Test_2WAY_RAW(NCDComponent1) = 85 Then
            MessageBox.Show("Can't set time in RUN mode. Please set jump to Program mode.")
            Exit Sub
        End If
        ' The frame is the two-byte command 65, 100, then seven fields in the order second,
        ' minute, hour, day of month, month, weekday and year, then a checksum slot.
        Dim d() As Byte = {65, 100, second, minute, hour, dayofMonth, month, dayofWeek, year, 0}
        Dim sum As Integer = 0
        ' Each field is converted to BCD in place, and the checksum adds the BCD bytes, not the
        ' decimal values. For example, second 59 becomes 0x59, which adds 89.
        For i As Integer = 2 To 8
            d(i) = NCDLib.Math.ConvertToBCD(d(i))
            sum += d(i)
        Next
        ' Mod 256 keeps the checksum in one byte. For example, a sum of 300 is sent as 44.
        d(9) = sum Mod 256
        WriteBytesAPI(NCDComponent1, UsingAPI, d)
        CMD_Data("Set Time of Ixbelio Controller", "")
        ' When CheckBoxReboot is ticked, the reboot command follows straight after the time is
        ' sent.
        If CheckBoxReboot.Checked Then WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
    End Sub

    ''' <summary>
    ''' Reads one reply byte and returns it, or -1 when no byte came back.
    ''' </summary>
    Public Function Confirm() As Integer
        Dim b() As Byte = ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        If b Is Nothing Then Return -1
        Return b(0)
    End Function

    ''' <summary>
    ''' Returns the position of v in the charge-level table, or -1 when v is not in it.
    ''' </summary>
    Private Function GetChargeLevelIndexByValue(v As Integer) As Integer
        Return Array.IndexOf(New Integer() {92, 171, 170, 169, 167, 166, 165}, v)
    End Function

    ''' <summary>
    ''' This is the reverse lookup. Any index outside 0 to 6, including -1 for no selection, maps to
    ''' 92, the first entry.
    ''' </summary>
    Private Function GetChargeLevelValueByIndex(v As Integer) As Byte
        If v < 0 Or v > 6 Then Return 92
        Return New Byte() {92, 171, 170, 169, 167, 166, 165}(v)
    End Function

    ''' <summary>
    ''' Opens the compensation dialog on the shared connection, with clock polling stopped while it
    ''' is open.
    ''' </summary>
    Private Sub btnTimeCompensation_Click(sender As Object, e As EventArgs) Handles btnTimeCompensation.Click
        timerUpdateTimer.Enabled = False
        Dim MyDialog As New frmCompensation
        MyDialog.NCDComponent1 = NCDComponent1
        MyDialog.ShowDialog()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Opens the midnight buffer dialog on the shared connection, with clock polling stopped while
    ''' it is open.
    ''' </summary>
    Private Sub btnMidnightBackupBuffer_Click(sender As Object, e As EventArgs) Handles btnMidnightBackupBuffer.Click
        timerUpdateTimer.Enabled = False
        Dim MyDialog As New frmMidnightBufferB
        MyDialog.NCDComponent1 = NCDComponent1
        MyDialog.ShowDialog()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Replaces the list with a file's events. The editor's link is dropped first, so the shown
    ''' values are not written into the new list.
    ''' </summary>
    Private Sub btnTimerLoad_Click(sender As Object, e As EventArgs) Handles btnTimerLoad.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The id is cleared before loading, so no later selection change stores the old editor
        ' into a loaded event.
        currentSelectedEventId = -1
        timerEvents.Load(OpenFileDialog1.FileName)
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
    End Sub

    ''' <summary>Writes an empty event list to the controller.</summary>
    Private Sub EraseEvents_Click(sender As Object, e As EventArgs) Handles EraseEvents.Click
        If MsgBox("Are you sure you want to erase all events in the controller?", MsgBoxStyle.YesNoCancel, "Erase Events") <> MsgBoxResult.Yes Then Exit Sub
        ' The current list is kept and a new empty collection is swapped in, so
        ' SaveTimeEventsToChip writes a count of 0. The kept list is restored afterwards, so the
        ' window still shows it.
        Dim Events As FrameDataCollection = timerEvents
        timerEvents = New FrameDataCollection
        ' SaveTimeEventsToChip calls UpdateCurrentSelectedEvent, which does nothing here because
        ' the id is out of range for the empty collection.
        SaveTimeEventsToChip()
        timerEvents = Events
    End Sub

    ''' <summary>Moves the selected event: to the top, up one, down one or to the bottom.</summary>
    Private Sub MoveEvent_Click(sender As Object, e As EventArgs) Handles MoveToTop.Click, btnMoveUp.Click, btnMoveDown.Click, MoveToBottom.Click
        ' Nothing is done when no row is selected.
        If lstTimerEvent.SelectedIndices.Count = 0 Then Exit Sub
        UpdateCurrentSelectedEvent()
        Dim i As Integer = lstTimerEvent.SelectedIndices(0)
        ' The default target is one place up, which serves btnMoveUp. The other three buttons
        ' overwrite it below.
        Dim j As Integer = i - 1
        If sender Is MoveToTop Then j = 0
        If sender Is btnMoveDown Then j = i + 1
        If sender Is MoveToBottom Then j = timerEvents.Count - 1
        ' An out-of-range or unchanged target ends the move. For example, moving up from index 0
        ' gives j = -1 and nothing happens.
        If j < 0 Or j >= timerEvents.Count Or j = i Then Exit Sub
        Dim f As FrameData = timerEvents.GetFrame(i)
        ' Deleting first and then inserting at j lands the event at j. For example, in A B C D E,
        ' moving C down (i = 2, j = 3) gives A B D after the delete and A B D C E after the
        ' insert.
        timerEvents.DeleteFrame(i)
        timerEvents.Insert(j, f)
        ' The id is cleared so that selecting the new row loads it rather than storing the editor
        ' at a shifted index.
        currentSelectedEventId = -1
        FillList()
        ' Selecting the moved row raises SelectedIndexChanged, which loads it into the editor and
        ' records its new index.
        lstTimerEvent.Items(j).Selected = True
        lstTimerEvent.EnsureVisible(j)
    End Sub

    Private Sub chkEventActive_CheckedChanged(sender As Object, e As EventArgs) Handles chkEventActive.CheckedChanged
        RefreshTimerPageControls()
    End Sub

    ''' <summary>
    ''' Any non-zero result from NCDLib.Math.GetBit counts as set.
    ''' </summary>
    Private Function timerPage_GetBit(ByVal _byte As Byte, ByVal _pos As Byte) As Boolean
        Return NCDLib.Math.GetBit(_byte, _pos) <> 0
    End Function

    ''' <summary>
    ''' The Boolean is turned into 1 or 0 for NCDLib.Math.SetBit, and the updated byte is returned.
    ''' </summary>
    Private Function timerPage_SetBit(ByVal _byte As Byte, ByVal _pos As Byte, ByVal value As Boolean) As Byte
        Return NCDLib.Math.SetBit(_byte, _pos, If(value, 1, 0))
    End Function

    ''' <summary>Rebuilds the list ("* 0001 Description", * = active), keeping the scroll position.</summary>
    Private Sub FillList()
        ' -1 marks an empty list, so there is no scroll position to restore.
        Dim topItemIndex As Integer = -1
        If lstTimerEvent.Items.Count > 0 Then topItemIndex = lstTimerEvent.TopItem.Index
        lstTimerEvent.Items.Clear()
        For i As Integer = 0 To timerEvents.Count - 1
            Dim timerEvent As FrameData = timerEvents.GetFrame(i)
            ' The row text is the active mark from bit 0 of Frame(0), then the 1-based number
            ' padded to four digits, then the description.
            lstTimerEvent.Items.Add(String.Format("{2} {0:D4} {1}", i + 1, timerEvent.Description, If(timerPage_GetBit(timerEvent.Frame(0), 0), "*", " ")))
        Next
        If topItemIndex > -1 And lstTimerEvent.Items.Count > 0 Then
            ' The old top index is clamped to the new last row. For example, a top of 50 in a list
            ' now holding 30 rows scrolls to row 29.
            lstTimerEvent.TopItem = lstTimerEvent.Items(System.Math.Min(topItemIndex, lstTimerEvent.Items.Count - 1))
        End If
        ' Every rebuild also refreshes button and control states, so callers do not need to call
        ' RefreshTimerPageControls separately.
        RefreshTimerPageControls()
    End Sub

    ''' <summary>Stores the editor into the event being edited and refreshes its row.</summary>
    Private Sub UpdateCurrentSelectedEvent()
        ' An id of -1, or one beyond the list after a removal, means no event is being edited, and
        ' nothing is stored.
        If currentSelectedEventId < 0 Or currentSelectedEventId >= timerEvents.Count Then Exit Sub
        ' A new FrameData replaces the stored one entirely. Its bytes all come from
        ' timerPage_GetFrameFromGUI, and Init is not called.
        Dim fd As New FrameData
        fd.Description = txtEventDescription.Text
        fd.Frame = timerPage_GetFrameFromGUI()
        timerEvents.SetFrame(currentSelectedEventId, fd)
        ' The row's mark is taken from chkEventActive, the same value timerPage_GetFrameFromGUI
        ' wrote into bit 0, so the row matches the stored frame.
        lstTimerEvent.Items(currentSelectedEventId).Text = String.Format("{2} {0:D4} {1}", currentSelectedEventId + 1, fd.Description, If(chkEventActive.Checked, "*", " "))
    End Sub

    Private Sub timerPage_UpdateGUIwithFrame(ByVal frame() As Byte)
        ' Frames of any length other than 16 are ignored, and the editor keeps its current values.
        If frame.Length <> 16 Then Exit Sub
        ' Bit 0 of Frame(0) is the active flag, and bits 1 to 7 are the year, month, day, weekday,
        ' hour, minute and second match checks.
        chkEventActive.Checked = timerPage_GetBit(frame(0), 0)
        chkYear.Checked = timerPage_GetBit(frame(0), 1)
        chkMonth.Checked = timerPage_GetBit(frame(0), 2)
        chkDay.Checked = timerPage_GetBit(frame(0), 3)
        chkWeekday.Checked = timerPage_GetBit(frame(0), 4)
        chkHour.Checked = timerPage_GetBit(frame(0), 5)
        chkMinute.Checked = timerPage_GetBit(frame(0), 6)
        chkSecond.Checked = timerPage_GetBit(frame(0), 7)
        ' The year is set in its own Try, so an out-of-range year index does not stop the fields
        ' after it from loading.
        Try
            cmbYear.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(2)) - 9
        Catch ex As Exception
        End Try
        Try
            ' Any out-of-range index raises ArgumentOutOfRangeException, which the
            ' ArgumentException catch takes. The fields after the failing one keep their previous
            ' values.
            cmbMonth.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(3)) - 1
            cmbDay.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(4)) - 1
            cmbWeekday.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(5)) - 1
            cmbHour.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(6))
            cmbMinute.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(7))
            cmbSecond.SelectedIndex = NCDLib.Math.ConvertFromBCD(frame(8))
            ' This list holds event types 0-9 only.
            If frame(9) < cmbEvent.Items.Count Then cmbEvent.SelectedIndex = frame(9)
            ' Bank, relay and matching are raw indices, not BCD.
            cmbBank.SelectedIndex = frame(10)
            cmbRelay.SelectedIndex = frame(11)
            cmbMatching.SelectedIndex = frame(12)
        Catch ex As ArgumentException
        End Try
    End Sub

    Private Function timerPage_GetFrameFromGUI() As Byte()
        ' Dim frame(15) gives 16 bytes, all 0. Bytes 13 to 15 are never set, so they stay 0.
        Dim frame(15) As Byte
        frame(0) = timerPage_SetBit(frame(0), 0, chkEventActive.Checked)
        frame(0) = timerPage_SetBit(frame(0), 1, chkYear.Checked)
        frame(0) = timerPage_SetBit(frame(0), 2, chkMonth.Checked)
        frame(0) = timerPage_SetBit(frame(0), 3, chkDay.Checked)
        frame(0) = timerPage_SetBit(frame(0), 4, chkWeekday.Checked)
        frame(0) = timerPage_SetBit(frame(0), 5, chkHour.Checked)
        frame(0) = timerPage_SetBit(frame(0), 6, chkMinute.Checked)
        frame(0) = timerPage_SetBit(frame(0), 7, chkSecond.Checked)
        frame(1) = NCDLib.Math.ConvertToBCD(20)
        ' This reverses the read in timerPage_UpdateGUIwithFrame. For example, combo index 5 is
        ' stored as BCD 14.
        frame(2) = NCDLib.Math.ConvertToBCD(cmbYear.SelectedIndex + 9)
        frame(3) = NCDLib.Math.ConvertToBCD(cmbMonth.SelectedIndex + 1)
        frame(4) = NCDLib.Math.ConvertToBCD(cmbDay.SelectedIndex + 1)
        frame(5) = NCDLib.Math.ConvertToBCD(cmbWeekday.SelectedIndex + 1)
        ' Max clamps a -1 (no selection) to 0, so hour, minute and second are stored as 0 rather
        ' than converted from -1.
        frame(6) = NCDLib.Math.ConvertToBCD(System.Math.Max(cmbHour.SelectedIndex, 0))
        frame(7) = NCDLib.Math.ConvertToBCD(System.Math.Max(cmbMinute.SelectedIndex, 0))
        frame(8) = NCDLib.Math.ConvertToBCD(System.Math.Max(cmbSecond.SelectedIndex, 0))
        ' The event type is stored raw, not as BCD, which is why DSTClear_Click can compare
        ' Frame(9) directly with DST_BACKWARD and DST_FORWARD.
        frame(9) = System.Math.Max(cmbEvent.SelectedIndex, 0)
        frame(10) = System.Math.Max(cmbBank.SelectedIndex, 0)
        frame(11) = System.Math.Max(cmbRelay.SelectedIndex, 0)
        frame(12) = System.Math.Max(cmbMatching.SelectedIndex, 0)
        Return frame
    End Function

    Private Sub RefreshTimerPageControls()
        ' DST types are recognised by cmbEvent's index, using the same constants that AddDST_Click
        ' writes into Frame(9).
        Dim DSTisSelected As Boolean = cmbEvent.SelectedIndex = DST_BACKWARD Or cmbEvent.SelectedIndex = DST_FORWARD
        ' Types 2 and 3 hide the relay picker, but the bank picker stays visible.
        Dim computerIsInControl As Boolean = cmbEvent.SelectedIndex = 2 Or cmbEvent.SelectedIndex = 3
        Dim programTimerEvent As Boolean = chkEventActive.Checked
        ' At least one match check must be ticked before the event type and bank can be chosen.
        Dim modifyRelay As Boolean = chkYear.Checked Or chkMonth.Checked Or chkDay.Checked Or chkWeekday.Checked Or chkHour.Checked Or chkMinute.Checked Or chkSecond.Checked

        ' An inactive event disables both groups and every field, whatever the match checks say.
        groupSelectTimerEvent.Enabled = programTimerEvent
        groupEventToTrigger.Enabled = programTimerEvent
        cmbYear.Enabled = chkYear.Checked And programTimerEvent
        cmbMonth.Enabled = chkMonth.Checked And programTimerEvent
        cmbDay.Enabled = chkDay.Checked And programTimerEvent
        cmbWeekday.Enabled = chkWeekday.Checked And programTimerEvent
        ' DST types lock hour, minute and second, because the block below fixes them.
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
        ' Copy, delete, test and the move buttons need exactly one selected row.
        Dim bOK As Boolean = lstTimerEvent.SelectedIndices.Count = 1
        Dim i As Integer = If(bOK, lstTimerEvent.SelectedIndices(0), -1)
        btnCopyEvent.Enabled = bOK And n < 999
        btnDeleteEvent.Enabled = bOK
        btnTestEvent.Enabled = bOK
        ' Up and Top are off at the first row, and Down and Bottom are off at the last row.
        btnMoveUp.Enabled = bOK And i > 0
        MoveToTop.Enabled = bOK And i > 0
        btnMoveDown.Enabled = bOK And i < n - 1
        MoveToBottom.Enabled = bOK And i < n - 1
        btnAddEvent.Enabled = n < 999
        ' 999 - 43 is 956, so the DST preset button is off once 956 events exist.
        AddDST.Enabled = n < (999 - 43)
        DSTClear.Enabled = n > 0
        btnClearEvents.Enabled = n > 0
    End Sub

    Private Sub SortEvent()
        ' The editor is stored before sorting, because the sort moves events and the id would then
        ' point at a different one.
        UpdateCurrentSelectedEvent()
        currentSelectedEventId = -1
        ' How events are ordered is decided by FrameDataCollection.Sort.
        timerEvents.Sort()
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        ' Selecting row 0 makes SelectedIndexChanged load it into the editor, since the id is -1
        ' at this point.
        If lstTimerEvent.Items.Count > 0 Then lstTimerEvent.Items(0).Selected = True
        RefreshTimerPageControls()
    End Sub

    Private Sub SaveTimeEventsToFile(filename As String)
        ' Refresh repaints the form before the write to the file.
        Me.Refresh()
        timerEvents.Save(filename)
    End Sub

    ''' <summary>65,246,0 halts the event engine (answers 0); record 0 holds the count and 64, records 1..N the events (0,4,lsb,msb,16 bytes,sum); 65,246,1 resumes (answers 1); 65,248 reloads.</summary>
    Private Sub SaveTimeEventsToChip()
        ' The editor is stored first, so the event being edited is sent with its latest values.
        UpdateCurrentSelectedEvent()
        Dim response As Integer = -1
        ' The halt command is tried up to six times, with 200 ms between tries, until the
        ' controller answers 0.
        For tries As Integer = 0 To 5
            WriteBytesAPI(NCDComponent1, UsingAPI, 65, 246, 0)
            response = ReadByteAPI(NCDComponent1, UsingAPI)
            If response = 0 Then Exit For
            Threading.Thread.Sleep(200)
        Next
        ' Without the 0 reply nothing is written, and the method returns after a message.
        If response <> 0 Then
            MessageBox.Show("Fail to connect to Device!")
            Return
        End If
        SaveBar.Visible = True
        SaveBar.Minimum = 0
        SaveBar.Maximum = timerEvents.Count
        Dim n As Integer = timerEvents.Count
        ' Record 0 is always sent with the API flag set, whatever UsingAPI is. Its last byte is
        ' the sum of the count bytes and 64. For example, 300 events give 44 + 1 + 64 = 109.
        WriteBytesAPI(NCDComponent1, True, 0, 4, 0, 0, n And 255, n >> 8, 0, 0, 0, 0, 0, 64, 0, 0, 0, 0, 0, 0, 0, 0, ((n And 255) + (n >> 8) + 64) And 255)
        For i As Integer = 0 To n - 1
            ' rec(20) gives 21 bytes. rec(0) stays 0, rec(1) is 4 and rec(2) to rec(3) hold the
            ' record number.
            Dim rec(20) As Byte
            Dim sum As Integer = 0
            rec(1) = 4
            ' Records are numbered from 1 because record 0 is the header. For example, i = 255
            ' gives record 256, sent as 0 then 1.
            rec(2) = (i + 1) And 255
            rec(3) = (i + 1) >> 8
            ' Exactly 16 frame bytes are copied into rec(4) to rec(19), and the checksum covers
            ' only those bytes.
            Array.Copy(timerEvents.GetFrame(i).Frame, 0, rec, 4, 16)
            For j As Integer = 4 To 19
                sum += rec(j)
            Next
            rec(20) = sum And 255
            WriteBytesAPI(NCDComponent1, True, rec)
            ' The bar is set to the index just sent and repainted, so progress shows during the
            ' loop.
            SaveBar.Value = i
            SaveBar.Refresh()
        Next
        ' The resume command is retried up to six times until the controller answers 1. Each try
        ' purges the port first, so a stale byte is not taken as the reply.
        For tries As Integer = 0 To 5
            NCDComponent1.Purge()
            WriteBytesAPI(NCDComponent1, UsingAPI, 65, 246, 1)
            If ReadByteAPI(NCDComponent1, UsingAPI) = 1 Then Exit For
            Threading.Thread.Sleep(200)
        Next
        ' The reload command follows the resume, and its reply byte is read into response.
        WriteBytesAPI(NCDComponent1, UsingAPI, 65, 248)
        response = ReadByteAPI(NCDComponent1, UsingAPI)
        ' When CheckBoxReboot is ticked, the reboot command is sent after the reload, as in
        ' SetTimeToChip.
        If CheckBoxReboot.Checked Then WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
        SaveBar.Visible = False
    End Sub

End Class
