Imports NCD.NCDComponent
Imports NCDLib = ConfigurationUtility.NCDLib

Partial Public Class frmIxbelioIIB
    Inherits System.Windows.Forms.Form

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
            Exit Sub
        End If
        Dim newEvent As ConfigurationUtility.FrameData : newEvent = New ConfigurationUtility.FrameData
        newEvent.Init()

        ' These bytes are the same for every preset. Only Frame(2), Frame(3), Frame(4), Frame(9)
        ' and Description change between inserts.
        newEvent.Frame(0) = 255
        newEvent.Frame(1) = 32
        newEvent.Frame(5) = 1
        newEvent.Frame(6) = 2

        'Year 2030
        newEvent.Description = "DST Event 2030 Fall"

        newEvent.Frame(2) = 48
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 3
        ' Fall entries carry 9 in Frame(9) and Spring entries carry 8. DSTClear_Click removes
        ' events by exactly these two values, so they must stay in step.
        newEvent.Frame(9) = 9

        ' Every entry goes in at index 0, so each one pushes the earlier ones down. The last one
        ' inserted, 2009 Fall, ends up first, and the preset block reads oldest to newest ahead of
        ' the existing events.
        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2030 Spring"
        newEvent.Frame(2) = 48
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 16
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2029
        newEvent.Description = "DST Event 2029 Fall"

        newEvent.Frame(2) = 41
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 4
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2029 Spring"
        newEvent.Frame(2) = 41
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 17
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2028
        newEvent.Description = "DST Event 2028 Fall"

        newEvent.Frame(2) = 40
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 5
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2028 Spring"
        newEvent.Frame(2) = 40
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 18
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2027
        newEvent.Description = "DST Event 2027 Fall"

        newEvent.Frame(2) = 39
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 7
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2027 Spring"
        newEvent.Frame(2) = 39
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 20
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2026
        newEvent.Description = "DST Event 2026 Fall"

        newEvent.Frame(2) = 38
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 1
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2026 Spring"
        newEvent.Frame(2) = 38
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 8
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2025
        newEvent.Description = "DST Event 2025 Fall"

        newEvent.Frame(2) = 37
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 2
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2025 Spring"
        newEvent.Frame(2) = 37
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 9
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2024
        newEvent.Description = "DST Event 2024 Fall"

        newEvent.Frame(2) = 36
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 3
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2024 Spring"
        newEvent.Frame(2) = 36
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 16
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2023
        newEvent.Description = "DST Event 2023 Fall"

        newEvent.Frame(2) = 35
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 5
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2023 Spring"
        newEvent.Frame(2) = 35
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 18
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2022
        newEvent.Description = "DST Event 2022 Fall"

        newEvent.Frame(2) = 34
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 6
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2022 Spring"
        newEvent.Frame(2) = 34
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 19
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2021
        newEvent.Description = "DST Event 2021 Fall"

        newEvent.Frame(2) = 33
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 7
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2021 Spring"
        newEvent.Frame(2) = 33
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 20
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2020
        newEvent.Description = "DST Event 2020 Fall"

        newEvent.Frame(2) = 32
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 1
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2020 Spring"
        newEvent.Frame(2) = 32
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 8
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2019
        newEvent.Description = "DST Event 2019 Fall"

        newEvent.Frame(2) = 25
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 3
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2019 Spring"
        newEvent.Frame(2) = 25
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 16
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2018
        newEvent.Description = "DST Event 2018 Fall"

        newEvent.Frame(2) = 24
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 4
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2018 Spring"
        newEvent.Frame(2) = 24
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 17
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2017
        newEvent.Description = "DST Event 2017 Fall"

        newEvent.Frame(2) = 23
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 5
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2017 Spring"
        newEvent.Frame(2) = 23
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 18
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2016
        newEvent.Description = "DST Event 2016 Fall"

        newEvent.Frame(2) = 22
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 6
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2016 Spring"
        newEvent.Frame(2) = 22
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 19
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2015
        newEvent.Description = "DST Event 2015 Fall"

        newEvent.Frame(2) = 21
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 1
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2015 Spring"
        newEvent.Frame(2) = 21
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 8
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2014
        newEvent.Description = "DST Event 2014 Fall"

        newEvent.Frame(2) = 20
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 2
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2014 Spring"
        newEvent.Frame(2) = 20
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 9
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2013
        newEvent.Description = "DST Event 2013 Fall"

        newEvent.Frame(2) = 19
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 3
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2013 Spring"
        newEvent.Frame(2) = 19
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 16
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2012
        newEvent.Description = "DST Event 2012 Fall"

        newEvent.Frame(2) = 18
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 4
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2012 Spring"
        newEvent.Frame(2) = 18
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 17
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2011
        newEvent.Description = "DST Event 2011 Fall"

        newEvent.Frame(2) = 17
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 22
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2011 Spring"
        newEvent.Frame(2) = 17
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 19
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2010
        newEvent.Description = "DST Event 2010 Fall"

        newEvent.Frame(2) = 16
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 7
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)

        newEvent.Description = "DST Event 2010 Spring"
        newEvent.Frame(2) = 16
        newEvent.Frame(3) = 3
        newEvent.Frame(4) = 20
        newEvent.Frame(9) = 8

        timerEvents.Insert(0, newEvent)

        'Year 2009
        newEvent.Description = "DST Event 2009 Fall"

        newEvent.Frame(2) = 9
        newEvent.Frame(3) = 17
        newEvent.Frame(4) = 1
        newEvent.Frame(9) = 9

        timerEvents.Insert(0, newEvent)


        FillList()
        ' The last list item is selected. After the front inserts, that is whichever event was
        ' already last, or 2009 Fall if the list was empty.
        Dim listViewIndex As Integer : listViewIndex = timerEvents.Count - 1
        lstTimerEvent.SelectedItems.Clear()
        lstTimerEvent.Items(listViewIndex).Selected = True
        lstTimerEvent.EnsureVisible(listViewIndex)

        Dim frameData As ConfigurationUtility.FrameData = timerEvents.GetFrame(listViewIndex)
        timerPage_UpdateGUIwithFrame(frameData.Frame)
        txtEventDescription.Text = frameData.Description
        ' The number is 1-based and zero-padded to four digits. For example, index 0 shows "0001"
        ' and index 998 shows "0999".
        lbEventNumber.Text = String.Format("{0:D4}", listViewIndex + 1)

        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
    End Sub

    Private Sub DSTClear_Click(sender As System.Object, e As System.EventArgs) Handles DSTClear.Click
        ' This runs from the end down to 0 so that DeleteFrame shifts only indices already
        ' visited. Any event whose Frame(9) is 8 or 9 is removed, whoever created it.
        For count As Integer = timerEvents.Count - 1 To 0 Step -1
            Dim evnt As Integer
            evnt = timerEvents.GetFrame(count).Frame(9)
            If evnt = 9 Or evnt = 8 Then
                timerEvents.DeleteFrame(count)
            End If
        Next

        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        currentSelectedEventId = -1
    End Sub

    Private Sub btnCopyEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyEvent.Click
        UpdateCurrentSelectedEvent()
        If (timerEvents.Count < 999) Then
            If (lstTimerEvent.SelectedIndices.Count > 0) Then
                currentSelectedEventId = -1
                ' The copy is appended at the end, not beside the source, and the end item is then
                ' selected.
                Dim frameData As ConfigurationUtility.FrameData = timerEvents.GetFrame(lstTimerEvent.SelectedIndices(0))
                timerEvents.AddFrame(frameData)
                FillList()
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

    Private Sub btnSortEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnSortEvent.Click
        SortEvent()
    End Sub

    Private Sub btnTimerSave_Click(sender As System.Object, e As System.EventArgs) Handles btnTimerSave.Click

        Dim result As DialogResult
        result = MessageBox.Show("All Timer Events will be Sorted in Chronological order", "Sort", MessageBoxButtons.OKCancel)
        If result = DialogResult.Cancel Then
            Exit Sub
        End If

        ' Sorting always happens once OK is pressed, before either save prompt.
        SortEvent()
        result = MessageBox.Show("Do you want save events to file?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        If (result = DialogResult.Yes) Then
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
            SaveTimeEventsToChip()
        End If

    End Sub

    Private Sub btnAddEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnAddEvent.Click
        UpdateCurrentSelectedEvent()

        If (timerEvents.Count < 999) Then
            Dim newEvent As ConfigurationUtility.FrameData : newEvent = New ConfigurationUtility.FrameData
            newEvent.Description = "Event " & (timerEvents.Count + 1).ToString()
            newEvent.Init()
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

    Private Sub btnDeleteEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteEvent.Click

        If (lstTimerEvent.SelectedItems.Count > 0) Then
            ' Only Yes deletes. No and Cancel both leave the list untouched.
            If (MsgBox("Are you sure you want to delete the event?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes) Then
                currentSelectedEventId = -1
                ' The index is read before DeleteFrame and FillList, which rebuild the items.
                Dim listViewIndex As Integer : listViewIndex = lstTimerEvent.SelectedIndices(0)
                timerEvents.DeleteFrame(listViewIndex)

                FillList()
                ' Select the Item visible
                If (listViewIndex < lstTimerEvent.Items.Count) Then
                    lstTimerEvent.Items(listViewIndex).Selected = True
                Else
                    If (lstTimerEvent.Items.Count > 0) Then
                        lstTimerEvent.Items(listViewIndex - 1).Selected = True
                    End If
                End If
                If (lstTimerEvent.SelectedIndices.Count > 0) Then
                    currentSelectedEventId = lstTimerEvent.SelectedIndices(0)
                Else
                    currentSelectedEventId = -1
                End If

                RefreshTimerPageControls()
                labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)

            End If
            Exit Sub

        End If
        MsgBox("Please select the event to delete first!")

    End Sub

    Private Sub btnClearEvents_Click(sender As System.Object, e As System.EventArgs) Handles btnClearEvents.Click

        ' On an empty list, the label and id are reset without asking for confirmation.
        If (lstTimerEvent.Items.Count = 0) Then
            currentSelectedEventId = -1
            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            Exit Sub
        End If

        If (MsgBox("Are you sure you want to delete all events?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes) Then
            timerEvents.DeleteAllFrames()
            FillList()
            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            currentSelectedEventId = -1
        End If

    End Sub

    Private Sub lstTimerEvent_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstTimerEvent.SelectedIndexChanged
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

        If (lstTimerEvent.SelectedIndices.Count > 0) Then
            currentSelectedEventId = lstTimerEvent.SelectedIndices(0)
            Dim frameData As ConfigurationUtility.FrameData = timerEvents.GetFrame(currentSelectedEventId)
            txtEventDescription.Text = frameData.Description
            lbEventNumber.Text = String.Format("{0:D4}", currentSelectedEventId + 1)
            timerPage_UpdateGUIwithFrame(frameData.Frame)
        Else
            currentSelectedEventId = -1
        End If

        RefreshTimerPageControls()

    End Sub

    Private Sub btnChangeMode_Click(sender As System.Object, e As System.EventArgs)
        ' ShowDialog runs its own message loop, so an enabled form Timer would keep ticking while
        ' the dialog is open. The timer is stopped first and restarted after the mode is re-read.
        timerUpdateTimer.Enabled = False
        Dim F As New frmDeviceMode
        F.NCDComponent1 = NCDComponent1
        F.ShowDialog()

        CheckMode()

        Me.Refresh()
        timerUpdateTimer.Enabled = True
    End Sub

    Public Sub CheckMode()
        Dim S As Integer

        ' A reply of -1 means no byte came back. 85 shows run mode and 86 shows configuration
        ' mode. Any other reply leaves the button as it was.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})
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


    Private Sub TestEvent_Click(sender As System.Object, e As System.EventArgs)

        ' The notice and ReSync are set even when no event is selected.
        Warning.Visible = True
        Warning.Text = "NOTICE:  SAVE Event Schedule to the Ixbelio Controller BEFORE Testing.  Cannot Test Unsaved Events.  Testing an Event will Change the Time of the Ixbelio controller to the Event Time."
        ReSync = True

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
            CheckMode()
            Me.Refresh()

            If (UsingAPI = False) Then
                ' The pause applies only on the direct, non-API link.
                NCDComponent1.Sleep(500)
            End If

            ' Month, day and weekday are 1-based from their combo indices. Hour, minute and second
            ' are the raw indices.
            D1 = cmbMonth.SelectedIndex + 1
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

    Private Sub ChargeLevel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        timerUpdateTimer.Enabled = False

        Dim idxLevel As Integer = GetChargeLevelValueByIndex(ChargeLevel.SelectedIndex)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H78})
        Dim DON As Integer
        DON = Confirm()
        CheckMode()
        Me.Refresh()

        ' The charge level is stored in device memory at address 143, using the value from
        ' GetChargeLevelValueByIndex rather than the raw combo index.
        PutEE(143, idxLevel)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H0})
        DON = Confirm()
        CheckMode()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' This makes up to 4 attempts, each preceded by a 100 ms sleep. The first reply that isn't -1
    ''' is returned. If all 4 attempts fail, a message box is shown and -1 is returned, so callers
    ''' must handle -1.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)
        Dim c As Object = -1

        For n As Integer = 1 To 4
            Threading.Thread.Sleep(100)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, Addr})
            c = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If c <> -1 Then
                Return c
            End If
        Next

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
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H36, Addr, Dat})
            c = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If c <> -1 Then
                Return c
            End If
        Next

        MsgBox("Communications Error.  Device did not respond as expected.")
        Return c
    End Function

    Private Sub cmbEvent_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbEvent.SelectedIndexChanged
        Select Case cmbEvent.SelectedIndex
            ' For indices 4 to 7 the warning is only shown. The selection is kept and the controls
            ' still refresh.
            Case 4, 5, 6, 7
                MsgBox("WARNING: Fabrikam Tech Support Staff Recommends that you avoid the use of this setting.  Commands that Direct Control of the Device to a Computer or to the Ixbelio Processor can lock-out the Ixbelio Processor or the Computer, causing loss of control.  We STRONGLY DISCOURAGE the use of this setting as it has caused tech-support issues that have lasted weeks to troubleshoot.  PLEASE AVOID THIS SETTING.")
        End Select
        RefreshTimerPageControls()
    End Sub

    Private Sub RebootNow_Click(sender As System.Object, e As System.EventArgs)
        timerUpdateTimer.Enabled = False
        ' The port is purged before the reboot command is sent. No reply is read afterwards, so
        ' the receive field shows whatever NCDLib last recorded.
        NCDComponent1.Purge()

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H63})

        CMD_Data("Reboot Command", "")
        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub ShowStatus_Click(sender As System.Object, e As System.EventArgs)
        timerUpdateTimer.Enabled = False
        Dim F As New frmOverrideController
        F.NCDComponent1 = NCDComponent1
        F.ShowDialog()

        Me.Refresh()
        timerUpdateTimer.Enabled = True

    End Sub

    Sub CMD_Data(ByVal Description As String, ByVal Component As String)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            ' In API mode the transmit and receive strings are in API framing, which is why the
            ' description carries the note.
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If

        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component

    End Sub

    Public Sub LinkTo(ByVal Address As String)
        ' If the link can't be opened, the failure is ignored with no message.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub


    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LinkTo("http://assets.fabrikam.example/QSG/Ixbelio_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs)
        ' The button text doubles as the expanded or collapsed state. "MORE" grows the form to the
        ' bottom of GroupBox23 plus the OS offset and 20 pixels. "LESS" shrinks it back to the
        ' bottom of GroupBox11 plus the offset.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox11.Top + GroupBox11.Height + frmBASE.OSOffset
        End If
    End Sub

    Private Sub chkYear_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkYear.CheckedChanged
        RefreshTimerPageControls()

    End Sub

    Private Sub chkMinute_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RefreshTimerPageControls()
    End Sub

    Private Sub chkHour_CheckedChanged(sender As System.Object, e As System.EventArgs)

        RefreshTimerPageControls()
    End Sub

    Private Sub chkWeekday_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkWeekday.CheckedChanged

        RefreshTimerPageControls()
    End Sub

    Private Sub chkDay_CheckedChanged(sender As System.Object, e As System.EventArgs)

        RefreshTimerPageControls()
    End Sub

    Private Sub chkMonth_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RefreshTimerPageControls()
    End Sub

    Private Sub chkSecond_CheckedChanged(sender As System.Object, e As System.EventArgs)

        RefreshTimerPageControls()
    End Sub
End Class
