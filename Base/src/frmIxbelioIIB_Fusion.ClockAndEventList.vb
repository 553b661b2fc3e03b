' Manages the controller's real-time clock and the timer-event list on this form. Clock writes
' pack seven date and time bytes plus a modulo-256 checksum and send them through NCDComponent1.
' Reads request eight bytes and rebuild a DateTime for lbCurrentTime. timerUpdateTimer polls relay
' status and the clock, and every device exchange or modal dialog here switches it off first and
' back on afterwards. Event editing changes the timerEvents collection, calls FillList to rebuild
' lstTimerEvent from it, and then calls RefreshTimerPageControls so the buttons match the new
' selection and item count.
Imports System.Threading.Thread
Imports System.ComponentModel
Imports System.Threading.ThreadPool

Imports NCD
Imports ConfigurationUtility

Partial Public Class frmIxbelioIIB_Fusion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decides the drag effect from the item under the cursor. Dropping is refused on empty space
    ''' and on any item that is already part of the selection being dragged.
    ''' </summary>
    Private Sub lstTimerEvent_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstTimerEvent.DragOver

        ' Calculate where to drop:
        Dim clientPoint As Point = lstTimerEvent.PointToClient(New Point(e.X, e.Y))
        ' Determine what is being hovered over:
        Dim hoveredItem As ListViewItem = lstTimerEvent.GetItemAt(clientPoint.X, clientPoint.Y)

        ' GetItemAt returns Nothing over blank list area or between items, so no drop target
        ' exists there.
        If hoveredItem Is Nothing Then
            e.Effect = DragDropEffects.None
            Exit Sub
        End If

        'Set new target item as "visible":
        hoveredItem.EnsureVisible()

        ' Every selected item is checked, not only the first, so a multi-item drag cannot be
        ' dropped onto one of its own members.
        Dim selItem As ListViewItem
        For Each selItem In lstTimerEvent.SelectedItems
            If selItem.Index = hoveredItem.Index Then
                e.Effect = DragDropEffects.None
                Exit Sub
            End If
        Next selItem

        e.Effect = DragDropEffects.Move

    End Sub

    ''' <summary>
    ''' The drag data is the sender, which is the ListView itself, and not the dragged items; the
    ''' receiving side has to read the selection from the list.
    ''' </summary>
    Private Sub lstTimerEvent_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lstTimerEvent.ItemDrag
        lstTimerEvent.DoDragDrop(sender, DragDropEffects.All)
    End Sub

    'Alternate to commit time to chip
    Private Sub SetTimeToChipNoReboot(ByVal year As Integer, ByVal month As Integer, ByVal dayofMonth As Integer, ByVal dayofWeek As Integer, ByVal hour As Integer, ByVal minute As Integer, ByVal second As Integer)
        ' Same as SetTimeToChip except that the values are sent as given, with no BCD conversion,
        ' and no reboot command is ever sent.
        If Not NCDComponent1.IsOpen Then
            Exit Sub
        End If

        ' Polling is paused so the timer's own reads and writes cannot interleave with this
        ' command. Each exit path below turns it back on.
        timerUpdateTimer.Enabled = False

        ' The message shown treats a result of 85 as the controller being in run mode, where time
        ' cannot be set. Nothing is written in that case.
        Dim test As Integer = NCDLib.DeviceInitialization.Test_2WAY_RAW(NCDComponent1)
        If test = 85 Then
            MessageBox.Show("Can't set time in RUN mode. Please set jump to Program mode.")
            timerUpdateTimer.Enabled = True
            Exit Sub
        End If

        Sleep(100)

        Dim sec, min, hour_, doW, doM, mo, year_ As Byte

        Dim sum As Integer = 0

        ' Each Integer argument is narrowed to a Byte, so a value outside 0 to 255 raises an
        ' OverflowException here before anything is sent.
        sec = second
        sum += sec
        min = minute
        sum += min
        hour_ = hour
        sum += hour_
        doM = dayofMonth
        sum += doM
        mo = month
        sum += mo
        doW = dayofWeek
        sum += doW
        year_ = year
        sum += year_

        ' Worked example: second 30, minute 15, hour 10, day 5, month 6, weekday 3, year 24 sum to
        ' 93, which stays 93 after Mod 256. Seven bytes can add up to at most 1785, so the Mod is
        ' what lets the sum fit in the final Byte.
        sum = sum Mod 256

        ' The field order on the wire is second, minute, hour, day of month, month, day of week,
        ' year, checksum. This differs from the parameter order, where day of week comes before
        ' hour.
        NCDLib.WriteBytesAPI(NCDComponent1, usingapi, New Byte() {&H41, &H64, sec, min, hour_, doM, mo, doW, year_, sum})

        CMD_Data("Set Time of Ixbelio Controller", "")
        SaveBar.Visible = False

        timerUpdateTimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Writes the clock after converting each field with ConvertToBCD. The checksum is the sum of
    ''' the converted bytes, not of the original numbers. Callers pass the year as an offset from
    ''' 2000, as SyncWithPCTime does.
    ''' </summary>
    Private Sub SetTimeToChip(ByVal year As Integer, ByVal month As Integer, ByVal dayofMonth As Integer, ByVal dayofWeek As Integer, ByVal hour As Integer, ByVal minute As Integer, ByVal second As Integer)
        If Not NCDComponent1.IsOpen Then
            Exit Sub
        End If

        timerUpdateTimer.Enabled = False

        Dim test As Integer = NCDLib.DeviceInitialization.Test_2WAY_RAW(NCDComponent1)
        If test = 85 Then
            MessageBox.Show("Can't set time in RUN mode. Please set jump to Program mode.")
            timerUpdateTimer.Enabled = True
            Exit Sub
        End If

        Sleep(100)

        Dim sec, min, hour_, doW, doM, mo, year_ As Byte

        Dim sum As Integer = 0

        ' CByte fails on values above 255, so every argument must already be in byte range before
        ' it is converted.
        sec = NCDLib.Math.ConvertToBCD(CByte(second))
        sum += sec
        min = NCDLib.Math.ConvertToBCD(CByte(minute))
        sum += min
        hour_ = NCDLib.Math.ConvertToBCD(CByte(hour))
        sum += hour_
        doM = NCDLib.Math.ConvertToBCD(CByte(dayofMonth))
        sum += doM
        mo = NCDLib.Math.ConvertToBCD(CByte(month))
        sum += mo
        doW = NCDLib.Math.ConvertToBCD(CByte(dayofWeek))
        sum += doW
        year_ = NCDLib.Math.ConvertToBCD(CByte(year))
        sum += year_

        ' Because the checksum is computed after conversion, changing the encoding of any field
        ' also changes the expected checksum byte.
        sum = sum Mod 256

        NCDLib.WriteBytesAPI(NCDComponent1, usingapi, New Byte() {&H41, &H64, sec, min, hour_, doM, mo, doW, year_, sum})

        CMD_Data("Set Time of Ixbelio Controller", "")

        ' The extra four-byte command is sent only when the reboot checkbox is ticked, and only
        ' after the time frame has been written.
        If CheckBoxReboot.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, usingapi, New Byte() {&HFE, &H21, &H8C, &H63})
        End If

        SaveBar.Visible = False

        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Offers a resync only when UpdateCurrentTimeFromChip returns False. With the current catch
    ''' blocks, that happens when the port is closed or the DateTime constructor rejects the fields.
    ''' </summary>
    Private Sub CheckIxbeLioTime()
        If UpdateCurrentTimeFromChip() Then
            Return
        End If
        ' Only Yes acts; No and Cancel both leave the chip time unchanged.
        If MessageBox.Show("The time of the chip is not correct! Do you want to set it with current time of the computer?", "Error", MessageBoxButtons.YesNoCancel) = System.Windows.Forms.DialogResult.Yes Then
            'setup a new time
            SyncWithPCTime()
        End If
    End Sub

    ''' <summary>
    ''' Returns True once a valid time has been shown in lbCurrentTime. It is also called from the
    ''' timer tick, so it runs repeatedly while the form polls.
    ''' </summary>
    Private Function UpdateCurrentTimeFromChip() As Boolean
        Dim bRes As Boolean = False
        If Not NCDComponent1.IsOpen Then
            Return False
        End If
        ' The receive buffer is purged before the request so that bytes left over from an earlier
        ' exchange are not read as this reply.
        NCDComponent1.Purge()

        NCDLib.WriteBytesAPI(NCDComponent1, usingapi, New Byte() {&H41, &H63})

        ' The reply is taken in the same field order that SetTimeToChip writes: second, minute,
        ' hour, day of month, month, day of week, year, checksum.
        Dim data() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, usingapi, 8)

        If data Is Nothing Then
            bRes = False
        End If
        Try
            Dim a As Integer = data(0)
            Dim dOm As Integer = 0
            Dim hr As Integer = 0
            Dim mi As Integer = 0
            Dim mto As Integer = 0
            Dim Sec As Integer = 0
            Dim Year As Integer = 0
            Dim tryYear As String

            If a <> -1 Then
                Sec = NCDLib.Math.ConvertFromBCD(CByte(a))
            Else
                Throw New Exception
            End If
            a = data(1)

            If a <> -1 Then
                ' ConvertFromBCD's result goes through ToString and back to Integer by an implicit
                ' conversion. The same applies to hour and day below.
                mi = NCDLib.Math.ConvertFromBCD(CByte(a)).ToString
            Else
                Throw New Exception
            End If
            a = data(2)
            If a <> -1 Then
                hr = NCDLib.Math.ConvertFromBCD(CByte(a)).ToString
            Else
                Throw New Exception
            End If
            a = data(3)
            If a <> -1 Then
                dOm = NCDLib.Math.ConvertFromBCD(CByte(a)).ToString
            Else
                Throw New Exception
            End If
            a = data(4)
            If a <> -1 Then
                mto = (NCDLib.Math.ConvertFromBCD(CByte(a)))
            Else
                Throw New Exception
            End If
            a = data(5)
            ' Bytes 5 and 7 are checked but not used; day of week is not needed because DateTime
            ' derives it from the date.
            If a = -1 Then
                Throw New Exception
            End If
            a = data(6)
            If a <> -1 Then
                ' The year byte is an offset from 2000. A converted value of 24 becomes the string
                ' "2024", which the implicit conversion turns back into the Integer 2024 for Year.
                tryYear = (NCDLib.Math.ConvertFromBCD(CByte(a)) + 2000).ToString
                Year = tryYear
            Else
                Throw New Exception
            End If
            a = data(7)
            If a = -1 Then
                Throw New Exception
            End If

            ' Invalid fields (for example month 0 or day 32) make the DateTime constructor throw
            ' an ArgumentException. That returns False, and CheckIxbeLioTime then offers to
            ' resync.
            Dim currentTime As DateTime = New DateTime(Year, mto, dOm, hr, mi, Sec)
            ' Only the time part is displayed; the date fields are used just to validate and build
            ' the DateTime.
            lbCurrentTime.Text = currentTime.ToLongTimeString

            bRes = True

        Catch ex As ArgumentException
            bRes = False
        Catch ex As Exception
            ' Any other exception also yields True, for example an IndexOutOfRangeException from a
            ' reply shorter than eight bytes. The caller then treats the read as successful and
            ' does not prompt.
            bRes = True
        End Try

        Return bRes
    End Function

    ''' <summary>
    ''' Runs in a fixed order: switch mode, wait for Confirm and CheckMode, update the time, then
    ''' switch back to RUN mode and confirm again. Polling stays off for the whole sequence.
    ''' </summary>
    Private Sub btnSetTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        timerUpdateTimer.Enabled = False

        NCDLib.WriteBytesAPI(NCDComponent1, usingapi, New Byte() {&HFE, &H21, &H8C, &H56, &H78}) 'set PenOnly mode

        Dim response As Integer = Confirm()
        CheckMode()

        Refresh()
        UpdateChipTimeFromGUI()

        NCDLib.WriteBytesAPI(NCDComponent1, usingapi, New Byte() {&HFE, &H21, &H8C, &H56, 0}) 'set RUN mode

        response = Confirm()
        CheckMode()
        timerUpdateTimer.Enabled = True
        Return
    End Sub

    Private Sub UpdateChipTimeFromGUI()

    End Sub

    Private Sub btnSyncWithPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        timerUpdateTimer.Enabled = False

        NCDLib.WriteBytesAPI(NCDComponent1, usingapi, New Byte() {&HFE, &H21, &H8C, &H56, &H78}) 'set PenOnly mode
        Dim response As Integer = Confirm()
        CheckMode()

        Refresh()
        ' The 500 ms pauses are added only on the non-API path, around the clock write.
        If Not usingapi Then NCDComponent1.Sleep(500)

        SyncWithPCTime()
        If Not usingapi Then NCDComponent1.Sleep(500)

        NCDLib.WriteBytesAPI(NCDComponent1, usingapi, New Byte() {&HFE, &H21, &H8C, &H56, 0}) 'set RUN mode
        response = Confirm()
        CheckMode()
        timerUpdateTimer.Enabled = True
        Return
    End Sub

    ''' <summary>
    ''' Sends the PC's local time. Year is passed as an offset from 2000, so 2024 becomes 24.
    ''' DayOfWeek is passed as its enum value, which is 0 for Sunday through 6 for Saturday.
    ''' </summary>
    Private Sub SyncWithPCTime()
        Dim now As DateTime = DateTime.Now
        Dim second As Integer
        second = now.Second

        ' The second is pushed forward by one before sending. For example, 30 becomes 31. A value
        ' of 59 wraps to 0, while the minute is passed unchanged.
        second += 1
        If second > 59 Then
            second = 0
        End If
        Try

            ' Any exception from the write, including a CByte overflow, is swallowed here, so the
            ' caller gets no signal that the write failed.
            SetTimeToChip(now.Year - 2000, now.Month, now.Day, now.DayOfWeek, now.Hour, now.Minute, second)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Enables editing controls only when exactly one event is selected. Each of those controls
    ''' also requires the list to hold fewer than 999 items.
    ''' </summary>
    Private Sub RefreshTimerPageControls()

        Dim bOK As Boolean = False

        ' With no selection or a multi-selection, bOK is False, so every per-event button is
        ' disabled together.
        If lstTimerEvent.SelectedIndices.Count = 1 Then
            bOK = True
        Else
            bOK = False
        End If

        btnCopyEvent.Enabled = bOK And lstTimerEvent.Items.Count < 999

        Active.Visible = bOK And lstTimerEvent.Items.Count < 999

        btnEditEvent.Enabled = bOK And lstTimerEvent.Items.Count < 999
        btnCopyEvent.Enabled = bOK And lstTimerEvent.Items.Count < 999
        btnDeleteEvent.Enabled = bOK And lstTimerEvent.Items.Count < 999
        btnMoveDown2.Enabled = bOK And lstTimerEvent.Items.Count < 999
        btnMoveUp2.Enabled = bOK And lstTimerEvent.Items.Count < 999

        btnTestEvent.Enabled = bOK And lstTimerEvent.Items.Count < 999

        Label3.Enabled = bOK And lstTimerEvent.Items.Count < 999
        ' When UI is at index 0 or has no selection, GroupBox6 is additionally hidden whenever
        ' Active's back color is black, even with a valid selection.
        If UI.SelectedIndex <= 0 Then
            If Active.BackColor = Color.Black Then
                GroupBox6.Visible = False
            Else
                GroupBox6.Visible = bOK And lstTimerEvent.Items.Count < 999
            End If
        Else
            GroupBox6.Visible = bOK And lstTimerEvent.Items.Count < 999
        End If

        'move up and down
        Dim bOKDown As Boolean = False
        Dim bOKUp As Boolean = False
        Dim nIndex As Integer
        ' Up is allowed only above index 0, and down only below the last index. For example, with
        ' 5 items and index 4 selected, only the up and to-top buttons are enabled.
        If bOK Then
            nIndex = lstTimerEvent.SelectedIndices(0)
            If nIndex > 0 Then
                bOKUp = True
            End If
            If nIndex < lstTimerEvent.Items.Count - 1 Then
                bOKDown = True
            End If
        End If

        btnMoveDown.Enabled = bOKDown
        MoveToBottom.Enabled = bOKDown
        MoveToTop.Enabled = bOKUp
        btnMoveUp.Enabled = bOKUp

        btnAddEvent.Enabled = lstTimerEvent.Items.Count < 999

        ' AddDST_Click inserts 43 frames: 2010 to 2030 in Spring and Fall pairs, plus 2009 Fall.
        ' Enabling it only below 956 keeps 955 plus 43 within 999 items.
        AddDST.Enabled = lstTimerEvent.Items.Count < (999 - 43)
        DSTClear.Enabled = lstTimerEvent.Items.Count > 0

        btnClearEvents.Enabled = lstTimerEvent.Items.Count > 0

    End Sub

    ''' <summary>
    ''' Sorts timerEvents itself rather than the ListView, rebuilds the view from it, resets the
    ''' count label and selects the first item so the controls can be refreshed against a known
    ''' selection.
    ''' </summary>
    Private Sub SortEvent()
        timerEvents.Sort()
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        If lstTimerEvent.Items.Count > 0 Then
            lstTimerEvent.Items(0).Selected = True
        End If
        RefreshTimerPageControls()
    End Sub


    ''' <summary>
    ''' Each tick refreshes the relay and flag display first, then the clock label. The result of
    ''' the clock read is ignored here.
    ''' </summary>
    Private Sub timerUpdateTimer_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerUpdateTimer.Tick 'updates the OUTPUT chart on the RUN page
        ' Switching the timer off and then on again means the next tick is measured from the end
        ' of this exchange, not from its start.
        timerUpdateTimer.Enabled = False

        RefreshRelayStatus()

        UpdateCurrentTimeFromChip()

        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Always uses the API path (True) rather than the form's usingapi setting. The reply is stored
    ''' in the RelayStat field that the EvalFinalState calls work from.
    ''' </summary>
    Public Sub RefreshRelayStatus()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HFE, &H7C, &H00, &H1})

        RelayStat = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)
        If RelayStat IsNot Nothing Then
            ' A missing or partial reply leaves the flag and relay display unchanged from the last
            ' successful poll.
            If RelayStat.Length = 32 Then
                ' Only bit value 4 of byte 28 drives the holiday indicator; the other bits of that
                ' byte are ignored here.
                If (RelayStat(28) And 4) = 4 Then
                    Flag3.BackColor = Color.Red
                    Flag3.Text = "Holiday Mode ON: Events Not Processing"

                Else
                    Flag3.BackColor = Color.White
                    Flag3.Text = "Holiday Mode OFF"

                End If
                ' The arguments follow a pattern: the first runs 1 to 32, the second is (first -
                ' 1) \ 8 + 1, and the third is (first - 1) Mod 8. For example, 11 gives 2 and 2.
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
        End If

    End Sub



    ''' <summary>
    ''' Replaces the events from the file and then refreshes the view in the same way SortEvent
    ''' does, but without sorting.
    ''' </summary>
    Private Sub LoadTimerEvents(ByVal filename As String)
        timerEvents.Load(filename)
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        If lstTimerEvent.Items.Count > 0 Then
            lstTimerEvent.Items(0).Selected = True
        End If
        RefreshTimerPageControls()
    End Sub

    ''' <summary>
    ''' The dialog receives this form's NCDComponent1. Polling stays off until the modal dialog
    ''' closes.
    ''' </summary>
    Private Sub btnMidnightBackupBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMidnightBackupBuffer.Click
        timerUpdateTimer.Enabled = False
        Dim MyDialog As New frmMidnightBufferFusion
        MyDialog.NCDComponent1 = NCDComponent1
        MyDialog.ShowDialog()
        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub btnTimeCompensation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeCompensation.Click
        timerUpdateTimer.Enabled = False
        Dim MyDialog As New frmCompensation
        MyDialog.NCDComponent1 = NCDComponent1
        MyDialog.ShowDialog()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Swaps the selected event with the next one and reselects it at its new index.
    ''' </summary>
    Private Sub btnMoveDown2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoveDown2.Click
        Dim nIndex As Integer
        If lstTimerEvent.SelectedIndices.Count = 0 Then Exit Sub
        nIndex = lstTimerEvent.SelectedIndices(0)

        If nIndex < lstTimerEvent.Items.Count - 1 Then
            lstTimerEvent.SelectedItems.Clear()
            timerEvents.Swap(nIndex, nIndex + 1)
            FillList()
            Dim frame As FrameData = timerEvents.GetFrame(nIndex + 1)
            lstTimerEvent.Items(nIndex + 1).Selected = True
            lstTimerEvent.Items(nIndex + 1).EnsureVisible()
        End If

        ' SortEvent then runs even when no swap happened. It re-sorts timerEvents, rebuilds the
        ' list and selects item 0.
        SortEvent()

    End Sub

    Private Sub btnMoveUp2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMoveUp2.Click
        Dim nIndex As Integer
        If lstTimerEvent.SelectedIndices.Count = 0 Then Exit Sub
        nIndex = lstTimerEvent.SelectedIndices(0)

        If nIndex > 0 Then
            lstTimerEvent.SelectedItems.Clear()
            timerEvents.Swap(nIndex, nIndex - 1)
            FillList()
            Dim frame As FrameData = timerEvents.GetFrame(nIndex - 1)
            lstTimerEvent.Items(nIndex - 1).Selected = True
            lstTimerEvent.Items(nIndex - 1).EnsureVisible()
        End If

        SortEvent()

    End Sub

    ''' <summary>
    ''' Moves the selected event to the end. Deleting it first and then appending it means that with
    ''' 5 items and index 1 selected, the event ends at index 4. No sort follows, so the position is
    ''' kept.
    ''' </summary>
    Private Sub MoveToBottom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MoveToBottom.Click
        Dim nIndex As Integer
        If lstTimerEvent.SelectedIndices.Count = 0 Then Exit Sub
        nIndex = lstTimerEvent.SelectedIndices(0)

        If nIndex < lstTimerEvent.Items.Count - 1 Then
            lstTimerEvent.SelectedItems.Clear()
            Dim frame As FrameData = timerEvents.GetFrame(nIndex)
            timerEvents.DeleteFrame(nIndex)
            timerEvents.AddFrame(frame)
            FillList()
            frame = timerEvents.GetFrame(lstTimerEvent.Items.Count - 1)
            lstTimerEvent.Items(lstTimerEvent.Items.Count - 1).Selected = True
            lstTimerEvent.Items(lstTimerEvent.Items.Count - 1).EnsureVisible()
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected event to index 0 by deleting it and inserting it at the front. The other
    ''' events keep their relative order, and no sort follows.
    ''' </summary>
    Private Sub MoveToTop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MoveToTop.Click
        Dim nIndex As Integer

        If lstTimerEvent.SelectedIndices.Count = 0 Then Exit Sub
        nIndex = lstTimerEvent.SelectedIndices(0)

        If nIndex > 0 Then
            lstTimerEvent.SelectedItems.Clear()
            Dim frame As FrameData = timerEvents.GetFrame(nIndex)
            timerEvents.DeleteFrame(nIndex)
            timerEvents.Insert(0, frame)
            FillList()
            frame = timerEvents.GetFrame(0)
            lstTimerEvent.Items(0).Selected = True
            lstTimerEvent.Items(0).EnsureVisible()
        End If
    End Sub


    ''' <summary>
    ''' Adds a preset list of DST-change events at the front of timerEvents, then sorts.
    ''' DSTClear_Click later finds these events by the DST_BACKWARD or DST_FORWARD value in
    ''' Frame(9).
    ''' </summary>
    Private Sub AddDST_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddDST.Click

        ' Together with the 43 inserts below, this check keeps the list from growing past 999
        ' items.
        If Me.timerEvents.Count > (999 - 43) Then Exit Sub

        Dim Frame As FrameData
        Dim nEventIndex As Integer
        Frame = New ConfigurationUtility.FrameData
        Frame.Init()
        ' Frame indexes 0, 1, 5 and 6 are set once and shared by every preset. Each entry below
        ' changes only indexes 2, 3, 4 and 9 and the description.
        Frame.Frame(0) = 255
        Frame.Frame(1) = 32
        Frame.Frame(5) = 1
        Frame.Frame(6) = 2
        Frame.Description = "DST Event 2030 Fall"
        Frame.Frame(2) = 48
        Frame.Frame(3) = 17
        Frame.Frame(4) = 3
        Frame.Frame(9) = DST_BACKWARD
        ' Each Insert(0) places the new entry ahead of those already added. Because the presets
        ' run from 2030 down to 2009, the list ends up with 2009 Fall first.
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2030 Spring"
        Frame.Frame(2) = 48
        Frame.Frame(3) = 3
        Frame.Frame(4) = 16
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2029 Fall"
        Frame.Frame(2) = 41
        Frame.Frame(3) = 17
        Frame.Frame(4) = 4
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2029 Spring"
        Frame.Frame(2) = 41
        Frame.Frame(3) = 3
        Frame.Frame(4) = 17
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2028 Fall"
        Frame.Frame(2) = 40
        Frame.Frame(3) = 17
        Frame.Frame(4) = 5
        Frame.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2028 Spring"
        Frame.Frame(2) = 40
        Frame.Frame(3) = 3
        Frame.Frame(4) = 18
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2027 Fall"
        Frame.Frame(2) = 39
        Frame.Frame(3) = 17
        Frame.Frame(4) = 7
        Frame.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2027 Spring"
        Frame.Frame(2) = 39
        Frame.Frame(3) = 3
        Frame.Frame(4) = 20
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2026 Fall"
        Frame.Frame(2) = 38
        Frame.Frame(3) = 17
        Frame.Frame(4) = 1
        Frame.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2026 Spring"
        Frame.Frame(2) = 38
        Frame.Frame(3) = 3
        Frame.Frame(4) = 8
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2025 Fall"
        Frame.Frame(2) = 37
        Frame.Frame(3) = 17
        Frame.Frame(4) = 2
        Frame.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2025 Spring"
        Frame.Frame(2) = 37
        Frame.Frame(3) = 3
        Frame.Frame(4) = 9
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)


        Frame.Description = "DST Event 2024 Fall"
        Frame.Frame(2) = 36
        Frame.Frame(3) = 17
        Frame.Frame(4) = 3
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2024 Spring"
        Frame.Frame(2) = 36
        Frame.Frame(3) = 3
        Frame.Frame(4) = 16
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2023 Fall"
        Frame.Frame(2) = 35
        Frame.Frame(3) = 17
        Frame.Frame(4) = 5
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2023 Spring"
        Frame.Frame(2) = 35
        Frame.Frame(3) = 3
        Frame.Frame(4) = 18
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2022 Fall"
        Frame.Frame(2) = 34
        Frame.Frame(3) = 17
        Frame.Frame(4) = 6
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2022 Spring"
        Frame.Frame(2) = 34
        Frame.Frame(3) = 3
        Frame.Frame(4) = 19
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2021 Fall"
        Frame.Frame(2) = 33
        Frame.Frame(3) = 17
        Frame.Frame(4) = 7
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2021 Spring"
        Frame.Frame(2) = 33
        Frame.Frame(3) = 3
        Frame.Frame(4) = 20
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2020 Fall"
        Frame.Frame(2) = 32
        Frame.Frame(3) = 17
        Frame.Frame(4) = 1
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2020 Spring"
        Frame.Frame(2) = 32
        Frame.Frame(3) = 3
        Frame.Frame(4) = 8
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2019 Fall"
        Frame.Frame(2) = 25
        Frame.Frame(3) = 17
        Frame.Frame(4) = 3
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2019 Spring"
        Frame.Frame(2) = 25
        Frame.Frame(3) = 3
        Frame.Frame(4) = 16
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2018 Fall"
        Frame.Frame(2) = 24
        Frame.Frame(3) = 17
        Frame.Frame(4) = 4
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2018 Spring"
        Frame.Frame(2) = 24
        Frame.Frame(3) = 3
        Frame.Frame(4) = 17
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)



        Frame.Description = "DST Event 2017 Fall"
        Frame.Frame(2) = 23
        Frame.Frame(3) = 17
        Frame.Frame(4) = 5
        Frame.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2017 Spring"
        Frame.Frame(2) = 23
        Frame.Frame(3) = 3
        Frame.Frame(4) = 18
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2016 Fall"
        Frame.Frame(2) = 22
        Frame.Frame(3) = 17
        Frame.Frame(4) = 6
        Frame.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2016 Spring"
        Frame.Frame(2) = 22
        Frame.Frame(3) = 3
        Frame.Frame(4) = 19
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2015 Fall"
        Frame.Frame(2) = 21
        Frame.Frame(3) = 17
        Frame.Frame(4) = 1
        Frame.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2015 Spring"
        Frame.Frame(2) = 21
        Frame.Frame(3) = 3
        Frame.Frame(4) = 8
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2014 Fall"
        Frame.Frame(2) = 20
        Frame.Frame(3) = 17
        Frame.Frame(4) = 2
        Frame.Frame(9) = DST_BACKWARD

        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2014 Spring"
        Frame.Frame(2) = 20
        Frame.Frame(3) = 3
        Frame.Frame(4) = 9
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2013 Fall"
        Frame.Frame(2) = 19
        Frame.Frame(3) = 17
        Frame.Frame(4) = 3
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2013 Spring"
        Frame.Frame(2) = 19
        Frame.Frame(3) = 3
        Frame.Frame(4) = 16
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2012 Fall"
        Frame.Frame(2) = 18
        Frame.Frame(3) = 17
        Frame.Frame(4) = 4
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2012 Spring"
        Frame.Frame(2) = 18
        Frame.Frame(3) = 3
        Frame.Frame(4) = 17
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2011 Fall"
        Frame.Frame(2) = 17
        Frame.Frame(3) = 17
        Frame.Frame(4) = 6
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2011 Spring"
        Frame.Frame(2) = 17
        Frame.Frame(3) = 3
        Frame.Frame(4) = 19
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2010 Fall"
        Frame.Frame(2) = 16
        Frame.Frame(3) = 17
        Frame.Frame(4) = 7
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)

        Frame.Description = "DST Event 2010 Spring"
        Frame.Frame(2) = 16
        Frame.Frame(3) = 3
        Frame.Frame(4) = 20
        Frame.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, Frame)


        Frame.Description = "DST Event 2009 Fall"
        Frame.Frame(2) = 9
        Frame.Frame(3) = 17
        Frame.Frame(4) = 1
        Frame.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, Frame)


        FillList()

        ' Selects the last item, but SortEvent below moves the selection to item 0 again.
        nEventIndex = timerEvents.Count - 1

        lstTimerEvent.SelectedItems.Clear()
        lstTimerEvent.Items(nEventIndex).Selected = True
        lstTimerEvent.EnsureVisible(nEventIndex)


        Frame = timerEvents.GetFrame(nEventIndex)
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)

        SortEvent()
    End Sub

    ''' <summary>
    ''' Removes every event whose Frame(9) marks it as a DST change, whether it came from AddDST or
    ''' not, then rebuilds and sorts.
    ''' </summary>
    Private Sub DSTClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DSTClear.Click
        Dim i As Integer
        Dim nType As Integer
        ' The loop walks backward so that deleting at index i only shifts items that have already
        ' been checked. Going forward would skip the item after each deletion.
        For i = timerEvents.Count - 1 To 0 Step -1
            nType = timerEvents.GetFrame(i).Frame(9)

            If nType = DST_BACKWARD Or nType = DST_FORWARD Then
                timerEvents.DeleteFrame(i)
            End If
        Next
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        SortEvent()
    End Sub

End Class
