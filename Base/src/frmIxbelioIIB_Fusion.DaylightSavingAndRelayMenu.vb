Imports System.Threading

Partial Public Class frmIxbelioIIB_Fusion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one FrameData and inserts tempData 43 times at the head of timerEvents. Between
    ''' inserts it rewrites the description and bytes 2, 3, 4 and 9. It then refills the list view,
    ''' selects its last row and shows the new count. Nothing checks for DST events already present,
    ''' so a second click adds another 43, giving 86 in the list, and the clear handler removes all
    ''' of them together.
    ''' </summary>
    Private Sub AddDaylightSavingsTimeEvents_Click(sender As System.Object, e As System.EventArgs) Handles AddDaylightSavingsTimeEvents.Click
        ' This handler inserts 43 events, so a list holding at most 956 entries ends with at most
        ' 999 (956 + 43); a longer list gets nothing.
        If (timerEvents.Count > 956) Then
            ' Returning here leaves timerEvents, the list view and the counter untouched and shows
            ' no message, so a click on a list of 957 or more events seems to do nothing.
            Return
        End If

        Dim loc As Integer
        Dim tempData As ConfigurationUtility.FrameData
        tempData = New ConfigurationUtility.FrameData()
        ' Init runs before any byte is written, so every byte this handler never sets, such as 7
        ' and 8, keeps whatever Init leaves in it for all 43 events.
        tempData.Init()

        ' These four bytes are set once and shared by every DST event, because the steps below
        ' change only bytes 2, 3, 4 and 9.
        tempData.Frame(0) = 255
        tempData.Frame(1) = 32
        tempData.Frame(5) = 1
        tempData.Frame(6) = 2

        ' Within each year the two events share the byte 2 value. Byte 3 is 17 for every Fall
        ' event and 3 for every Spring event, and byte 4 is set for each event on its own, so all
        ' three are written again before every insert.
        tempData.Description = "DST Event 2030 Fall"
        tempData.Frame(2) = 48
        tempData.Frame(3) = 17
        tempData.Frame(4) = 3

        ' Byte 9 tags the event as Fall (9) or Spring (8); the clear handler finds DST events by
        ' these two values alone.
        tempData.Frame(9) = DST_BACKWARD
        ' Every insert goes to index 0 and the years are added newest first, so the block ends in
        ' ascending order with the oldest DST event at the top, ahead of all existing events.
        timerEvents.Insert(0, tempData)
        ' Between the Fall and Spring event of one year only the description and bytes 3, 4 and 9
        ' actually change value; byte 2 is written again with the same number.
        tempData.Description = "DST Event 2030 Spring"
        tempData.Frame(2) = 48
        tempData.Frame(3) = 3
        tempData.Frame(4) = 16

        tempData.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2029 Fall"
        tempData.Frame(2) = 41
        tempData.Frame(3) = 17
        tempData.Frame(4) = 4

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)
        tempData.Description = "DST Event 2029 Spring"
        tempData.Frame(2) = 41
        tempData.Frame(3) = 3
        tempData.Frame(4) = 17

        tempData.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, tempData)


        tempData.Description = "DST Event 2028 Fall"
        tempData.Frame(2) = 40
        tempData.Frame(3) = 17
        tempData.Frame(4) = 5

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)
        tempData.Description = "DST Event 2028 Spring"
        tempData.Frame(2) = 40
        tempData.Frame(3) = 3
        tempData.Frame(4) = 18
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2027 Fall"
        tempData.Frame(2) = 39
        tempData.Frame(3) = 17
        tempData.Frame(4) = 7

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)
        tempData.Description = "DST Event 2027 Spring"
        tempData.Frame(2) = 39
        tempData.Frame(3) = 3
        tempData.Frame(4) = 20
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2026 Fall"
        tempData.Frame(2) = 38
        tempData.Frame(3) = 17
        tempData.Frame(4) = 1

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)
        tempData.Description = "DST Event 2026 Spring"
        tempData.Frame(2) = 38
        tempData.Frame(3) = 3
        tempData.Frame(4) = 8
        tempData.Frame(9) = DST_FORWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2025 Fall"
        tempData.Frame(2) = 37
        tempData.Frame(3) = 17
        tempData.Frame(4) = 2

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2025 Spring"
        tempData.Frame(2) = 37
        tempData.Frame(3) = 3
        tempData.Frame(4) = 9
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2024 Fall"
        tempData.Frame(2) = 36
        tempData.Frame(3) = 17
        tempData.Frame(4) = 3

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2024 Spring"
        tempData.Frame(2) = 36
        tempData.Frame(3) = 3
        tempData.Frame(4) = 16
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2023 Fall"
        tempData.Frame(2) = 35
        tempData.Frame(3) = 17
        tempData.Frame(4) = 5

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2023 Spring"
        tempData.Frame(2) = 35
        tempData.Frame(3) = 3
        tempData.Frame(4) = 18
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2022 Fall"
        tempData.Frame(2) = 34
        tempData.Frame(3) = 17
        tempData.Frame(4) = 6

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2022 Spring"
        tempData.Frame(2) = 34
        tempData.Frame(3) = 3
        tempData.Frame(4) = 19
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2021 Fall"
        tempData.Frame(2) = 33
        tempData.Frame(3) = 17
        tempData.Frame(4) = 7

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2021 Spring"
        tempData.Frame(2) = 33
        tempData.Frame(3) = 3
        tempData.Frame(4) = 20
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2020 Fall"
        tempData.Frame(2) = 32
        tempData.Frame(3) = 17
        tempData.Frame(4) = 1

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2020 Spring"
        tempData.Frame(2) = 32
        tempData.Frame(3) = 3
        tempData.Frame(4) = 8
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        ' Byte 2 does not drop by one every year: it runs 48, 41, 40 and on down to 32 for 2030
        ' through 2020, then 25 for 2019 down to 16 for 2010, and 9 for 2009. Each value must be
        ' taken from its own year's block rather than worked out from a neighbour.
        tempData.Description = "DST Event 2019 Fall"
        tempData.Frame(2) = 25
        tempData.Frame(3) = 17
        tempData.Frame(4) = 3

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2019 Spring"
        tempData.Frame(2) = 25
        tempData.Frame(3) = 3
        tempData.Frame(4) = 16
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2018 Fall"
        tempData.Frame(2) = 24
        tempData.Frame(3) = 17
        tempData.Frame(4) = 4

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2018 Spring"
        tempData.Frame(2) = 24
        tempData.Frame(3) = 3
        tempData.Frame(4) = 17
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2017 Fall"
        tempData.Frame(2) = 23
        tempData.Frame(3) = 17
        tempData.Frame(4) = 5

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2017 Spring"
        tempData.Frame(2) = 23
        tempData.Frame(3) = 3
        tempData.Frame(4) = 18
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2016 Fall"
        tempData.Frame(2) = 22
        tempData.Frame(3) = 17
        tempData.Frame(4) = 6

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2016 Spring"
        tempData.Frame(2) = 22
        tempData.Frame(3) = 3
        tempData.Frame(4) = 19
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2015 Fall"
        tempData.Frame(2) = 21
        tempData.Frame(3) = 17
        tempData.Frame(4) = 1

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2015 Spring"
        tempData.Frame(2) = 21
        tempData.Frame(3) = 3
        tempData.Frame(4) = 8
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2014 Fall"
        tempData.Frame(2) = 20
        tempData.Frame(3) = 17
        tempData.Frame(4) = 2

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2014 Spring"
        tempData.Frame(2) = 20
        tempData.Frame(3) = 3
        tempData.Frame(4) = 9
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2013 Fall"
        tempData.Frame(2) = 19
        tempData.Frame(3) = 17
        tempData.Frame(4) = 3

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2013 Spring"
        tempData.Frame(2) = 19
        tempData.Frame(3) = 3
        tempData.Frame(4) = 16
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2012 Fall"
        tempData.Frame(2) = 18
        tempData.Frame(3) = 17
        tempData.Frame(4) = 4

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2012 Spring"
        tempData.Frame(2) = 18
        tempData.Frame(3) = 3
        tempData.Frame(4) = 17
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2011 Fall"
        tempData.Frame(2) = 17
        tempData.Frame(3) = 17
        tempData.Frame(4) = 6

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2011 Spring"
        tempData.Frame(2) = 17
        tempData.Frame(3) = 3
        tempData.Frame(4) = 19
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2010 Fall"
        tempData.Frame(2) = 16
        tempData.Frame(3) = 17
        tempData.Frame(4) = 7

        tempData.Frame(9) = DST_BACKWARD
        timerEvents.Insert(0, tempData)

        tempData.Description = "DST Event 2010 Spring"
        tempData.Frame(2) = 16
        tempData.Frame(3) = 3
        tempData.Frame(4) = 20
        tempData.Frame(9) = DST_FORWARD

        timerEvents.Insert(0, tempData)


        ' Only a Fall event is added for 2009, which is what makes the total odd: 21 years from
        ' 2010 to 2030 with two events each give 42, and this one gives 43.
        tempData.Description = "DST Event 2009 Fall"
        tempData.Frame(2) = 9
        tempData.Frame(3) = 17
        tempData.Frame(4) = 1

        tempData.Frame(9) = DST_BACKWARD
        ' Being inserted last, the 2009 Fall event ends at index 0, followed by 2010 Spring, 2010
        ' Fall, 2011 Spring and so on up to 2030 Fall at index 42, then the events that were there
        ' before the click.
        timerEvents.Insert(0, tempData)

        ' FillList must add one row per frame, because the row index below is taken from
        ' timerEvents.Count.
        FillList()
        ' The last row is the last event already in the list before the DST events were added, or
        ' the newest DST event if the list was empty.
        loc = timerEvents.Count - 1

        ' Clearing the selection first leaves the last row as the only selected item, whatever was
        ' selected before the click.
        lstTimerEvent.SelectedItems.Clear()
        lstTimerEvent.Items(loc).Selected = True
        ' EnsureVisible scrolls the list view to that same index, so the row just selected is on
        ' screen even in a long list.
        lstTimerEvent.EnsureVisible(loc)


        Dim tempData2 As ConfigurationUtility.FrameData
        tempData2 = timerEvents.GetFrame(loc)

        ' The text uses the list view's row count after the refill; for a list that was empty
        ' before the click it reads 43 Events in List.
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
    End Sub

    Private Sub ClearDaylightSavingsTimeEvents_Click(sender As System.Object, e As System.EventArgs) Handles ClearDaylightSavingsTimeEvents.Click
        Dim evt As Integer
        ' Walking backwards means each DeleteFrame shifts only rows already visited, so no event
        ' is skipped.
        For loc As Integer = timerEvents.Count - 1 To 0 Step -1
            ' Only byte 9 decides; the description and the other bytes are not looked at, so a DST
            ' event whose description was changed is still removed.
            evt = timerEvents.GetFrame(loc).Frame(9)
            ' Any event whose byte 9 is 8 or 9 is removed, whether the add handler made it or not.
            If (evt = DST_BACKWARD Or evt = DST_FORWARD) Then
                timerEvents.DeleteFrame(loc)
            End If
        Next loc

        ' The list view is not touched inside the loop, so its rows still show deleted events
        ' until this single refill, and the counter is read only after it.
        FillList()
        labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
    End Sub

    Private Sub SortEvents_Click(sender As System.Object, e As System.EventArgs) Handles SortEvents.Click
        ' SortEvent does all the work; this handler itself neither refills the list view nor
        ' updates the event counter.
        SortEvent()
    End Sub

    ''' <summary>
    ''' Double-click does the same as a single click.
    ''' </summary>
    Private Sub lbCurrentTime_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lbCurrentTime.DoubleClick
        ' Red marks the clock as being edited; the update timer stays off while the modal editor
        ' is open, and both are restored once ShowDialog returns.
        lbCurrentTime.BackColor = Color.Red
        timerUpdateTimer.Enabled = False
        ' A new editor is created on every click and given this form's NCDComponent1, so it works
        ' through the same instance as this form.
        Dim frmIxbelioIIB_Fusion_EDIT_TIME As frmIxbelioIIB_Fusion_EDIT_TIME = New frmIxbelioIIB_Fusion_EDIT_TIME()
        frmIxbelioIIB_Fusion_EDIT_TIME.NCDComponent1 = Me.NCDComponent1
        ' ShowDialog blocks until the editor closes, which is why the two restoring lines below
        ' run only afterwards.
        frmIxbelioIIB_Fusion_EDIT_TIME.ShowDialog()
        timerUpdateTimer.Enabled = True
        lbCurrentTime.BackColor = Color.WhiteSmoke
    End Sub

    ''' <summary>
    ''' Identical to the double-click handler, so a change to how the clock is edited has to be made
    ''' in both.
    ''' </summary>
    Private Sub lbCurrentTime_Click(sender As System.Object, e As System.EventArgs) Handles lbCurrentTime.Click
        lbCurrentTime.BackColor = Color.Red
        timerUpdateTimer.Enabled = False
        Dim frmIxbelioIIB_Fusion_EDIT_TIME As frmIxbelioIIB_Fusion_EDIT_TIME = New frmIxbelioIIB_Fusion_EDIT_TIME()
        frmIxbelioIIB_Fusion_EDIT_TIME.NCDComponent1 = Me.NCDComponent1
        frmIxbelioIIB_Fusion_EDIT_TIME.ShowDialog()
        timerUpdateTimer.Enabled = True
        lbCurrentTime.BackColor = Color.WhiteSmoke
    End Sub


    ''' <summary>
    ''' Both branches set the visibility of the same seven controls, so they are always shown or
    ''' hidden together.
    ''' </summary>
    Private Sub UI_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UI.SelectedIndexChanged
        ' Index 0 hides the advanced controls and forces both check boxes on, so hidden options
        ' never stay unchecked; other indexes show the controls without changing their checked
        ' state.
        If (UI.SelectedIndex = 0) Then
            btnMoveDown2.Visible = False
            btnMoveUp2.Visible = False
            chkLoadLastSetting.Visible = False
            CheckBoxReboot.Visible = False
            chkLoadLastSetting.Checked = True
            CheckBoxReboot.Checked = True
            btnMidnightBackupBuffer.Visible = False
            btnTimeCompensation.Visible = False
            RebootNow.Visible = False
        Else
            ' Because this branch changes only visibility, after a visit to index 0 both check
            ' boxes come back checked until the user clears them.
            btnMoveDown2.Visible = True
            btnMoveUp2.Visible = True
            chkLoadLastSetting.Visible = True
            CheckBoxReboot.Visible = True
            btnMidnightBackupBuffer.Visible = True
            btnTimeCompensation.Visible = True
            RebootNow.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Any exception from Process.Start is swallowed, so a link that fails to open gives the user
    ''' no message.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub


    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

        ' The address is fixed, and LinkTo hides any error, so if it cannot be opened the click
        ' has no visible effect.
        LinkTo("http://assets.example/QSG/Fusion_Ixbelio_Quick_Start_Guide.pdf")

    End Sub

    ''' <summary>
    ''' Works out a bank number and a 0-based position within that bank from the relay number in the
    ''' source control's Tag, then sends one three-byte command and closes GiveControl. The four
    ''' items that follow repeat the same arithmetic and differ only in the second-byte base and an
    ''' optional fourth byte.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToIxbelioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveControlOfThisRelayToIxbelioToolStripMenuItem.Click
        Dim RelayIndex As Byte
        Dim HubIndex As Byte
        Dim LeftSideOfRelay As Byte
        Dim A As Byte

        ' item.Owner is taken as a ContextMenuStrip and its SourceControl as the control the menu
        ' was opened on, so the item must sit directly on a ContextMenuStrip rather than in a
        ' submenu.
        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim owner As ContextMenuStrip = item.Owner

        ' The control that opened the menu must carry its relay number in Tag, 1 or higher; with 0
        ' the loop never runs and HubIndex would go below zero at the subtraction.
        LeftSideOfRelay = owner.SourceControl.Tag

        HubIndex = 0

        ' Both counters start at 0 so that tag 1 leaves the loop with RelayIndex 1 and HubIndex 1,
        ' which the subtraction turns into bank 1, position 0.
        RelayIndex = 0

        ' RelayIndex counts banks of eight and ends as 1 to 4 for tags 1 to 32; HubIndex cycles 1
        ' to 8 and after the subtraction gives the 0-based position in the bank. For example, tag
        ' 10 gives bank 2 and position 1, and tag 8 gives bank 1 and position 7.
        For A = 1 To LeftSideOfRelay
            ' A equal to 1, 9, 17 and 25 marks the first relay of each bank of eight, so
            ' RelayIndex rises once for each bank reached.
            If (A = 1) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 9) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 17) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 25) Then
                RelayIndex = RelayIndex + 1
            End If

            ' After A steps HubIndex equals ((A - 1) mod 8) + 1. For tag 16 it wraps from 9 back
            ' to 1 and ends at 8, which the subtraction makes position 7 of bank 2.
            HubIndex = HubIndex + 1
            If (HubIndex = 9) Then
                HubIndex = 1
            End If

        Next A

        ' Tags above 32 keep RelayIndex at 4 while the position keeps cycling, so tag 33 sends the
        ' same bytes as tag 25.
        HubIndex = HubIndex - 1

        ' Second byte 100 to 107 is the position for this mode and the third byte is the bank;
        ' unlike the all-relay handlers, no reply byte is read.
        ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 100 + HubIndex, RelayIndex})
        ' There is no Try around the write, so if WriteBytesAPI throws, GiveControl is not closed.
        GiveControl.Close()

    End Sub

    ''' <summary>
    ''' Same tag-to-bank arithmetic as the Ixbelio item above; only the command bytes differ. For
    ''' example, tag 10 sends 40 hex, 109 and 2.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToProXRToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveControlOfThisRelayToProXRToolStripMenuItem.Click
        Dim RelayIndex As Byte
        Dim HubIndex As Byte
        Dim LeftSideOfRelay As Byte
        Dim A As Byte

        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim owner As ContextMenuStrip = item.Owner

        ' Tag is converted to Byte at run time, so a Tag that cannot be converted to a value from
        ' 0 to 255 raises an exception here before anything is sent.
        LeftSideOfRelay = owner.SourceControl.Tag

        HubIndex = 0

        RelayIndex = 0

        For A = 1 To LeftSideOfRelay
            If (A = 1) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 9) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 17) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 25) Then
                RelayIndex = RelayIndex + 1
            End If

            HubIndex = HubIndex + 1
            If (HubIndex = 9) Then
                HubIndex = 1
            End If

        Next A

        ' The subtraction is what turns HubIndex from the range 1 to 8 into the offset 0 to 7 that
        ' is added to 108.
        HubIndex = HubIndex - 1

        ' The ProXR form uses second bytes 108 to 115 with no fourth byte; the reactor and logic
        ' variants send the same three bytes plus a mode byte.
        ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 108 + HubIndex, RelayIndex})
        GiveControl.Close()

    End Sub

    ''' <summary>
    ''' The second and third bytes are the same as for the ProXR item, followed here by mode byte 1.
    ''' Tag 8, for example, gives 115 and bank 1.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToReactorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveControlOfThisRelayToReactorToolStripMenuItem.Click
        Dim RelayIndex As Byte
        Dim HubIndex As Byte
        Dim LeftSideOfRelay As Byte
        Dim A As Byte

        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim owner As ContextMenuStrip = item.Owner

        LeftSideOfRelay = owner.SourceControl.Tag

        HubIndex = 0

        RelayIndex = 0

        For A = 1 To LeftSideOfRelay
            If (A = 1) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 9) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 17) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 25) Then
                RelayIndex = RelayIndex + 1
            End If

            HubIndex = HubIndex + 1
            If (HubIndex = 9) Then
                HubIndex = 1
            End If

        Next A

        HubIndex = HubIndex - 1

        ' Mode byte 1 is sent for the reactor hand-over.
        ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 108 + HubIndex, RelayIndex, 1})
        GiveControl.Close()

    End Sub


    ''' <summary>
    ''' Same bank and position bytes as the ProXR and reactor items, followed by mode byte 2; for
    ''' tag 32 that is 40 hex, 115, 4, 2.
    ''' </summary>
    Private Sub IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Click
        Dim RelayIndex As Byte
        Dim HubIndex As Byte
        Dim LeftSideOfRelay As Byte
        Dim A As Byte

        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim owner As ContextMenuStrip = item.Owner

        LeftSideOfRelay = owner.SourceControl.Tag

        HubIndex = 0

        RelayIndex = 0

        For A = 1 To LeftSideOfRelay
            If (A = 1) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 9) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 17) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 25) Then
                RelayIndex = RelayIndex + 1
            End If

            HubIndex = HubIndex + 1
            If (HubIndex = 9) Then
                HubIndex = 1
            End If

        Next A

        HubIndex = HubIndex - 1

        ' Mode byte 2 is sent for the AND combination.
        ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 108 + HubIndex, RelayIndex, 2})
        GiveControl.Close()


    End Sub


    ''' <summary>
    ''' Identical to the AND item except for mode byte 3, so tag 1 sends 40 hex, 108, 1, 3.
    ''' </summary>
    Private Sub IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Click
        Dim RelayIndex As Byte
        Dim HubIndex As Byte
        Dim LeftSideOfRelay As Byte
        Dim A As Byte

        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim owner As ContextMenuStrip = item.Owner

        LeftSideOfRelay = owner.SourceControl.Tag

        HubIndex = 0

        RelayIndex = 0

        For A = 1 To LeftSideOfRelay
            If (A = 1) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 9) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 17) Then
                RelayIndex = RelayIndex + 1
            End If

            If (A = 25) Then
                RelayIndex = RelayIndex + 1
            End If

            HubIndex = HubIndex + 1
            If (HubIndex = 9) Then
                HubIndex = 1
            End If

        Next A

        HubIndex = HubIndex - 1

        ' Mode byte 3 is sent for the OR combination.
        ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 108 + HubIndex, RelayIndex, 3})
        GiveControl.Close()


    End Sub

    ''' <summary>
    ''' Walks all 32 relays, banks 1 to 4 and positions 0 to 7, sending for each the three bytes the
    ''' single-relay ProXR item would send, while the progress bar shows how far it has got. For
    ''' example, bank 3, position 5 sends 40 hex, 113 and 3 and sets the bar to 21.
    ''' </summary>
    Private Sub GiveAllRelaysToProXRToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveAllRelaysToProXRToolStripMenuItem.Click
        ' Nothing here is inside a Try, so if a write or read throws partway, the update timer
        ' stays off and the progress bar stays visible at its last value.
        ProgressBar1.Visible = True
        ' The update timer is off for all 32 commands and only turned back on after the last one.
        timerUpdateTimer.Enabled = False

        Dim HubIndex As Byte
        Dim Response As Integer
        Dim RelayIndex As Byte = 0
        HubIndex = 0

        RelayIndex = 0
        ' Here the loop named HubIndex supplies the bank (third byte) and RelayIndex the position
        ' added to 108, matching the layout of the single-relay commands.
        For HubIndex = 1 To 4
            ' The inner loop covers all eight positions of a bank before the outer loop moves on,
            ' so the commands go out in the same order as tags 1 to 32 in the single-relay items.
            For RelayIndex = 0 To 7
                ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 108 + RelayIndex, HubIndex})
                ' One reply byte is read after each command before the next is sent; its value is
                ' not checked.
                Response = ConfigurationUtility.NCDLib.ReadByteAPI(Me.NCDComponent1, Me.UsingAPI)
                ' The progress value runs from 0 (bank 1, position 0) to 31 (4 × 8 + 7 − 8), so
                ' ProgressBar1.Maximum must be at least 31.
                ProgressBar1.Value = HubIndex * 8 + RelayIndex - 8
            Next
        Next

        timerUpdateTimer.Enabled = True
        ProgressBar1.Visible = False
        ' The value is reset after hiding the bar so the next sweep starts from an empty bar.
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' The bank and position bytes match those of the single-relay reactor item, so every relay
    ''' gets the command that item sends for one relay.
    ''' </summary>
    Private Sub GiveAllRelaysToReactorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveAllRelaysToReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        timerUpdateTimer.Enabled = False

        Dim HubIndex As Byte
        Dim Response As Integer
        Dim RelayIndex As Byte = 0
        HubIndex = 0

        RelayIndex = 0
        For HubIndex = 1 To 4
            For RelayIndex = 0 To 7
                ' Same sweep as the ProXR hand-over, with mode byte 1 added.
                ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 108 + RelayIndex, HubIndex, 1})
                Response = ConfigurationUtility.NCDLib.ReadByteAPI(Me.NCDComponent1, Me.UsingAPI)
                ProgressBar1.Value = HubIndex * 8 + RelayIndex - 8
            Next
        Next

        timerUpdateTimer.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Sends every relay the same bytes the single-relay Ixbelio item sends, from 40 hex, 100, 1
    ''' for the first relay to 40 hex, 107, 4 for the last.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveAllRelaysToIxbelioToolStripMenuItem.Click
        ProgressBar1.Visible = True
        timerUpdateTimer.Enabled = False

        Dim HubIndex As Byte
        Dim Response As Integer
        Dim RelayIndex As Byte = 0
        HubIndex = 0

        RelayIndex = 0
        For HubIndex = 1 To 4
            For RelayIndex = 0 To 7
                ' Ixbelio uses base 100 rather than 108, and sends no mode byte.
                ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 100 + RelayIndex, HubIndex})
                Response = ConfigurationUtility.NCDLib.ReadByteAPI(Me.NCDComponent1, Me.UsingAPI)
                ProgressBar1.Value = HubIndex * 8 + RelayIndex - 8
            Next
        Next

        timerUpdateTimer.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub

    ''' <summary>
    ''' Each relay gets the four bytes the single-relay AND item sends, so bank 2, position 0 sends
    ''' 40 hex, 108, 2, 2.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioANReactorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        timerUpdateTimer.Enabled = False

        Dim HubIndex As Byte
        Dim Response As Integer
        Dim RelayIndex As Byte = 0
        HubIndex = 0

        RelayIndex = 0
        For HubIndex = 1 To 4
            For RelayIndex = 0 To 7
                ' Mode byte 2 is sent to every relay, matching the single-relay AND item.
                ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 108 + RelayIndex, HubIndex, 2})
                Response = ConfigurationUtility.NCDLib.ReadByteAPI(Me.NCDComponent1, Me.UsingAPI)
                ProgressBar1.Value = HubIndex * 8 + RelayIndex - 8
            Next
        Next

        timerUpdateTimer.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub

    ''' <summary>
    ''' The last command of this sweep is 40 hex, 115, 4, 3, and it sets the progress bar to its top
    ''' value of 31.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioORReactorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        timerUpdateTimer.Enabled = False

        Dim HubIndex As Byte
        Dim Response As Integer
        Dim RelayIndex As Byte = 0
        HubIndex = 0

        RelayIndex = 0
        For HubIndex = 1 To 4
            For RelayIndex = 0 To 7
                ' Mode byte 3 is sent to every relay, matching the single-relay OR item.
                ConfigurationUtility.NCDLib.WriteBytesAPI(Me.NCDComponent1, Me.UsingAPI, New Byte() {&H40, 108 + RelayIndex, HubIndex, 3})
                Response = ConfigurationUtility.NCDLib.ReadByteAPI(Me.NCDComponent1, Me.UsingAPI)
                ProgressBar1.Value = HubIndex * 8 + RelayIndex - 8
            Next
        Next

        timerUpdateTimer.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        ' Like the single-relay items, every sweep ends by closing GiveControl, here after the
        ' progress bar has been hidden and reset.
        GiveControl.Close()

    End Sub

End Class
