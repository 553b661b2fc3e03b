' Holds the form logic for storing timed events on a connected board and for its startup and
' shutdown. Load reads the saved settings and one stored board byte, collects the 32 relay
' controls into RelayArray in order, and can reload the last event file. Closing saves the
' settings. Events live in timerEvents as 16-byte frames. FillList draws them, drag and drop
' reorders them, and SaveTimerEvents sorts them and writes them to a file, the board, or both. A
' board write halts the device with a retrying handshake, sends a header frame and then each
' event, and resumes the device.
Imports System.Threading
Imports System.ComponentModel
Imports System.IO
Imports ConfigurationUtility
Partial Public Class frmIxbelioIIB_Fusion
    Inherits System.Windows.Forms.Form

#Region "Connection"
    Private Sub frmIxbelioII_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Disabling the update timer first keeps its ticks from running while the closing commands
        ' are exchanged with the board.
        timerUpdateTimer.Enabled = False

        If (ReSync) Then
            ' When ReSync is set, this five-byte command is sent and answered before the clock is
            ' synced to the PC. The same command is then resent with its last byte changed to
            ' zero.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H78})
            Confirm()
            CheckMode()
            Me.Refresh()
            NCDComponent1.IxbeLio.SyncTimeWithPcTime()
            ReSync = False

            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H0}) ' turn off automatic time sync 
            Confirm()
            CheckMode()
        End If

        ' The timeout is reset and the checkbox state is saved on every close, whether or not a
        ' resync ran.
        NCDComponent1.ReadTimeOut = 1000
        config.IxbeLioLoadLastSchedule = chkLoadLastSetting.Checked
        config.Save()
    End Sub

    ''' <summary>
    ''' Reverse lookup of GetChargeLevelValueByIndex. For example, 170 gives 2. Any byte outside the
    ''' seven listed values gives -1.
    ''' </summary>
    Private Function GetChargeLevelIndexByValue(v As Byte) As Integer
        GetChargeLevelIndexByValue = -1
        If v = 92 Then GetChargeLevelIndexByValue = 0
        If v = 171 Then GetChargeLevelIndexByValue = 1
        If v = 170 Then GetChargeLevelIndexByValue = 2
        If v = 169 Then GetChargeLevelIndexByValue = 3
        If v = 167 Then GetChargeLevelIndexByValue = 4
        If v = 166 Then GetChargeLevelIndexByValue = 5
        If v = 165 Then GetChargeLevelIndexByValue = 6
    End Function

    ''' <summary>
    ''' Maps a list index to its stored byte. Indexes outside 0 to 6 fall back to 92, the same byte
    ''' as index 0, so GetChargeLevelIndexByValue(GetChargeLevelValueByIndex(n)) returns 0 for those
    ''' n.
    ''' </summary>
    Private Function GetChargeLevelValueByIndex(v As Integer) As Byte
        GetChargeLevelValueByIndex = 92
        If v = 0 Then GetChargeLevelValueByIndex = 92
        If v = 1 Then GetChargeLevelValueByIndex = 171
        If v = 2 Then GetChargeLevelValueByIndex = 170
        If v = 3 Then GetChargeLevelValueByIndex = 169
        If v = 4 Then GetChargeLevelValueByIndex = 167
        If v = 5 Then GetChargeLevelValueByIndex = 166
        If v = 6 Then GetChargeLevelValueByIndex = 165
    End Function

    Private Sub frmTimerCalibration_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Config must be loaded first, because the checkbox and the optional file reload below
        ' both read it.
        config = NcdBaseConfig.Load()
        chkLoadLastSetting.Checked = config.IxbeLioLoadLastSchedule
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        Me.Text = Me.Text & " Event Module Version 3.5"

        ' A negative result disables the charge-level control. A stored byte not in the lookup
        ' table gives SelectedIndex -1.
        Dim x As Integer = GetEE(143)

        If x > -1 Then
            ChargeLevel.SelectedIndex = GetChargeLevelIndexByValue(x)
        Else
            ChargeLevel.Enabled = False
        End If
        CheckMode()
        ' Order matters: RelayArray index 0 is Relay1 and index 31 is Relay32.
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

        If config.IxbeLioLoadLastSchedule Then
            LoadTimerEvents(config.IxbelioFilePath)
        End If

        ' The update timer starts only after the controls, relays and events are in place.
        timerUpdateTimer.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads a single reply byte from the board and returns it, or -1 when the read gives Nothing.
    ''' The return type is undeclared, so the value comes back as an Object.
    ''' </summary>
    Public Function Confirm()
        Dim intResponse As Integer = -1
        Dim byteArray() As Byte
        byteArray = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 1)
        If Not byteArray Is Nothing Then intResponse = byteArray(0)
        Return intResponse
    End Function

    Private Sub TimeCalSlider_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles TimeCalSlider.Scroll

        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
    End Sub

    ''' <summary>
    ''' Mirrors the Scroll handler, so that value changes not made by scrolling also update the text
    ''' box and group caption.
    ''' </summary>
    Private Sub TimeCalSlider_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TimeCalSlider.ValueChanged
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."

    End Sub

    Private Sub CancelTest_Click(sender As System.Object, e As System.EventArgs) Handles CancelTest.Click
        CancelTestClick = True
    End Sub
#End Region

#Region "Time Event"

    Private Sub timerPage_DebugFrame(ByRef frame() As Byte)
        If frame.Length <> 16 Then Return
    End Sub

    ''' <summary>
    ''' Sets bit _pos when value is True and clears it when False. All other bits are kept.
    ''' </summary>
    Private Function timerPage_SetBit(ByVal _byte As Byte, ByVal _pos As Byte, ByVal value As Boolean) As Byte
        Dim tmp As Byte = _byte
        If value Then
            tmp = ConfigurationUtility.NCDLib.Math.SetBit(tmp, _pos, 1)
        Else
            tmp = ConfigurationUtility.NCDLib.Math.SetBit(tmp, _pos, 0)
        End If

        Return tmp
    End Function

    ''' <summary>
    ''' Any nonzero result from GetBit counts as True.
    ''' </summary>
    Private Function timerPage_GetBit(ByVal _byte As Byte, ByVal _pos As Byte) As Boolean
        Dim ret As Byte = ConfigurationUtility.NCDLib.Math.GetBit(_byte, _pos)
        If ret Then
            timerPage_GetBit = True
        Else
            timerPage_GetBit = False
        End If
    End Function

    Private Sub FillList()
        ' The index of the first visible row is recorded before clearing, so the scroll position
        ' can be restored after the rebuild.
        Dim topItemIndex As Integer = -1

        If lstTimerEvent.Items.Count > 0 Then
            topItemIndex = lstTimerEvent.TopItem.Index
        End If

        lstTimerEvent.Items.Clear()

        For i As Integer = 0 To timerEvents.Count - 1
            Dim timerEvent As FrameData = timerEvents.GetFrame(i)
            ' A star marks frames whose first byte has bit 0 set. For example, the seventh such
            ' frame shows as "* 0007 " followed by its description.
            Dim status = timerPage_GetBit(timerEvent.Frame(0), 0)
            Dim starText As String = " "
            If status = True Then
                starText = "*"
            End If
            lstTimerEvent.Items.Add(String.Format("{2} {0:D4} {1}", i + 1, timerEvent.Description, starText))
        Next
        If lstTimerEvent.Items.Count = 0 Then
            RefreshTimerPageControls()
            Return
        End If
        If topItemIndex > -1 And lstTimerEvent.Items.Count > 0 Then
            ' If the list shrank, the saved top row is clamped to the last item. For example, a
            ' saved top of 12 with 10 items becomes 9.
            If topItemIndex >= lstTimerEvent.Items.Count Then topItemIndex = lstTimerEvent.Items.Count - 1
            lstTimerEvent.TopItem = lstTimerEvent.Items.Item(topItemIndex)
        End If
        RefreshTimerPageControls()
    End Sub

    Private Sub btnTimerLoad_Click(sender As System.Object, e As System.EventArgs) Handles btnTimerImport.Click
        ' The dialog starts at the last used file, and the chosen name is stored before loading so
        ' later saves default to it.
        OpenFileDialog1.FileName = GetLastUsedFilename()


        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            SetLastUsedFilename(OpenFileDialog1.FileName)
            LoadTimerEvents(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub SaveTimerEvents()
        Dim resultDialog As DialogResult
        ' Cancelling here aborts before any sorting. Choosing OK sorts timerEvents in place even
        ' if nothing is saved afterwards.
        If MessageBox.Show("All Timer Events will be Sorted in Chronological order", "Sort", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.Cancel Then Return
        SortEvent()
        resultDialog = MessageBox.Show("Do you want save events to file?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If resultDialog = Windows.Forms.DialogResult.Yes Then
            ' The save goes to the last used filename with no file dialog.
            Dim fileName As String = GetLastUsedFilename()

            SaveTimeEventsToFile(fileName)
        End If

        ' Cancel on the file question skips the board question. No still goes on to ask it.
        If resultDialog = Windows.Forms.DialogResult.Cancel Then Return
        resultDialog = MessageBox.Show("Do you want save events to board?", "Save", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If resultDialog = Windows.Forms.DialogResult.Yes Then
            SaveTimeEventsToChip()
        End If
    End Sub

    Private Function ResumeTimerDevice() As Boolean
        ' Pending input is purged first, so the byte read next is the reply to this command.
        NCDComponent1.Purge()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {65, 246, 1})
        Dim response As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Dim tries As Integer = 0

        ' The command is resent up to five more times, 200 ms apart, so at most six attempts are
        ' made. Success means the reply byte equals the command's last byte, 1.
        While (response <> 1) And (tries < 5)
            Thread.Sleep(200)
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {65, 246, 1})
            tries = tries + 1
            response = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        End While

        Return response = 1
    End Function

    ''' <summary>
    ''' Same handshake as ResumeTimerDevice but without the purge. Success here requires a reply of
    ''' 0.
    ''' </summary>
    Private Function HaltTimerDevice() As Boolean
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {65, 246, 0})
        Dim response As Integer = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Dim tries As Integer = 0

        While (response <> 0) And (tries < 5)
            Thread.Sleep(200)
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {65, 246, 0})
            tries = tries + 1
            response = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        End While

        Return response = 0
    End Function

    Private Sub SaveTimeEventsToChip()
        Dim address As Integer
        Dim checkSum As Integer
        Dim count As Integer
        Dim i As Integer
        Dim j As Integer
        Dim response As Integer

        ' Nothing is written unless the halt handshake succeeds.
        If Not HaltTimerDevice() Then
            MessageBox.Show("Fail to connect to Device!")
            Return
        Else

        End If

        SaveBar.Visible = True
        SaveBar.Minimum = 0
        SaveBar.Maximum = timerEvents.Count
        SaveBar.Value = 0

        count = timerEvents.Count


        ' The header frame goes to address 0. It holds the event count in bytes 0 and 1 and &H40
        ' in byte 7, with every other byte zero.
        Dim comment As Byte() = New Byte() {ConfigurationUtility.NCDLib.Math.GetLSB(timerEvents.Count), ConfigurationUtility.NCDLib.Math.GetMSB(timerEvents.Count), 0, 0, 0, 0, 0, &H40, 0, 0, 0, 0, 0, 0, 0, 0}
        ' Because all other header bytes are zero, this equals the 8-bit sum of all 16 header
        ' bytes. For example, a sum of 300 becomes 300 And 255 = 44.
        Dim tmp As Short = (Int(comment(0)) + Int(comment(1)) + Int(comment(7)))
        checkSum = tmp And &HFF

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, {0, 4, 0, 0, comment(0), comment(1), comment(2), comment(3), comment(4), comment(5), comment(6), comment(7), comment(8), _
                                                    comment(9), comment(10), comment(11), comment(12), comment(13), comment(14), comment(15), checkSum})

        ' An empty collection skips this loop and leaves only the header with count 0. EraseEvents
        ' relies on this.
        For i = 0 To timerEvents.Count - 1
            Dim timerEvent As FrameData = timerEvents.frames(i)
            checkSum = 0
            ' Each frame's checksum is the sum of its 16 bytes masked to the low 8 bits, sent
            ' after the data.
            For j = 0 To 15
                checkSum = checkSum + timerEvent.Frame(j)
            Next
            checkSum = checkSum And &HFF

            ' Events take addresses 1 to n because address 0 is the header.
            address = i + 1
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, {0, 4, ConfigurationUtility.NCDLib.Math.GetLSB(address), ConfigurationUtility.NCDLib.Math.GetMSB(address), _
                timerEvent.Frame(0), timerEvent.Frame(1), timerEvent.Frame(2), timerEvent.Frame(3), timerEvent.Frame(4), timerEvent.Frame(5), timerEvent.Frame(6), _
                    timerEvent.Frame(7), timerEvent.Frame(8), timerEvent.Frame(9), timerEvent.Frame(10), timerEvent.Frame(11), timerEvent.Frame(12), timerEvent.Frame(13), timerEvent.Frame(14), timerEvent.Frame(15), checkSum})

            ' The bar's maximum is the event count, but the value set here ends at count - 1.
            SaveBar.Value = i
            SaveBar.Refresh()

            timerPage_DebugFrame(timerEvent.Frame)
        Next

        ResumeTimerDevice()

        ' After resuming, a further two-byte command is sent and its one-byte reply is read into
        ' response.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {65, 248})
        response = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        ' An extra four-byte command is sent only when CheckBoxReboot is checked.
        If CheckBoxReboot.Checked = True Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H63})
        End If
        SaveBar.Visible = False
    End Sub

    ''' <summary>Writes an empty event list to the controller.</summary>
    Private Sub EraseEvents_Click(sender As Object, e As EventArgs) Handles EraseEvents.Click
        If MsgBox("Are you sure you want to erase all events in the controller?", MsgBoxStyle.YesNoCancel, "Erase Events") <> MsgBoxResult.Yes Then Exit Sub
        ' The current list is swapped for an empty one only for the write and then restored, so
        ' the editor keeps its events after the board is erased.
        Dim Events As FrameDataCollection = timerEvents
        timerEvents = New FrameDataCollection
        SaveTimeEventsToChip()
        timerEvents = Events
    End Sub

    Private Sub SaveTimeEventsToFile(filename As String)
        ' Repaints the form before a possibly slow save.
        Me.Refresh()
        timerEvents.Save(filename)
    End Sub

    Private Sub lstTimerEvent_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles lstTimerEvent.DragDrop
        Dim p As Point = New Point(e.X, e.Y)
        ' Drop coordinates arrive in screen space and must be converted before hit-testing items.
        p = lstTimerEvent.PointToClient(p)
        Dim _test As ListViewItem = lstTimerEvent.GetItemAt(p.X, p.Y)

        If _test Is Nothing Then
            e.Effect = System.Windows.Forms.DragDropEffects.None
            Return
        End If

        Dim _to As Integer = _test.Index
        ' The dragged item is taken to be the first selected one.
        Dim _from As Integer = lstTimerEvent.SelectedIndices(0)

        lstTimerEvent.SelectedItems.Clear()

        Dim f As FrameData = timerEvents.GetFrame(_from)
        ' Moving down inserts before deleting, so _to still indexes the target. If Insert places f
        ' at _to, removing the original shifts f to _to - 1. For example, from 0 to 2 in [A,B,C,D]
        ' gives [B,A,C,D], with A at 1.
        If _to > _from Then
            timerEvents.Insert(_to, f)
            timerEvents.DeleteFrame(_from)
            _to = _to - 1
        ElseIf _to < _from Then
            timerEvents.DeleteFrame(_from)
            timerEvents.Insert(_to, f)
        End If
        ' The list is rebuilt from timerEvents and the moved item is reselected and scrolled into
        ' view.
        FillList()
        lstTimerEvent.Items(_to).Selected = True
        lstTimerEvent.Items(_to).EnsureVisible()

        RefreshTimerPageControls()

        Return
    End Sub

    Private Sub lstTimerEvent_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles lstTimerEvent.DragEnter

    End Sub

#End Region

End Class
