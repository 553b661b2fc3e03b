' Handles the buttons, list and device actions of the Ixbelio Fusion form. Timer events live in
' timerEvents and are shown in lstTimerEvent through FillList; most edits end with SortEvent, so
' list positions can change after a handler finishes. Device work goes through
' ConfigurationUtility.NCDLib on the shared NCDComponent1, passing the UsingAPI flag on each call
' and usually reading one reply byte, where -1 is treated as no reply. Handlers that talk to the
' device or open a modal dialog disable timerUpdateTimer first and re-enable it at the end, so its
' Tick cannot run in between. EvalFinalState colours one relay cell from bit masks held in
' RelayStat.
Partial Public Class frmIxbelioIIB_Fusion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared connection used by every device call here; it is also handed to each child dialog
    ''' before it is shown, so they talk through the same link.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

#Region "Ixbelio One Wire"

#End Region

    Private Sub btnCopyEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnCopyEvent.Click
        ' The list is capped at 999 entries, the same limit used by btnAddEvent. SortEvent still
        ' runs after this block when the copy is refused.
        If Me.timerEvents.Count < 999 Then
            If (lstTimerEvent.SelectedIndices.Count > 0) Then
                ' Only the first selected index is copied, even if several rows are selected.
                ' AddFrame appends, so the copy starts at the end of the list.
                Dim FD As ConfigurationUtility.FrameData = Me.timerEvents.GetFrame(lstTimerEvent.SelectedIndices(0))
                Me.timerEvents.AddFrame(FD)
                FillList()
                Dim index As Integer
                ' After FillList the appended entry is the last row, so Count - 1 is its row
                ' index; it is selected and scrolled into view before SortEvent may move it.
                index = Me.timerEvents.Count - 1
                Me.lstTimerEvent.SelectedItems.Clear()
                Me.lstTimerEvent.Items(index).Selected = True
                Me.lstTimerEvent.EnsureVisible(index)
                Me.labelEventCount.Text = String.Format("{0} Events in List", Me.lstTimerEvent.Items.Count)
            Else
                MsgBox("Please select the event to copy first!")
            End If
        Else
            MsgBox("Maxium event is 999!")
        End If
        SortEvent()
    End Sub

    Private Sub btnSortEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnSortEvent.Click
        SortEvent()
    End Sub

    Private Sub btnTimerSave_Click(sender As System.Object, e As System.EventArgs) Handles btnTimerSave.Click
        ' The timer stays off through both prompts and the file dialog. Each exit path turns it
        ' back on.
        timerUpdateTimer.Enabled = False
        SortEvent()

        Dim result As DialogResult = MessageBox.Show("Do you want save events to file?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        ' Choosing No skips the file step but still reaches the board prompt. Cancelling the file
        ' dialog also continues to the board prompt.
        If result = DialogResult.Yes Then
            SaveFileDialog1.FileName = GetLastUsedFilename()

            Dim res As DialogResult = SaveFileDialog1.ShowDialog
            If res = DialogResult.OK Then
                SetLastUsedFilename(SaveFileDialog1.FileName)
                SaveTimeEventsToFile(SaveFileDialog1.FileName)
            End If
        End If

        ' Only Cancel at the first prompt aborts the whole save. The return re-enables the timer
        ' itself because it skips the last line.
        If result = DialogResult.Cancel Then
            timerUpdateTimer.Enabled = True
            Return
        End If

        result = MessageBox.Show("Do you want save events to board?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)

        If result = DialogResult.Yes Then
            SaveTimeEventsToChip()
        End If

        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub btnAddEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnAddEvent.Click
        If Me.timerEvents.Count < 999 Then

            Dim index As Integer

            Dim frameData As New ConfigurationUtility.FrameData
            frameData.Description = "------------------> New Event: Double-Click to Edit"
            ' Init runs before byte 0 is set, so the flag byte assigned below is not overwritten
            ' by Init.
            frameData.Init()
            frameData.Frame(0) = &HE0 ' hour, minute and second must match: the editor keeps these flags

            Me.timerEvents.AddFrame(frameData)

            FillList()

            index = Me.timerEvents.Count - 1
            Me.lstTimerEvent.SelectedItems.Clear()
            Me.lstTimerEvent.Items(index).Selected = True
            Me.lstTimerEvent.EnsureVisible(index)

            Dim fd As ConfigurationUtility.FrameData = Me.timerEvents.GetFrame(index)

            Me.labelEventCount.Text = String.Format("{0} Events in List", Me.lstTimerEvent.Items.Count)
        Else
            MsgBox("Maxium event is 999!")
        End If
        SortEvent()
    End Sub

    Private Sub btnDeleteEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteEvent.Click
        If (lstTimerEvent.SelectedItems.Count > 0) Then
            If (MsgBox("Are you sure you want to delete the event?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes) Then
                ' Only the first selected row is deleted, even when several are selected.
                Dim index As Integer = Me.lstTimerEvent.SelectedIndices(0)
                Me.timerEvents.DeleteFrame(index)
                FillList()

                ' Deleting shifts later rows up, so the same index now selects the next event.
                ' When the last row was removed, the previous one is chosen instead. Example: with
                ' 5 rows, deleting index 4 leaves 4 rows, and index 4 is not below 4, so row 3 is
                ' selected. An emptied list gets no selection.
                If index < Me.lstTimerEvent.Items.Count Then
                    Me.lstTimerEvent.Items(index).Selected = True
                ElseIf Me.lstTimerEvent.Items.Count > 0 Then
                    Me.lstTimerEvent.Items(index - 1).Selected = True
                End If

                RefreshTimerPageControls()
                Me.labelEventCount.Text = String.Format("{0} Events in List", Me.lstTimerEvent.Items.Count)
            End If
        Else
            MsgBox("Please select the event to delete first!")
        End If
        SortEvent()
    End Sub

    Private Sub btnClearEvents_Click(sender As System.Object, e As System.EventArgs) Handles btnClearEvents.Click
        ' With an empty list there is nothing to confirm, so only the label is refreshed.
        If lstTimerEvent.Items.Count = 0 Then
            Me.labelEventCount.Text = String.Format("{0} Events in Ixbelio Event List", Me.lstTimerEvent.Items.Count)
            Return
        End If
        If (MsgBox("Are you sure you want to delete all events?", MsgBoxStyle.YesNoCancel, "Delete Events") = MsgBoxResult.Yes) Then
            Me.timerEvents.DeleteAllFrames()
            FillList()
            Me.labelEventCount.Text = String.Format("{0} Events in Ixbelio Event List", Me.lstTimerEvent.Items.Count)
        End If
    End Sub

    Private Sub lstTimerEvent_Click(sender As System.Object, e As System.EventArgs) Handles lstTimerEvent.Click
    End Sub

    Private Sub lstTimerEvent_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstTimerEvent.SelectedIndexChanged

        Dim selectedIndex As Integer = -1

        If Me.lstTimerEvent.SelectedIndices.Count > 0 Then
            selectedIndex = Me.lstTimerEvent.SelectedIndices(0)
        Else
            selectedIndex = -1
        End If

        ' The first selected frame's bytes are pushed into the page's editing controls.
        ' RefreshTimerPageControls runs even when the selection was cleared, so the controls can
        ' reflect an empty selection.
        If Me.lstTimerEvent.SelectedIndices.Count > 0 Then
            Dim index As Integer = lstTimerEvent.SelectedIndices(0)
            Dim frameData As ConfigurationUtility.FrameData = timerEvents.GetFrame(index)
            timerPage_UpdateGUIwithFrame(frameData.Frame)
        End If
        RefreshTimerPageControls()
    End Sub

    Private Sub btnChangeMode_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeMode.Click
        timerUpdateTimer.Enabled = False

        ' The modal mode dialog shares this form's connection. CheckMode runs after it closes so
        ' the button shows whatever mode the controller now reports.
        Dim frmModeControl As New frmDeviceMode
        frmModeControl.NCDComponent1 = NCDComponent1
        frmModeControl.ShowDialog()

        CheckMode()
        Me.Refresh()
        timerUpdateTimer.Enabled = True
    End Sub

    Public Sub CheckMode()
        Dim Mode As Integer     '----- For Mode Check

        ' Writes a two-byte query and reads a single reply byte. The reply decides the button's
        ' colour and text.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &H21})
        Mode = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Mode = -1 Then       'Unable to connect
            MsgBox("Unable to Communicate with Controller.")
        Else
            ' Only &H55 and &H56 change the button. Any other reply byte leaves its previous
            ' colour and text in place.
            If Mode = &H55 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked"
            End If
            If Mode = &H56 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    Private Sub TestEvent_Click(sender As System.Object, e As System.EventArgs) Handles btnTestEvent.Click

        Dim Confirmation As Integer

        Warning.Visible = True
        Warning.Text = "NOTICE:  SAVE Event Schedule to the Ixbelio Controller BEFORE Testing.  Cannot Test Unsaved Events.  Testing an Event will Change the Time of the Ixbelio controller to the Event Time."
        ReSync = True       '---- Re-Sync after testing
        ' Grows the form just enough to reveal the Warning label when the bottom edge would cut it
        ' off. The form is never shrunk here.
        If Me.Height <= Warning.Top + Warning.Height + frmBASE.OSOffset - 2 Then
            Me.Height = Warning.Top + Warning.Height + frmBASE.OSOffset - 2
        End If

        timerUpdateTimer.Enabled = False
        If lstTimerEvent.SelectedItems.Count > 0 Then
            ' The same five-byte command is sent before and after the time change, differing only
            ' in the last byte (&H78 here, &H0 afterwards). Each send is followed by Confirm and
            ' CheckMode, so the mode button is refreshed at both points.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &H21, 140, &H56, &H78})
            Confirmation = Confirm()
            CheckMode()
            Me.Refresh()

            ' The half-second pause is applied only on the non-API path, on both sides of the time
            ' write.
            If UsingAPI = False Then NCDComponent1.Sleep(500)

            Dim ith As Integer = lstTimerEvent.SelectedIndices(0)
            Dim evt As ConfigurationUtility.FrameData = timerEvents.GetFrame(ith)
            ' Bytes 2 through 8 of the selected event's frame are passed in that order to
            ' SetTimeToChipNoReboot. Note that ss comes from byte 8, after yy, so the argument
            ' order follows the frame layout and not clock order. The controller clock is set to
            ' the stored event time, which is why ReSync is raised above.
            Dim hh As Integer = evt.Frame(2)
            Dim mm As Integer = evt.Frame(3)
            Dim dd As Integer = evt.Frame(4)
            Dim mt As Integer = evt.Frame(5)
            Dim dw As Integer = evt.Frame(6)
            Dim yy As Integer = evt.Frame(7)
            Dim ss As Integer = evt.Frame(8)
            SetTimeToChipNoReboot(hh, mm, dd, mt, dw, yy, ss)

            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &H21, 140, &H56, &H0})
            Confirmation = Confirm()
            If UsingAPI = False Then NCDComponent1.Sleep(500)
            CheckMode()
        Else
            MsgBox("Please select the event you would like to test.")
        End If
        timerUpdateTimer.Enabled = True

    End Sub

    ''' <summary>
    ''' Bound to SelectionChangeCommitted, so it fires on user picks in the combo box but not when
    ''' code sets SelectedIndex.
    ''' </summary>
    Private Sub ChargeLevel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ChargeLevel.SelectionChangeCommitted
        Dim Confirmation As Integer

        timerUpdateTimer.Enabled = False
        ' The combo index is translated to the stored value before any device traffic, and the
        ' value is then written to EEPROM address &H8F.
        Dim val As Integer = GetChargeLevelValueByIndex(ChargeLevel.SelectedIndex)

        ' The same before/after five-byte bracket as in TestEvent_Click surrounds the EEPROM
        ' write.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &H21, 140, &H56, &H78})
        Confirmation = Confirm()
        CheckMode()
        Me.Refresh()

        PutEE(&H8F, val)

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &H21, 140, &H56, &H0})
        Confirmation = Confirm()
        CheckMode()
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Makes up to four attempts, since retry runs from 1 through 4. Each attempt waits 100 ms,
    ''' sends the three-byte read command for Addr, and reads one reply. It returns the first reply
    ''' other than -1, or -1 with a message box after the fourth failure. There is no As clause, so
    ''' callers receive an Object.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        GetEE = -1
        Dim retry As Integer = 1
        Do
            System.Threading.Thread.Sleep(100)
            ' Addr must fit in a byte or the Byte array initialiser throws. The same applies to
            ' Dat in PutEE.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, Addr})
            GetEE = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If GetEE <> -1 Then Exit Do
            retry += 1
        Loop While retry <= 4
        If GetEE = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
    End Function

    ''' <summary>
    ''' Uses the same four-attempt, 100 ms retry pattern as GetEE, but sends a five-byte write
    ''' carrying Addr and Dat. The single byte read back is what it returns; -1 after all attempts
    ''' also raises the message box.
    ''' </summary>
    Public Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        PutEE = -1
        Dim retry As Integer = 1
        Do
            System.Threading.Thread.Sleep(100)
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 56, 0, Addr, Dat})
            PutEE = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If PutEE <> -1 Then Exit Do
            retry += 1
        Loop While retry <= 4
        If PutEE = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
    End Function

    Private Sub RebootNow_Click(sender As System.Object, e As System.EventArgs) Handles RebootNow.Click
        timerUpdateTimer.Enabled = False
        ' Pending input is discarded before the command is sent. CMD_Data then shows the raw
        ' traffic that NCDLib last recorded for this exchange.
        NCDComponent1.Purge()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &H21, 140, &H63})
        CMD_Data("Reboot Command", "")
        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub ShowStatus_Click(sender As System.Object, e As System.EventArgs) Handles ShowStatus.Click
        timerUpdateTimer.Enabled = False
        Dim ctlOverride As New frmOverrideController
        ctlOverride.NCDComponent1 = NCDComponent1
        ctlOverride.ShowDialog()
        ' Disposed right after the modal dialog closes, since ShowDialog does not dispose the form
        ' itself.
        ctlOverride.Dispose()
        Me.Refresh()
        timerUpdateTimer.Enabled = True
    End Sub

    '----- Tx/Rx Path Information
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String)
        ' Only the description text depends on UsingAPI. The transmit and receive strings come
        ' straight from NCDLib's record of the last exchange, and Component is shown as the
        ' method.
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString()
        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/Fusion_Ixbelio_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click
        ' The button caption doubles as the toggle state. MORE grows the form to 20 pixels below
        ' GroupBox23, while LESS trims it to the bottom of lbCurrentTime. Both heights add
        ' frmBASE.OSOffset.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = lbCurrentTime.Top + lbCurrentTime.Height + frmBASE.OSOffset
        End If
    End Sub

    Private Sub lstTimerEvent_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lstTimerEvent.DoubleClick
        ' SortEvent runs after the edit dialog closes, whether it was accepted or cancelled.
        EditSelectedEvent()
        SortEvent()
    End Sub

    Private Sub EditSelectedEvent()
        ' Editing requires exactly one selected row. Zero or several rows both show the prompt and
        ' leave the timer state unchanged.
        If Me.lstTimerEvent.SelectedIndices.Count <> 1 Then
            MsgBox("Please Select a Ixbelio Event to Edit.")
            Exit Sub
        End If

        timerUpdateTimer.Enabled = False

        Dim _frmEditEvent As New frmIxbelioIIB_fusion_EDIT_EVENT
        Dim index As Integer = Me.lstTimerEvent.SelectedIndices(0)
        Dim fd As ConfigurationUtility.FrameData = Me.timerEvents.GetFrame(index)
        _frmEditEvent.eventData = fd
        _frmEditEvent.eventID = index
        ' Only an OK result writes the edited frame back at the same index and refreshes the page
        ' and the list. Any other result leaves timerEvents untouched.
        If _frmEditEvent.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fd = _frmEditEvent.eventData
            Me.timerEvents.SetFrame(index, fd)
            timerPage_UpdateGUIwithFrame(fd.Frame)
            FillList()
        End If

        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub SetTime_Click(sender As System.Object, e As System.EventArgs) Handles SetTime.Click
        timerUpdateTimer.Enabled = False
        ' The time dialog gets the shared connection. The timer is re-enabled once the dialog
        ' returns.
        Dim TimeChange As New frmIxbelioIIB_Fusion_EDIT_TIME
        TimeChange.NCDComponent1 = NCDComponent1
        TimeChange.ShowDialog()

        timerUpdateTimer.Enabled = True
    End Sub

    Private Sub DetailMap_Click(sender As System.Object, e As System.EventArgs) Handles DetailMap.Click
        timerUpdateTimer.Enabled = False
        ' The status map is shown modally on the shared connection and disposed once it closes.
        Dim RelayDetailMap As New frmRelayStatusMap
        RelayDetailMap.NCDComponent1 = NCDComponent1
        RelayDetailMap.ShowDialog()
        RelayDetailMap.Dispose()

        timerUpdateTimer.Enabled = True
    End Sub

#Region "Ixbelio One-Wire"

    ''' <summary>
    ''' Relay is 1-based into RelayArray and Bank must be at least 1, because RelayStat(Bank - 1) is
    ''' read. RelayStat is read in groups spaced 4 apart, up to index Bank + 23. Bit 0 to 7 selects
    ''' a single-bit mask. Example: Bank 1, Bit 2 gives mask &amp;H4, so RelayStat(12) is tested
    ''' first, and then RelayStat(0) decides on or off.
    ''' </summary>
    Public Sub EvalFinalState(ByVal Relay As Byte, ByVal Bank As Byte, ByVal Bit As Byte)

        Dim BitVal As Byte
        If Bit = 0 Then BitVal = &H1
        If Bit = 1 Then BitVal = &H2
        If Bit = 2 Then BitVal = &H4
        If Bit = 3 Then BitVal = &H8
        If Bit = 4 Then BitVal = &H10
        If Bit = 5 Then BitVal = &H20
        If Bit = 6 Then BitVal = &H40
        If Bit = 7 Then BitVal = &H80

        ' When the Bank + 11 bit is set, the ProXR colours win outright, and the Bank - 1 bit
        ' picks on or off. None of the other masks are consulted.
        If (RelayStat(Bank + 11) And BitVal) = BitVal Then
            If (RelayStat(Bank - 1) And BitVal) = BitVal Then
                RelayArray(Relay - 1).forecolor = ProXROn.ForeColor
                RelayArray(Relay - 1).backcolor = ProXROn.BackColor
                RelayArray(Relay - 1).text = "1"
            Else
                RelayArray(Relay - 1).forecolor = ProXRControlled.ForeColor
                RelayArray(Relay - 1).backcolor = ProXRControlled.BackColor
                RelayArray(Relay - 1).text = "0"
            End If
        Else
            ' When the Bank+19 and Bank+23 bits are both clear, the Bank+15 bit chooses between
            ' the Reactor and Ixbelio colours. Both set gives the AND mask colours, and exactly
            ' one set gives the OR colours.
            If ((RelayStat(Bank + 19) And BitVal) = 0) And ((RelayStat(Bank + 23) And BitVal) = 0) Then
                ' With both Bank + 19 and Bank + 23 bits clear, the Reactor state comes from the
                ' Bank + 3 bit and the Ixbelio state from the Bank + 7 bit.
                If (RelayStat(Bank + 15) And BitVal) = BitVal Then
                    If (RelayStat(Bank + 3) And BitVal) = BitVal Then
                        RelayArray(Relay - 1).forecolor = ReactorOn.ForeColor
                        RelayArray(Relay - 1).backcolor = ReactorOn.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        RelayArray(Relay - 1).forecolor = ReactorControlled.ForeColor
                        RelayArray(Relay - 1).backcolor = ReactorControlled.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                ElseIf (RelayStat(Bank + 7) And BitVal) = BitVal Then
                    RelayArray(Relay - 1).forecolor = IxbelioOn.ForeColor
                    RelayArray(Relay - 1).backcolor = IxbelioOn.BackColor
                    RelayArray(Relay - 1).text = "1"
                Else
                    RelayArray(Relay - 1).forecolor = IxbelioControlled.ForeColor
                    RelayArray(Relay - 1).backcolor = IxbelioControlled.BackColor
                    RelayArray(Relay - 1).text = "0"
                End If
            Else
                If ((RelayStat(Bank + 19) And BitVal) = BitVal) And ((RelayStat(Bank + 23) And BitVal) = BitVal) Then
                    ' In the AND case the cell shows "1" only when both the Bank + 3 and Bank + 7
                    ' bits are set. In the OR case below, either one of them is enough.
                    If ((RelayStat(Bank + 3) And BitVal) = BitVal) And ((RelayStat(Bank + 7) And BitVal) = BitVal) Then
                        RelayArray(Relay - 1).forecolor = MaskAND_On.ForeColor
                        RelayArray(Relay - 1).backcolor = MaskAND_On.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        RelayArray(Relay - 1).forecolor = MaskAND_Off.ForeColor
                        RelayArray(Relay - 1).backcolor = MaskAND_Off.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                Else
                    If ((RelayStat(Bank + 3) And BitVal) = BitVal) Or ((RelayStat(Bank + 7) And BitVal) = BitVal) Then
                        RelayArray(Relay - 1).forecolor = MaskOR_On.ForeColor
                        RelayArray(Relay - 1).backcolor = MaskOR_On.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        RelayArray(Relay - 1).forecolor = MaskOR_Off.ForeColor
                        RelayArray(Relay - 1).backcolor = MaskOR_Off.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                End If
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' The last file path is kept in config, so it is used as the default name in the save dialog.
    ''' </summary>
    Public Function GetLastUsedFilename() As String
        Return config.IxbelioFilePath
    End Function

    Public Sub SetLastUsedFilename(ByVal lastFile As String)
        ' Save is called on every update, so the path is persisted as soon as a file is chosen.
        config.IxbelioFilePath = lastFile
        config.Save()
    End Sub

End Class
