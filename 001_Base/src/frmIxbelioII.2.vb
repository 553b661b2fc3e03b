Imports ConfigurationUtility
Imports ConfigurationUtility.NCDLib

Partial Public Class frmIxbelioII
    Inherits System.Windows.Forms.Form



    Private Sub AddDST_Click(sender As [Object], e As EventArgs) Handles AddDST.Click
        UpdateCurrentSelectedEvent()
        ' Setting -1 makes the next SelectedIndexChanged see a change of row. This holds even if
        ' the list index happens to match the old one after the list is rebuilt.
        currentSelectedEventId = -1
        ' The limit is 956 because this handler adds 43 entries (2030 to 2010 in pairs, plus 2009
        ' Fall). At 956 events the total reaches 999, which matches the limit in Add and Copy.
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
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2030 Spring"
        TEvent.Frame(2) = 48
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 16
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2029 Fall"
        TEvent.Frame(2) = 41
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 4
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2029 Spring"
        TEvent.Frame(2) = 41
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 17
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2028 Fall"
        TEvent.Frame(2) = 40
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 5
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2028 Spring"
        TEvent.Frame(2) = 40
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 18
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2027 Fall"
        TEvent.Frame(2) = 39
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 7
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2027 Spring"
        TEvent.Frame(2) = 39
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 20
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2026 Fall"
        TEvent.Frame(2) = 38
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 1
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2026 Spring"
        TEvent.Frame(2) = 38
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 8
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2025 Fall"
        TEvent.Frame(2) = 37
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 2
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2025 Spring"
        TEvent.Frame(2) = 37
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 9
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2024 Fall"
        TEvent.Frame(2) = 36
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 3
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2024 Spring"
        TEvent.Frame(2) = 36
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 16
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2023 Fall"
        TEvent.Frame(2) = 35
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 5
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2023 Spring"
        TEvent.Frame(2) = 35
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 18
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2022 Fall"
        TEvent.Frame(2) = 34
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 6
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2022 Spring"
        TEvent.Frame(2) = 34
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 19
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2021 Fall"
        TEvent.Frame(2) = 33
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 7
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2021 Spring"
        TEvent.Frame(2) = 33
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 20
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2020 Fall"
        TEvent.Frame(2) = 32
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 1
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2020 Spring"
        TEvent.Frame(2) = 32
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 8
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2019 Fall"
        TEvent.Frame(2) = 25
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 3
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2019 Spring"
        TEvent.Frame(2) = 25
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 16
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2018 Fall"
        TEvent.Frame(2) = 24
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 4
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2018 Spring"
        TEvent.Frame(2) = 24
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 17
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2017 Fall"
        TEvent.Frame(2) = 23
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 5
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2017 Spring"
        TEvent.Frame(2) = 23
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 18
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2016 Fall"
        TEvent.Frame(2) = 22
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 6
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2016 Spring"
        TEvent.Frame(2) = 22
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 19
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2015 Fall"
        TEvent.Frame(2) = 21
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 1
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2015 Spring"
        TEvent.Frame(2) = 21
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 8
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2014 Fall"
        TEvent.Frame(2) = 20
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 2
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2014 Spring"
        TEvent.Frame(2) = 20
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 9
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2013 Fall"
        TEvent.Frame(2) = 19
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 3
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2013 Spring"
        TEvent.Frame(2) = 19
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 16
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2012 Fall"
        TEvent.Frame(2) = 18
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 4
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2012 Spring"
        TEvent.Frame(2) = 18
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 17
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2011 Fall"
        TEvent.Frame(2) = 17
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 22
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2011 Spring"
        TEvent.Frame(2) = 17
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 19
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2010 Fall"
        TEvent.Frame(2) = 16
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 7
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2010 Spring"
        TEvent.Frame(2) = 16
        TEvent.Frame(3) = 3
        TEvent.Frame(4) = 20
        TEvent.Frame(9) = 8
        timerEvents.Insert(0, TEvent)

        TEvent.Description = "DST Event 2009 Fall"
        TEvent.Frame(2) = 9
        TEvent.Frame(3) = 17
        TEvent.Frame(4) = 1
        TEvent.Frame(9) = 9
        timerEvents.Insert(0, TEvent)

        FillList()

        ' Selects and loads the last row of the list, not the first DST entry.
        IIdx = timerEvents.Count - 1
        lstTimerEvent.SelectedItems.Clear()
        lstTimerEvent.Items(IIdx).Selected = True
        lstTimerEvent.EnsureVisible(IIdx)
        Dim eventToAddtimerEvents = timerEvents.GetFrame(IIdx)
        timerPage_UpdateGUIwithFrame(eventToAddtimerEvents.Frame)
        txtEventDescription.Text = eventToAddtimerEvents.Description
        ' Displayed event numbers are 1-based and padded to four digits, so index 0 shows as 0001.
        lbEventNumber.Text = String.Format("{0:D4}", (IIdx + 1))
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
    End Sub


    Private Sub DSTClear_Click(sender As [Object], e As EventArgs) Handles DSTClear.Click
        Dim IIdx As Integer
        Dim Value As Integer
        ' Walks from the end so that deleting a frame never shifts the index of a frame not yet
        ' checked.
        For IIdx = timerEvents.Count - 1 To 0 Step -1
            Value = timerEvents.GetFrame(IIdx).Frame(9)
            ' Any frame whose byte 9 is 9 or 8 is removed, not only the ones AddDST inserted.
            ' AddDST marks Fall entries with 9 and Spring entries with 8.
            If Value = 9 Or Value = 8 Then timerEvents.DeleteFrame(IIdx)
        Next
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        currentSelectedEventId = -1
    End Sub


    Private Sub btnCopyEvent_Click(sender As [Object], e As EventArgs) Handles btnCopyEvent.Click

        UpdateCurrentSelectedEvent()

        ' 999 is the same limit used by Add.
        If Not timerEvents.Count >= 999 Then
            If lstTimerEvent.SelectedIndices.Count > 0 Then

                currentSelectedEventId = -1

                Dim idx = lstTimerEvent.SelectedIndices(0)
                Dim eventToCopyFromtimerEvents = timerEvents.GetFrame(idx)

                timerEvents.AddFrame(eventToCopyFromtimerEvents)
                FillList()

                ' The copy is appended, so it becomes the last row and is selected there.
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


    Private Sub btnTimerSave_Click(sender As [Object], e As EventArgs) Handles btnTimerSave.Click
        Dim msgBoxResult As DialogResult
        ' Cancel here stops before sorting. OK sorts the list even if nothing is saved later.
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
        ' No on the file question still goes on to the board question, and so does cancelling the
        ' file dialog. Only Cancel ends the save.
        If msgBoxResult = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        msgBoxResult = MessageBox.Show("Do you want save events to board?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.[Question], MessageBoxDefaultButton.Button1)
        If msgBoxResult = System.Windows.Forms.DialogResult.Yes Then
            SaveTimeEventsToChip()
        End If
    End Sub

    Private Sub btnAddEvent_Click(sender As [Object], e As EventArgs) Handles btnAddEvent.Click


        UpdateCurrentSelectedEvent()


        If Not timerEvents.Count >= 999 Then


            Dim eventToAddtimerEvents As New FrameData
            ' The number is Count + 1, taken before the frame is added, so it matches the new
            ' row's 1-based position.
            eventToAddtimerEvents.Description = "Event " & (timerEvents.Count + 1).ToString

            eventToAddtimerEvents.Init()


            timerEvents.AddFrame(eventToAddtimerEvents)


            FillList()


            ' The new frame is the last one. Its zero-based index is Count - 1 and the label shows
            ' Count.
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


    Private Sub btnDeleteEvent_Click(sender As [Object], e As EventArgs) Handles btnDeleteEvent.Click


        If lstTimerEvent.SelectedItems.Count > 0 Then


            If MsgBox("Are you sure you want to delete the event?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes Then


                currentSelectedEventId = -1

                Dim idx = lstTimerEvent.SelectedIndices(0)


                timerEvents.DeleteFrame(idx)


                FillList()

                ' After deleting, the row that moved into the old index is selected. When the last
                ' row was deleted, the new last row is selected instead. An empty list selects
                ' nothing.
                If idx < lstTimerEvent.Items.Count Then

                    lstTimerEvent.Items(idx).Selected = True
                ElseIf lstTimerEvent.Items.Count > 0 Then

                    lstTimerEvent.Items(idx - 1).Selected = True
                End If

                ' Selecting a row above fires SelectedIndexChanged while the id is still -1. The
                ' id is set explicitly here so it matches the final selection.
                If lstTimerEvent.SelectedIndices.Count > 0 Then currentSelectedEventId = lstTimerEvent.SelectedIndices(0) Else currentSelectedEventId = -1


                RefreshTimerPageControls()

                labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            End If
        Else

            MsgBox("Please select the event to delete first!")
        End If


    End Sub


    Private Sub btnClearEvents_Click(sender As [Object], e As EventArgs) Handles btnClearEvents.Click
        ' An empty list skips the confirmation and only refreshes the count label.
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


    Private Sub lstTimerEvent_SelectedIndexChanged(sender As [Object], e As EventArgs) Handles lstTimerEvent.SelectedIndexChanged

        Dim id As Integer = -1
        If lstTimerEvent.SelectedIndices.Count > 0 Then
            id = lstTimerEvent.SelectedIndices(0)
        Else
            id = -1
        End If

        ' ListView raises this event on deselection as well as selection, so one click can arrive
        ' twice. Returning when the index has not changed keeps the handler from saving or
        ' reloading the same row again.
        If currentSelectedEventId = id Then

            Exit Sub
        End If


        ' Runs while currentSelectedEventId still holds the previous row, so pending edits are
        ' stored against the row being left, not the new one.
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


    Private Sub btnChangeMode_Click(sender As Object, e As EventArgs)
        ' The update timer stays off while the dialog uses the same component. It is turned back
        ' on only after the mode has been read again.
        timerUpdateTimer.Enabled = False
        Dim frmDeviceMode As New frmDeviceMode
        frmDeviceMode.NCDComponent1 = NCDComponent1
        frmDeviceMode.ShowDialog()
        Call CheckMode()
        Refresh()
        timerUpdateTimer.Enabled = True

    End Sub

    Sub CheckMode()
        ' Each call sends this query and reads one byte, so callers pay a device round trip for
        ' every refresh of the mode button.
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)
        Dim Tmp As Integer = ReadByteAPI(NCDComponent1, UsingAPI)

        ' A read of -1 means no reply. The button is left as it was and the user is told.
        If Tmp = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If

        ' Only 'U' and 'V' change the button. Any other reply leaves the colour and text as they
        ' were.
        If Tmp = Asc("U") Then
            btnChangeMode.BackColor = System.Drawing.Color.Lime
            btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked"
        End If
        If Tmp = Asc("V") Then
            btnChangeMode.BackColor = System.Drawing.Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub

    Private Sub TestEvent_Click(sender As Object, e As EventArgs)
        Warning.Visible = True
        Warning.Text = "NOTICE:  SAVE Event Schedule to the Ixbelio Controller BEFORE Testing.  Cannot Test Unsaved Events.  Testing an Event will Change the Time of the Ixbelio controller to the Event Time."
        ' Set before the selection check, so ReSync becomes True even when no event is tested.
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

            ' This sequence ending in 120 comes before the device write. The same sequence ending
            ' in 0 follows it, as in ChargeLevel_SelectedIndexChanged. Keep the pair together.
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
            iTmp = Confirm()
            Call CheckMode()
            Refresh()
            ' The half-second pause applies only to the direct link. In API mode the call returns
            ' without waiting.
            If Not UsingAPI Then NCDComponent1.Sleep(500)

            Mon = cmbMonth.SelectedIndex + 1
            day = cmbDay.SelectedIndex + 1
            dow = cmbWeekday.SelectedIndex + 1
            hour = cmbHour.SelectedIndex
            min = cmbMinute.SelectedIndex
            sec = cmbSecond.SelectedIndex
            ' Year combo index 0 gives 9 and index 21 gives 30. Month, day and weekday are
            ' 1-based, while hour, minute and second use the index as is.
            year = (cmbYear.SelectedIndex + 9)

            SetTimeToChip(year, Mon, day, dow, hour, min, sec)

            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
            iTmp = Confirm()
            If Not UsingAPI Then NCDComponent1.Sleep(500)
            Call CheckMode()

        Else
            MsgBox("Please select the event you would like to test.")
        End If
        ' Runs on both branches, so the timer restarts even when no event was selected.
        timerUpdateTimer.Enabled = True
    End Sub


    Private Sub cmbYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbYear.SelectedIndexChanged
    End Sub
    Private Sub ChargeLevel_SelectedIndexChanged(sender As Object, e As EventArgs)


        'Writes the charge level to the EEPROM
        timerUpdateTimer.Enabled = False
        Dim Tmp As Integer
        ' Maps the combo index to the device value, which is then written to EEPROM address 143.
        Dim ChargeLevelI As Integer = GetChargeLevelValueByIndex(ChargeLevel.SelectedIndex)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
        Tmp = Confirm()
        Call CheckMode()
        Refresh()
        ' The reply from PutEE is not checked. A failed write only shows the message box inside
        ' PutEE.
        PutEE(143, ChargeLevelI)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
        Tmp = Confirm()
        Call CheckMode()
        timerUpdateTimer.Enabled = True

    End Sub
    ''' <summary>
    ''' No return type is declared, so the result is Object. It holds the byte read back or -1.
    ''' </summary>
    Function GetEE(Addr As Integer)
        GetEE = -1
        Dim IICnt As Integer
        ' Up to four attempts with a 100 ms sleep before each. If every read returns -1, the user
        ' sees one message box and the function returns -1.
        For IICnt = 1 To 4
            Threading.Thread.Sleep(100)
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
            GetEE = ReadByteAPI(NCDComponent1, UsingAPI)
            If GetEE <> -1 Then Exit Function

        Next
        MsgBox("Communications Error.  Device did not respond as expected.")
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is Object. It is -1 when all four attempts got no
    ''' reply.
    ''' </summary>
    Public Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        PutEE = -1
        Dim IICnt As Integer
        For IICnt = 1 To 4
            Threading.Thread.Sleep(100)
            ' The reply byte becomes the function result. Callers here do not check it.
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 54, Addr, Dat)
            PutEE = ReadByteAPI(NCDComponent1, UsingAPI)
            If PutEE <> -1 Then Exit Function
        Next
        MsgBox("Communications Error.  Device did not respond as expected.")
    End Function

    Private Sub cmbEvent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbEvent.SelectedIndexChanged

        Select Case cmbEvent.SelectedIndex
            ' Indices 4 to 7 only show a warning. The choice is still kept and the controls are
            ' refreshed.
            Case 4, 5, 6, 7
                MsgBox("WARNING: Vendor Tech Support Staff Recommends that you avoid the use of this setting.  Commands that Direct Control of the Device to a Computer or to the Ixbelio Processor can lock-out the Ixbelio Processor or the Computer, causing loss of control.  We STRONGLY DISCOURAGE the use of this setting as it has caused tech-support issues that have lasted weeks to troubleshoot.  PLEASE AVOID THIS SETTING.")
        End Select

        RefreshTimerPageControls()
    End Sub

    Private Sub RebootNow_Click(sender As Object, e As EventArgs)
        timerUpdateTimer.Enabled = False
        ' Input already waiting is discarded before the reboot command. No reply is read
        ' afterwards.
        NCDComponent1.Purge()
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
        ' Shows the last transmitted and received strings, which are now the reboot command.
        CMD_Data("Reboot Command", "")
        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub ShowStatus_Click(sender As Object, e As EventArgs)
        timerUpdateTimer.Enabled = False
        ' The update timer is stopped while this dialog runs modally and restarted after it
        ' closes.
        Dim frmOverrideController As New frmOverrideController
        frmOverrideController.NCDComponent1 = NCDComponent1
        frmOverrideController.ShowDialog()
        Refresh()
        timerUpdateTimer.Enabled = True
    End Sub

    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String)

        ' In API mode the captured data is framed, so the description says so.
        If Not UsingAPI Then
            CMD_Description.Text = Description

        Else
            CMD_Description.Text = Description + "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        CMD_Transmit.Text = GetLastTransmitString()
        CMD_Receive.Text = GetLastReceivingString()
        CMD_Method.Text = Component

    End Sub
    Public Sub LinkTo(ByVal Address As String)

        ' Any exception from starting the process is discarded, and the caller gets no indication.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LinkTo("http://assets.vendor.example/QSG/Ixbelio_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs)
        ' The button text is the state. MORE extends the form to the bottom of GroupBox23 plus 20
        ' pixels, and LESS cuts it back to GroupBox11. Both add frmBASE.OSOffset.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox11.Top + GroupBox11.Height + frmBASE.OSOffset
        End If

    End Sub


End Class
