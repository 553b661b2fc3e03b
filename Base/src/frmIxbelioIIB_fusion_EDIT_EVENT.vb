''' <summary>
''' Edits one timer event as a 16-byte frame: on load the form fills six event lists, shows the
''' caller-supplied description and number, and unpacks eventData.Frame into checkboxes and combo
''' boxes. OK packs the controls back into a fresh frame and stores it and the description in
''' eventData. Byte 0 carries the enable flags, bytes 1 to 8 the date and time, byte 9 the event
''' index, and bytes 10 to 15 either bank, relay and matching or six event selections, depending on
''' whether event index 12 is chosen. RefreshTimerPageControls, run whenever the event choice
''' changes, decides which controls are enabled or visible.
''' </summary>
Public Class frmIxbelioIIB_fusion_EDIT_EVENT

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Must be assigned by the caller before the form loads, because the Load handler reads its
    ''' Description and Frame immediately.
    ''' </summary>
    Public eventData As ConfigurationUtility.FrameData
    ''' <summary>
    ''' Zero-based event number, shown one-based on the form.
    ''' </summary>
    Public eventID As Integer

    ''' <summary>
    ''' cmbEvent indices that RefreshTimerPageControls treats as the DST events, which lock the time
    ''' to 2:00:00 and hide bank and relay.
    ''' </summary>
    Private Const DST_FORWARD = &H8
    Private Const DST_BACKWARD = &H9

    Private Sub frmIxbelioII_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub frmIxbelioII_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave

    End Sub

    ''' <summary>
    ''' Reverse of GetChargeLevelValueByIndex: each If is tested in turn and the last match wins,
    ''' and any byte outside the table yields -1.
    ''' </summary>
    Private Function GetChargeLevelIndexByValue(ByVal v As Byte) As Integer
        GetChargeLevelIndexByValue = -1

        If v = &H5C Then GetChargeLevelIndexByValue = 0

        '171=01 = 1:00AM
        If v = &HAB Then GetChargeLevelIndexByValue = 1

        '170=02 = 2:00AM
        If v = &HAA Then GetChargeLevelIndexByValue = 2

        '169=03 = 3:00AM
        If v = &HA9 Then GetChargeLevelIndexByValue = 3

        '167=04 = 4:00AM
        If v = &HA7 Then GetChargeLevelIndexByValue = 4

        '166=05 = 5:00AM
        If v = &HA6 Then GetChargeLevelIndexByValue = 5

        '165=06 = 6:00AM
        If v = &HA5 Then GetChargeLevelIndexByValue = 6

    End Function

    Private Function GetChargeLevelValueByIndex(ByVal v As Integer) As Byte
        ' The default makes any index outside 0 to 6, negative ones included, return the same byte
        ' as index 0.
        GetChargeLevelValueByIndex = &H5C

        If v = 0 Then GetChargeLevelValueByIndex = &H5C

        '171=01 = 1:00AM
        If v = 1 Then GetChargeLevelValueByIndex = &HAB

        '170=02 = 2:00AM
        If v = 2 Then GetChargeLevelValueByIndex = &HAA

        '169=03 = 3:00AM
        If v = 3 Then GetChargeLevelValueByIndex = &HA9

        '167=04 = 4:00AM
        If v = 4 Then GetChargeLevelValueByIndex = &HA7

        '166=05 = 5:00AM
        If v = 5 Then GetChargeLevelValueByIndex = &HA6

        '165=06 = 6:00AM
        If v = 6 Then GetChargeLevelValueByIndex = &HA5

    End Function

    Public Sub PopulateReactorEvents()

        ' The 1001-element allocation is replaced by the array EventList returns, so the list's
        ' length comes from that call.
        Dim myEventList(1000) As String
        myEventList = ConfigurationUtility.NCDLib.ReactorV2.MasterEventList.EventList()
        Dim index As Integer = 0
        ' The bound is inclusive, so EventListSize_Base + 1 entries are read, and the returned
        ' array must be at least that long. Items are appended, so a second call would add every
        ' entry again.
        For index = 0 To ConfigurationUtility.NCDLib.ReactorV2.MasterEventList.EventListSize_Base
            EventA1.Items.Add(myEventList(index))
            EventA2.Items.Add(myEventList(index))
            EventA3.Items.Add(myEventList(index))
            EventA4.Items.Add(myEventList(index))
            EventB1.Items.Add(myEventList(index))
            EventB2.Items.Add(myEventList(index))
        Next

    End Sub


    ''' <summary>
    ''' Scroll and ValueChanged do the same thing, so the text box and caption follow the slider
    ''' however its value changes.
    ''' </summary>
    Private Sub TimeCalSlider_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TimeCalSlider.Scroll
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
    End Sub
    Private Sub TimeCalSlider_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeCalSlider.ValueChanged
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
    End Sub

    Private Sub frmTimerCalibration_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Must run before the frame is applied, because bytes 10 to 15 are used as indices into
        ' these lists.
        PopulateReactorEvents()

        txtEventDescription.Text = eventData.Description
        ' Example: eventID 0 shows as "0001".
        lbEventNumber.Text = String.Format("{0:D4}", eventID + 1)
        timerPage_UpdateGUIwithFrame(eventData.Frame)

    End Sub

    Private Sub timerPage_DebugFrame(ByRef frame() As Byte)

        If frame.Length <> 16 Then Exit Sub

    End Sub

    Private Sub timerPage_UpdateGUIwithFrame(ByVal frame() As Byte)

        ' A frame of any other length is ignored, and the controls keep their designer defaults.
        If frame.Length <> 16 Then Exit Sub

        ' Bit 0 is the event's active flag, and bits 1 to 7 enable matching on year, month, day,
        ' weekday, hour, minute and second in that order. Setting Checked raises the
        ' CheckedChanged handlers below.
        chkEventActive.Checked = timerPage_GetBit(frame(0), 0)

        chkYear.Checked = timerPage_GetBit(frame(0), 1)
        chkMonth.Checked = timerPage_GetBit(frame(0), 2)
        chkDay.Checked = timerPage_GetBit(frame(0), 3)
        chkWeekday.Checked = timerPage_GetBit(frame(0), 4)
        chkHour.Checked = timerPage_GetBit(frame(0), 5)
        chkMinute.Checked = timerPage_GetBit(frame(0), 6)
        chkSecond.Checked = timerPage_GetBit(frame(0), 7)

        Try
            ' The year is stored as its combo index plus 9, so index 0 stands for 9. A failure
            ' here is swallowed and leaves the previous selection, but the later fields have no
            ' Try, so an out-of-range value there throws out of Load.
            cmbYear.SelectedIndex = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(2)) - 9
        Catch ex As Exception

        End Try
        ' Month, day and weekday are one-based in the frame and zero-based in their combos. Hour,
        ' minute and second map directly.
        cmbMonth.SelectedIndex = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(3)) - 1
        cmbDay.SelectedIndex = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(4)) - 1
        cmbWeekday.SelectedIndex = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(5)) - 1
        cmbHour.SelectedIndex = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(6))
        cmbMinute.SelectedIndex = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(7))
        cmbSecond.SelectedIndex = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(8))
        ' Setting the event index raises cmbEvent_SelectedIndexChanged, which runs
        ' RefreshTimerPageControls. For a DST index that resets hour, minute and second to 2, 0
        ' and 0 after they were loaded just above.
        cmbEvent.SelectedIndex = frame(9)

        ' Event index 12 switches bytes 10 to 15 from bank/relay/matching to six event selections.
        If cmbEvent.SelectedIndex <> 12 Then

            cmbBank.SelectedIndex = frame(10)
            cmbRelay.SelectedIndex = frame(11)
            cmbMatching.SelectedIndex = frame(12)
            UpdateMatchingLabel(cmbMatching.SelectedIndex)
            ReactorEvents.Visible = False
        Else
            ' If any stored event index is out of range, all six lists fall back to their first
            ' item instead of keeping a partial mix.
            Try
                ReactorEvents.Visible = True
                EventA1.SelectedIndex = frame(10)
                EventA2.SelectedIndex = frame(11)
                EventA3.SelectedIndex = frame(12)
                EventA4.SelectedIndex = frame(13)
                EventB1.SelectedIndex = frame(14)
                EventB2.SelectedIndex = frame(15)
            Catch ex As Exception
                EventA1.SelectedIndex = 0
                EventA2.SelectedIndex = 0
                EventA3.SelectedIndex = 0
                EventA4.SelectedIndex = 0
                EventB1.SelectedIndex = 0
                EventB2.SelectedIndex = 0
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Inverse of timerPage_UpdateGUIwithFrame, which uses the same byte layout. A new array is
    ''' built each time, so unused bytes are always zero.
    ''' </summary>
    Private Function timerPage_GetFrameFromGUI() As Byte()

        Dim frame(15) As Byte
        Dim _byte As Byte = 0

        _byte = timerPage_SetBit(_byte, 0, chkEventActive.Checked)

        _byte = timerPage_SetBit(_byte, 1, chkYear.Checked)
        _byte = timerPage_SetBit(_byte, 2, chkMonth.Checked)
        _byte = timerPage_SetBit(_byte, 3, chkDay.Checked)
        _byte = timerPage_SetBit(_byte, 4, chkWeekday.Checked)
        _byte = timerPage_SetBit(_byte, 5, chkHour.Checked)
        _byte = timerPage_SetBit(_byte, 6, chkMinute.Checked)
        _byte = timerPage_SetBit(_byte, 7, chkSecond.Checked)

        frame(0) = _byte
        ' Byte 1 is always 20 before conversion, whatever the controls show.
        frame(1) = ConfigurationUtility.NCDLib.Math.ConvertToBCD(20)
        ' Example: year index 3 gives 12 before ConvertToBCD, and UpdateGUIwithFrame subtracts the
        ' 9 again on reload.
        frame(2) = ConfigurationUtility.NCDLib.Math.ConvertToBCD(cmbYear.SelectedIndex + 9)
        frame(3) = ConfigurationUtility.NCDLib.Math.ConvertToBCD(cmbMonth.SelectedIndex + 1)
        frame(4) = ConfigurationUtility.NCDLib.Math.ConvertToBCD(cmbDay.SelectedIndex + 1)
        frame(5) = ConfigurationUtility.NCDLib.Math.ConvertToBCD(cmbWeekday.SelectedIndex + 1)
        frame(6) = ConfigurationUtility.NCDLib.Math.ConvertToBCD(cmbHour.SelectedIndex)
        frame(7) = ConfigurationUtility.NCDLib.Math.ConvertToBCD(cmbMinute.SelectedIndex)
        frame(8) = ConfigurationUtility.NCDLib.Math.ConvertToBCD(cmbSecond.SelectedIndex)
        ' SelectedIndex is converted to Byte here. With no selection (-1) the conversion would
        ' overflow, unlike bytes 10 to 15, which map -1 to 0.
        frame(9) = cmbEvent.SelectedIndex
        If cmbEvent.SelectedIndex <> 12 Then
            ' Outside event 12, only three bytes carry data, and bytes 13 to 15 are cleared so a
            ' frame previously used for event 12 leaves no stale selections behind.
            frame(10) = If(cmbBank.SelectedIndex >= 0, cmbBank.SelectedIndex, 0)
            frame(11) = If(cmbRelay.SelectedIndex >= 0, cmbRelay.SelectedIndex, 0)
            frame(12) = If(cmbMatching.SelectedIndex >= 0, cmbMatching.SelectedIndex, 0)
            frame(13) = 0
            frame(14) = 0
            frame(15) = 0
        Else
            ' Each list with no selection (-1) is stored as 0, which reloads as its first item.
            If EventA1.SelectedIndex >= 0 Then
                frame(10) = EventA1.SelectedIndex
            Else
                frame(10) = 0
            End If
            If EventA2.SelectedIndex >= 0 Then
                frame(11) = EventA2.SelectedIndex
            Else
                frame(11) = 0
            End If
            If EventA3.SelectedIndex >= 0 Then
                frame(12) = EventA3.SelectedIndex
            Else
                frame(12) = 0
            End If
            If EventA4.SelectedIndex >= 0 Then
                frame(13) = EventA4.SelectedIndex
            Else
                frame(13) = 0
            End If
            If EventB1.SelectedIndex >= 0 Then
                frame(14) = EventB1.SelectedIndex
            Else
                frame(14) = 0
            End If
            If EventB2.SelectedIndex >= 0 Then
                frame(15) = EventB2.SelectedIndex
            Else
                frame(15) = 0
            End If
        End If

        Return frame
    End Function

    ''' <summary>
    ''' Wrapper that turns the Boolean into the 1 or 0 that NCDLib.Math.SetBit expects. The input
    ''' byte is not modified, so callers must use the return value.
    ''' </summary>
    Private Function timerPage_SetBit(ByVal _byte As Byte, ByVal _pos As Byte, ByVal value As Boolean) As Byte
        Dim outByte As Byte = _byte
        If value = True Then
            outByte = ConfigurationUtility.NCDLib.Math.SetBit(outByte, _pos, 1)
        Else
            outByte = ConfigurationUtility.NCDLib.Math.SetBit(outByte, _pos, 0)
        End If
        timerPage_SetBit = outByte
    End Function

    Private Function timerPage_GetBit(ByVal _byte As Byte, ByVal _pos As Byte) As Boolean
        Dim myByte As Byte
        myByte = ConfigurationUtility.NCDLib.Math.GetBit(_byte, _pos)
        ' Any nonzero result from GetBit counts as set.
        If myByte <> 0 Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Enabling depends on the active flag, the seven match checkboxes and the chosen event.
    ''' Visibility depends only on the event, with later steps overriding earlier ones for indices
    ''' 10 to 12.
    ''' </summary>
    Private Sub RefreshTimerPageControls()
        Dim DSTisSelected As Boolean = False
        Dim computerIsInControl As Boolean = False
        Dim programTimerEvent As Boolean = False
        Dim modifyRelay As Boolean = False

        If cmbEvent.SelectedIndex = DST_BACKWARD Or cmbEvent.SelectedIndex = DST_FORWARD Then
            DSTisSelected = True
        End If

        ' The name given to indices 2 and 3 is computerIsInControl. For those events the relay
        ' selector is disabled and hidden, but the bank stays available.
        If cmbEvent.SelectedIndex = 2 Or cmbEvent.SelectedIndex = 3 Then
            computerIsInControl = True
        End If

        programTimerEvent = chkEventActive.Checked

        ' True if at least one time field is being matched, and the event and bank selectors stay
        ' disabled until one is.
        modifyRelay = (chkYear.Checked Or chkMonth.Checked Or chkDay.Checked Or chkWeekday.Checked Or chkHour.Checked Or chkMinute.Checked Or chkSecond.Checked)

        groupSelectTimerEvent.Enabled = programTimerEvent
        groupEventToTrigger.Enabled = programTimerEvent

        cmbYear.Enabled = chkYear.Checked And programTimerEvent
        cmbMonth.Enabled = chkMonth.Checked And programTimerEvent
        cmbDay.Enabled = chkDay.Checked And programTimerEvent
        cmbWeekday.Enabled = chkWeekday.Checked And programTimerEvent
        cmbHour.Enabled = chkHour.Checked And programTimerEvent And Not (DSTisSelected)
        cmbMinute.Enabled = chkMinute.Checked And programTimerEvent And Not (DSTisSelected)
        cmbSecond.Enabled = chkSecond.Checked And programTimerEvent And Not (DSTisSelected)

        ' The hour, minute and second checkboxes are disabled every time, so only their stored
        ' state, not the user, decides those fields here.
        chkHour.Enabled = False
        chkMinute.Enabled = False
        chkSecond.Enabled = False

        cmbEvent.Enabled = programTimerEvent And modifyRelay
        cmbBank.Enabled = programTimerEvent And modifyRelay
        cmbRelay.Enabled = programTimerEvent And modifyRelay And Not (computerIsInControl) And Not (DSTisSelected)

        lbSelectBank.Visible = Not (DSTisSelected)
        lbSelectRelay.Visible = Not (DSTisSelected) And Not (computerIsInControl)
        cmbBank.Visible = Not (DSTisSelected)
        cmbRelay.Visible = Not (DSTisSelected) And Not (computerIsInControl)

        ' A DST event forces the time to 2:00:00, overwriting whatever the user or frame selected.
        If (DSTisSelected = True) Then
            cmbHour.SelectedIndex = (2)
            cmbMinute.SelectedIndex = (0)
            cmbSecond.SelectedIndex = (0)
        End If

        ' These three events use neither bank, relay nor matching, so all six related controls are
        ' hidden, overriding the visibility set above.
        If cmbEvent.SelectedIndex = 10 Or cmbEvent.SelectedIndex = 11 Or cmbEvent.SelectedIndex = 12 Then
            cmbBank.Visible = False
            lbSelectBank.Visible = False
            cmbRelay.Visible = False
            lbSelectRelay.Visible = False
            cmbMatching.Visible = False
            lbMatching.Visible = False
        End If

        ' The reactor event lists appear only for index 12, matching the frame layout used when
        ' saving.
        If cmbEvent.SelectedIndex = 12 Then
            ReactorEvents.Visible = True
        Else
            ReactorEvents.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Index 0 means an exact-time match, and any other value means the catch-up mode that depends
    ''' on list order.
    ''' </summary>
    Private Sub UpdateMatchingLabel(ByVal matchMethod As Integer)

        If matchMethod = 0 Then
            lbMatching.Text = "Event is Triggered only when the current time EXACTLY matches set conditons.  Relays associated with this option may not recover from a power failure.  Event order in the List at left does not matter with this option."
        Else
            lbMatching.Text = "Controller will catch up if power is lost and calculate the current status of relays associated with this event option.  Events MUST be Prioritzed, Top of List is Highest Priority.  Events scheduled to happen later in the day must be at the top of the list."
        End If

    End Sub

    Private Sub cmbYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbYear.SelectedIndexChanged

    End Sub

    Private Sub cmbEvent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEvent.SelectedIndexChanged
        ' The local is not used, and the refresh reads cmbEvent itself.
        Dim index As Integer = cmbEvent.SelectedIndex

        RefreshTimerPageControls()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Ixbelio_Quick_Start_Guide.pdf")

    End Sub

    Private Sub GroupBox11_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The frame is rebuilt from the controls rather than edited in place. Setting DialogResult
    ''' closes the form when it is shown as a dialog.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        eventData.Description = txtEventDescription.Text
        eventData.Frame = timerPage_GetFrameFromGUI()
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    Private Sub groupSelectTimerEvent_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groupSelectTimerEvent.Enter

    End Sub

    Private Sub chkYear_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkYear.CheckedChanged
        ' Unlike RefreshTimerPageControls, these handlers ignore the active flag, so a combo can
        ' become enabled while the event is inactive. Its group box stays disabled, though.
        cmbYear.Enabled = chkYear.Checked
    End Sub

    Private Sub chkMonth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMonth.CheckedChanged
        cmbMonth.Enabled = chkMonth.Checked
    End Sub

    Private Sub chkDay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDay.CheckedChanged
        cmbDay.Enabled = chkDay.Checked
    End Sub

    Private Sub chkWeekday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWeekday.CheckedChanged
        cmbWeekday.Enabled = chkWeekday.Checked
    End Sub

    Private Sub chkHour_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHour.CheckedChanged
        cmbHour.Enabled = chkHour.Checked
    End Sub

    Private Sub chkMinute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMinute.CheckedChanged
        cmbMinute.Enabled = chkMinute.Checked
    End Sub

    Private Sub chkSecond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSecond.CheckedChanged
        cmbSecond.Enabled = chkSecond.Checked
    End Sub

    Private Sub chkEventActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEventActive.CheckedChanged

        ' Enabling forces hour, minute, second, event, bank and relay on without applying the
        ' per-checkbox, DST or match rules, until the next RefreshTimerPageControls call.
        If (chkEventActive.Checked) Then
            groupSelectTimerEvent.Enabled = (True)
            groupEventToTrigger.Enabled = (True)

            cmbHour.Enabled = (True)
            cmbMinute.Enabled = (True)
            cmbSecond.Enabled = (True)
            cmbEvent.Enabled = (True)
            cmbBank.Enabled = (True)
            cmbRelay.Enabled = (True)
        Else
            groupSelectTimerEvent.Enabled = (False)
            groupEventToTrigger.Enabled = (False)
        End If
    End Sub

    ''' <summary>
    ''' Opens the address with the system's default handler. Any failure to launch is swallowed, so
    ''' a click that fails shows no error.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Ixbelio_Quick_Start_Guide.pdf")
    End Sub
End Class
