' Menu and button handlers for the timer event list shown in lstTimerEvent, plus a lookup that
' turns numeric event codes into display text. Every list change follows the same steps: change
' the timerEvents collection (add, delete, swap), rebuild the list view with FillList, then select
' and scroll to the affected row by index. The handlers treat a row index in lstTimerEvent as the
' same position in timerEvents, so FillList must rebuild the rows in collection order. Adding and
' copying share a limit of 999 events, and each list-changing handler except the moves rewrites
' the event count label.
Imports ConfigurationUtility

Partial Public Class frmIxbelioIIB_Fusion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared with no As clause, so it returns Object holding a String. Codes come in contiguous
    ''' blocks: 1–16 increase counters, 17–32 decrease counters, 33–48 reset counters, 49–64 trigger
    ''' timers, 65–80 cancel timers, 81–112 turn relays on, 113–144 turn relays off, 145–176 toggle
    ''' relays, 177–192 flash relays, 193–208 cancel flash, 209–212 banks off, 213–216 banks on, and
    ''' 217–220 reserved. Within a block, the item number is the code minus the last code of the
    ''' block before it, counting from 1.
    ''' </summary>
    Public Function GetReactorEvent(ByVal EventNumber As Integer)
        Dim EventList(1000) As String
        ' Code 0 is the no-op event. It is checked before any block, and negative codes fall
        ' through to the final "Unknown Event".
        If EventNumber = 0 Then Return "Do Nothing"

        ' In the first block the counter number equals the code, so code 7 gives "Increase Counter
        ' 7".
        If EventNumber = 1 Then Return "Increase Counter 1"
        If EventNumber = 2 Then Return "Increase Counter 2"
        If EventNumber = 3 Then Return "Increase Counter 3"
        If EventNumber = 4 Then Return "Increase Counter 4"
        If EventNumber = 5 Then Return "Increase Counter 5"
        If EventNumber = 6 Then Return "Increase Counter 6"
        If EventNumber = 7 Then Return "Increase Counter 7"
        If EventNumber = 8 Then Return "Increase Counter 8"
        If EventNumber = 9 Then Return "Increase Counter 9"
        If EventNumber = 10 Then Return "Increase Counter 10"
        If EventNumber = 11 Then Return "Increase Counter 11"
        If EventNumber = 12 Then Return "Increase Counter 12"
        If EventNumber = 13 Then Return "Increase Counter 13"
        If EventNumber = 14 Then Return "Increase Counter 14"
        If EventNumber = 15 Then Return "Increase Counter 15"
        If EventNumber = 16 Then Return "Increase Counter 16"

        ' Decrease block: counter number is code minus 16. For example, 20 − 16 = 4 gives
        ' "Decrease Counter 4".
        If EventNumber = 17 Then Return "Decrease Counter 1"
        If EventNumber = 18 Then Return "Decrease Counter 2"
        If EventNumber = 19 Then Return "Decrease Counter 3"
        If EventNumber = 20 Then Return "Decrease Counter 4"
        If EventNumber = 21 Then Return "Decrease Counter 5"
        If EventNumber = 22 Then Return "Decrease Counter 6"
        If EventNumber = 23 Then Return "Decrease Counter 7"
        If EventNumber = 24 Then Return "Decrease Counter 8"
        If EventNumber = 25 Then Return "Decrease Counter 9"
        If EventNumber = 26 Then Return "Decrease Counter 10"
        If EventNumber = 27 Then Return "Decrease Counter 11"
        If EventNumber = 28 Then Return "Decrease Counter 12"
        If EventNumber = 29 Then Return "Decrease Counter 13"
        If EventNumber = 30 Then Return "Decrease Counter 14"
        If EventNumber = 31 Then Return "Decrease Counter 15"
        If EventNumber = 32 Then Return "Decrease Counter 16"

        ' Reset block: counter number is code minus 32. For example, 40 − 32 = 8 gives "Reset
        ' Counter 8".
        If EventNumber = 33 Then Return "Reset Counter 1"
        If EventNumber = 34 Then Return "Reset Counter 2"
        If EventNumber = 35 Then Return "Reset Counter 3"
        If EventNumber = 36 Then Return "Reset Counter 4"
        If EventNumber = 37 Then Return "Reset Counter 5"
        If EventNumber = 38 Then Return "Reset Counter 6"
        If EventNumber = 39 Then Return "Reset Counter 7"
        If EventNumber = 40 Then Return "Reset Counter 8"
        If EventNumber = 41 Then Return "Reset Counter 9"
        If EventNumber = 42 Then Return "Reset Counter 10"
        If EventNumber = 43 Then Return "Reset Counter 11"
        If EventNumber = 44 Then Return "Reset Counter 12"
        If EventNumber = 45 Then Return "Reset Counter 13"
        If EventNumber = 46 Then Return "Reset Counter 14"
        If EventNumber = 47 Then Return "Reset Counter 15"
        If EventNumber = 48 Then Return "Reset Counter 16"

        ' Timer trigger block: timer number is code minus 48. For example, 49 gives Timer 1 and 64
        ' gives Timer 16.
        If EventNumber = 49 Then Return "Trigger Timer 1"
        If EventNumber = 50 Then Return "Trigger Timer 2"
        If EventNumber = 51 Then Return "Trigger Timer 3"
        If EventNumber = 52 Then Return "Trigger Timer 4"
        If EventNumber = 53 Then Return "Trigger Timer 5"
        If EventNumber = 54 Then Return "Trigger Timer 6"
        If EventNumber = 55 Then Return "Trigger Timer 7"
        If EventNumber = 56 Then Return "Trigger Timer 8"
        If EventNumber = 57 Then Return "Trigger Timer 9"
        If EventNumber = 58 Then Return "Trigger Timer 10"
        If EventNumber = 59 Then Return "Trigger Timer 11"
        If EventNumber = 60 Then Return "Trigger Timer 12"
        If EventNumber = 61 Then Return "Trigger Timer 13"
        If EventNumber = 62 Then Return "Trigger Timer 14"
        If EventNumber = 63 Then Return "Trigger Timer 15"
        If EventNumber = 64 Then Return "Trigger Timer 16"

        ' Timer cancel block: timer number is code minus 64. For example, 70 − 64 = 6 gives
        ' "Cancel Timer 6".
        If EventNumber = 65 Then Return "Cancel Timer 1"
        If EventNumber = 66 Then Return "Cancel Timer 2"
        If EventNumber = 67 Then Return "Cancel Timer 3"
        If EventNumber = 68 Then Return "Cancel Timer 4"
        If EventNumber = 69 Then Return "Cancel Timer 5"
        If EventNumber = 70 Then Return "Cancel Timer 6"
        If EventNumber = 71 Then Return "Cancel Timer 7"
        If EventNumber = 72 Then Return "Cancel Timer 8"
        If EventNumber = 73 Then Return "Cancel Timer 9"
        If EventNumber = 74 Then Return "Cancel Timer 10"
        If EventNumber = 75 Then Return "Cancel Timer 11"
        If EventNumber = 76 Then Return "Cancel Timer 12"
        If EventNumber = 77 Then Return "Cancel Timer 13"
        If EventNumber = 78 Then Return "Cancel Timer 14"
        If EventNumber = 79 Then Return "Cancel Timer 15"
        If EventNumber = 80 Then Return "Cancel Timer 16"

        ' Relay blocks hold 32 entries, twice the counter and timer blocks. Relay number is code
        ' minus 80, so 100 − 80 = 20 gives "Turn On Relay 20".
        If EventNumber = 81 Then Return "Turn On Relay 1"
        If EventNumber = 82 Then Return "Turn On Relay 2"
        If EventNumber = 83 Then Return "Turn On Relay 3"
        If EventNumber = 84 Then Return "Turn On Relay 4"
        If EventNumber = 85 Then Return "Turn On Relay 5"
        If EventNumber = 86 Then Return "Turn On Relay 6"
        If EventNumber = 87 Then Return "Turn On Relay 7"
        If EventNumber = 88 Then Return "Turn On Relay 8"
        If EventNumber = 89 Then Return "Turn On Relay 9"
        If EventNumber = 90 Then Return "Turn On Relay 10"
        If EventNumber = 91 Then Return "Turn On Relay 11"
        If EventNumber = 92 Then Return "Turn On Relay 12"
        If EventNumber = 93 Then Return "Turn On Relay 13"
        If EventNumber = 94 Then Return "Turn On Relay 14"
        If EventNumber = 95 Then Return "Turn On Relay 15"
        If EventNumber = 96 Then Return "Turn On Relay 16"
        If EventNumber = 97 Then Return "Turn On Relay 17"
        If EventNumber = 98 Then Return "Turn On Relay 18"
        If EventNumber = 99 Then Return "Turn On Relay 19"
        If EventNumber = 100 Then Return "Turn On Relay 20"
        If EventNumber = 101 Then Return "Turn On Relay 21"
        If EventNumber = 102 Then Return "Turn On Relay 22"
        If EventNumber = 103 Then Return "Turn On Relay 23"
        If EventNumber = 104 Then Return "Turn On Relay 24"
        If EventNumber = 105 Then Return "Turn On Relay 25"
        If EventNumber = 106 Then Return "Turn On Relay 26"
        If EventNumber = 107 Then Return "Turn On Relay 27"
        If EventNumber = 108 Then Return "Turn On Relay 28"
        If EventNumber = 109 Then Return "Turn On Relay 29"
        If EventNumber = 110 Then Return "Turn On Relay 30"
        If EventNumber = 111 Then Return "Turn On Relay 31"
        If EventNumber = 112 Then Return "Turn On Relay 32"

        ' Relay off block: relay number is code minus 112. For example, 130 − 112 = 18 gives "Turn
        ' Off Relay 18".
        If EventNumber = 113 Then Return "Turn Off Relay 1"
        If EventNumber = 114 Then Return "Turn Off Relay 2"
        If EventNumber = 115 Then Return "Turn Off Relay 3"
        If EventNumber = 116 Then Return "Turn Off Relay 4"
        If EventNumber = 117 Then Return "Turn Off Relay 5"
        If EventNumber = 118 Then Return "Turn Off Relay 6"
        If EventNumber = 119 Then Return "Turn Off Relay 7"
        If EventNumber = 120 Then Return "Turn Off Relay 8"
        If EventNumber = 121 Then Return "Turn Off Relay 9"
        If EventNumber = 122 Then Return "Turn Off Relay 10"
        If EventNumber = 123 Then Return "Turn Off Relay 11"
        If EventNumber = 124 Then Return "Turn Off Relay 12"
        If EventNumber = 125 Then Return "Turn Off Relay 13"
        If EventNumber = 126 Then Return "Turn Off Relay 14"
        If EventNumber = 127 Then Return "Turn Off Relay 15"
        If EventNumber = 128 Then Return "Turn Off Relay 16"
        If EventNumber = 129 Then Return "Turn Off Relay 17"
        If EventNumber = 130 Then Return "Turn Off Relay 18"
        If EventNumber = 131 Then Return "Turn Off Relay 19"
        If EventNumber = 132 Then Return "Turn Off Relay 20"
        If EventNumber = 133 Then Return "Turn Off Relay 21"
        If EventNumber = 134 Then Return "Turn Off Relay 22"
        If EventNumber = 135 Then Return "Turn Off Relay 23"
        If EventNumber = 136 Then Return "Turn Off Relay 24"
        If EventNumber = 137 Then Return "Turn Off Relay 25"
        If EventNumber = 138 Then Return "Turn Off Relay 26"
        If EventNumber = 139 Then Return "Turn Off Relay 27"
        If EventNumber = 140 Then Return "Turn Off Relay 28"
        If EventNumber = 141 Then Return "Turn Off Relay 29"
        If EventNumber = 142 Then Return "Turn Off Relay 30"
        If EventNumber = 143 Then Return "Turn Off Relay 31"
        If EventNumber = 144 Then Return "Turn Off Relay 32"

        ' Toggle block: relay number is code minus 144. For example, 150 − 144 = 6 gives "Toggle
        ' the State of Relay 6".
        If EventNumber = 145 Then Return "Toggle the State of Relay 1"
        If EventNumber = 146 Then Return "Toggle the State of Relay 2"
        If EventNumber = 147 Then Return "Toggle the State of Relay 3"
        If EventNumber = 148 Then Return "Toggle the State of Relay 4"
        If EventNumber = 149 Then Return "Toggle the State of Relay 5"
        If EventNumber = 150 Then Return "Toggle the State of Relay 6"
        If EventNumber = 151 Then Return "Toggle the State of Relay 7"
        If EventNumber = 152 Then Return "Toggle the State of Relay 8"
        If EventNumber = 153 Then Return "Toggle the State of Relay 9"
        If EventNumber = 154 Then Return "Toggle the State of Relay 10"
        If EventNumber = 155 Then Return "Toggle the State of Relay 11"
        If EventNumber = 156 Then Return "Toggle the State of Relay 12"
        If EventNumber = 157 Then Return "Toggle the State of Relay 13"
        If EventNumber = 158 Then Return "Toggle the State of Relay 14"
        If EventNumber = 159 Then Return "Toggle the State of Relay 15"
        If EventNumber = 160 Then Return "Toggle the State of Relay 16"
        If EventNumber = 161 Then Return "Toggle the State of Relay 17"
        If EventNumber = 162 Then Return "Toggle the State of Relay 18"
        If EventNumber = 163 Then Return "Toggle the State of Relay 19"
        If EventNumber = 164 Then Return "Toggle the State of Relay 20"
        If EventNumber = 165 Then Return "Toggle the State of Relay 21"
        If EventNumber = 166 Then Return "Toggle the State of Relay 22"
        If EventNumber = 167 Then Return "Toggle the State of Relay 23"
        If EventNumber = 168 Then Return "Toggle the State of Relay 24"
        If EventNumber = 169 Then Return "Toggle the State of Relay 25"
        If EventNumber = 170 Then Return "Toggle the State of Relay 26"
        If EventNumber = 171 Then Return "Toggle the State of Relay 27"
        If EventNumber = 172 Then Return "Toggle the State of Relay 28"
        If EventNumber = 173 Then Return "Toggle the State of Relay 29"
        If EventNumber = 174 Then Return "Toggle the State of Relay 30"
        If EventNumber = 175 Then Return "Toggle the State of Relay 31"
        If EventNumber = 176 Then Return "Toggle the State of Relay 32"

        ' Flash covers only relays 1–16, unlike the 32-relay on/off/toggle blocks. Relay number is
        ' code minus 176, so 185 gives Relay 9.
        If EventNumber = 177 Then Return "Flash Relay 1"
        If EventNumber = 178 Then Return "Flash Relay 2"
        If EventNumber = 179 Then Return "Flash Relay 3"
        If EventNumber = 180 Then Return "Flash Relay 4"
        If EventNumber = 181 Then Return "Flash Relay 5"
        If EventNumber = 182 Then Return "Flash Relay 6"
        If EventNumber = 183 Then Return "Flash Relay 7"
        If EventNumber = 184 Then Return "Flash Relay 8"
        If EventNumber = 185 Then Return "Flash Relay 9"
        If EventNumber = 186 Then Return "Flash Relay 10"
        If EventNumber = 187 Then Return "Flash Relay 11"
        If EventNumber = 188 Then Return "Flash Relay 12"
        If EventNumber = 189 Then Return "Flash Relay 13"
        If EventNumber = 190 Then Return "Flash Relay 14"
        If EventNumber = 191 Then Return "Flash Relay 15"
        If EventNumber = 192 Then Return "Flash Relay 16"

        ' Cancel-flash block: relay number is code minus 192, also limited to 16 relays. For
        ' example, 208 gives Relay 16.
        If EventNumber = 193 Then Return "Cancel Flash Relay 1"
        If EventNumber = 194 Then Return "Cancel Flash Relay 2"
        If EventNumber = 195 Then Return "Cancel Flash Relay 3"
        If EventNumber = 196 Then Return "Cancel Flash Relay 4"
        If EventNumber = 197 Then Return "Cancel Flash Relay 5"
        If EventNumber = 198 Then Return "Cancel Flash Relay 6"
        If EventNumber = 199 Then Return "Cancel Flash Relay 7"
        If EventNumber = 200 Then Return "Cancel Flash Relay 8"
        If EventNumber = 201 Then Return "Cancel Flash Relay 9"
        If EventNumber = 202 Then Return "Cancel Flash Relay 10"
        If EventNumber = 203 Then Return "Cancel Flash Relay 11"
        If EventNumber = 204 Then Return "Cancel Flash Relay 12"
        If EventNumber = 205 Then Return "Cancel Flash Relay 13"
        If EventNumber = 206 Then Return "Cancel Flash Relay 14"
        If EventNumber = 207 Then Return "Cancel Flash Relay 15"
        If EventNumber = 208 Then Return "Cancel Flash Relay 16"

        ' Bank-wide off: bank number is code minus 208, giving banks 1–4.
        If EventNumber = 209 Then Return "Turn Off All Relays in Bank 1"
        If EventNumber = 210 Then Return "Turn Off All Relays in Bank 2"
        If EventNumber = 211 Then Return "Turn Off All Relays in Bank 3"
        If EventNumber = 212 Then Return "Turn Off All Relays in Bank 4"

        ' Bank-wide on: bank number is code minus 212. For example, 216 gives Bank 4.
        If EventNumber = 213 Then Return "Turn On All Relays in Bank 1"
        If EventNumber = 214 Then Return "Turn On All Relays in Bank 2"
        If EventNumber = 215 Then Return "Turn On All Relays in Bank 3"
        If EventNumber = 216 Then Return "Turn On All Relays in Bank 4"

        ' Codes 217–220 all return identical text, so a caller cannot tell them apart from the
        ' returned string alone.
        If EventNumber = 217 Then Return "Reserved for Future Use"
        If EventNumber = 218 Then Return "Reserved for Future Use"
        If EventNumber = 219 Then Return "Reserved for Future Use"
        If EventNumber = 220 Then Return "Reserved for Future Use"

        ' Reached for any code above 220 or below 0.
        Return "Unknown Event"
    End Function

    ''' <summary>
    ''' SortEvent runs only while a row is still selected after editing. With no selection, the list
    ''' order is left as it was.
    ''' </summary>
    Private Sub btnEditEvent_Click(sender As Object, e As EventArgs) Handles btnEditEvent.Click
        EditSelectedEvent()
        If (lstTimerEvent.SelectedIndices.Count > 0) Then
            SortEvent()
        End If
    End Sub

    Private Sub AddEventToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddEvent.Click

        ' Count below 999 caps the list at 999 events. With 998 events one more is added; at 999
        ' only the message is shown.
        If (timerEvents.Count < 999) Then
            Dim newItemIndex As Integer
            Dim newItem As FrameData = New FrameData
            ' The name is numbered from the count before the add, so a list of 4 gets "Event 5".
            ' Because the count drops on delete, a later add can reuse a name already in the list.
            newItem.Description = "Event " + (timerEvents.Count + 1).ToString
            newItem.Init()
            newItem.Frame(0) = &HE0 ' hour, minute and second must match: the editor keeps these flags
            timerEvents.AddFrame(newItem)
            FillList()
            ' AddFrame appends at the end, so the new event's row is the last index after FillList
            ' rebuilds the view.
            newItemIndex = timerEvents.Count - 1
            ' Clearing first leaves only the new row selected. The other handlers act on
            ' SelectedIndices(0), so stale extra selections would redirect them.
            lstTimerEvent.SelectedItems.Clear()
            lstTimerEvent.Items(newItemIndex).Selected = True
            ' Scrolls the rebuilt list so the appended row at the bottom is visible.
            lstTimerEvent.EnsureVisible(newItemIndex)
            Dim selectData As FrameData = timerEvents.GetFrame(newItemIndex)
            ' Recomputed from the list view rows, which FillList has just rebuilt from
            ' timerEvents.
            labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
        Else
            MsgBox("Maxium event is 999!")
        End If
    End Sub

    Private Sub IxbelioFunction_Opening(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles IxbelioFunction.Opening

    End Sub

    Private Sub DeleteSelectedEventToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteSelectedEvent.Click
        ' Only the first selected row is deleted, even if several rows are selected.
        If (lstTimerEvent.SelectedItems.Count > 0) Then
            Dim returnValue As MsgBoxResult

            ' Only Yes deletes. No and Cancel both leave the list untouched.
            returnValue = MsgBox("Are you sure you want to delete the event?", MsgBoxStyle.YesNoCancel, "Delete Events")

            ' If the users clicked yes then user want to delete it
            If returnValue = MsgBoxResult.Yes Then
                ' The index is captured before DeleteFrame and FillList, because those change and
                ' rebuild the rows it refers to.
                Dim currentItemIndex As Integer = lstTimerEvent.SelectedIndices(0)
                timerEvents.DeleteFrame(currentItemIndex)
                FillList()
                ' Selection moves to the row that slid into the deleted slot. If the last row was
                ' deleted, the previous row is selected instead: with 5 rows, deleting index 4
                ' leaves 4 rows, 4 is not below 4, so index 3 is selected. If the list is now
                ' empty, nothing is selected.
                If currentItemIndex < lstTimerEvent.Items.Count Then
                    lstTimerEvent.Items(currentItemIndex).Selected = True
                Else
                    If lstTimerEvent.Items.Count > 0 Then
                        lstTimerEvent.Items(currentItemIndex - 1).Selected = True
                    End If
                End If
                ' Runs after the new selection is set, including the case where the list became
                ' empty and nothing is selected.
                RefreshTimerPageControls()
                labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            End If
        Else
            MsgBox("Please select the event to delete first!")
        End If
    End Sub

    Private Sub CopySelectedEvent_Click(sender As Object, e As EventArgs) Handles CopySelectedEvent.Click
        ' Same 999-event limit as adding, checked before the selection so a full list reports the
        ' limit first.
        If (timerEvents.Count < 999) Then
            If (lstTimerEvent.SelectedIndices.Count > 0) Then
                Dim currentItemIndex As Integer = lstTimerEvent.SelectedIndices(0)
                ' The frame read at the selected index is passed straight to AddFrame. The
                ' duplicate is appended at the end of the list, not beside its source.
                Dim currentItem As FrameData = timerEvents.GetFrame(currentItemIndex)
                timerEvents.AddFrame(currentItem)
                FillList()
                ' As with adding, the appended frame is the last index, and that row is selected
                ' and scrolled into view.
                Dim newItemIndex As Integer = timerEvents.Count - 1
                lstTimerEvent.SelectedItems.Clear()
                lstTimerEvent.Items(newItemIndex).Selected = True
                lstTimerEvent.EnsureVisible(newItemIndex)
                labelEventCount.Text = String.Format("{0} Events in List", lstTimerEvent.Items.Count)
            Else
                MsgBox("Please select the event to copy first!")
            End If
        Else
            MsgBox("Maxium event is 999!")
        End If
    End Sub

    ''' <summary>
    ''' Swaps the first selected event with the one above it in timerEvents, then rebuilds the view.
    ''' The top row (index 0) is left as is.
    ''' </summary>
    Private Sub MoveSelectedEventUp_Click(sender As Object, e As EventArgs) Handles MoveSelectedEventUp.Click
        If lstTimerEvent.SelectedIndices.Count = 0 Then
            Exit Sub
        End If
        Dim currentIndex As Integer
        currentIndex = lstTimerEvent.SelectedIndices(0)
        If currentIndex > 0 Then
            ' The selection is cleared before the swap and rebuild. Only the moved row is
            ' reselected afterwards.
            lstTimerEvent.SelectedItems.Clear()
            timerEvents.Swap(currentIndex, currentIndex - 1)
            FillList()
            Dim newItem As FrameData = timerEvents.GetFrame(currentIndex - 1)
            ' Selection follows the event to its new index, so repeated clicks keep moving the
            ' same event upward.
            lstTimerEvent.Items(currentIndex - 1).Selected = True
            lstTimerEvent.Items(currentIndex - 1).EnsureVisible()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of moving up: swaps the first selected event with the one below it.
    ''' </summary>
    Private Sub MoveSelectedEventDown_Click(sender As Object, e As EventArgs) Handles MoveSelectedEventDown.Click
        If lstTimerEvent.SelectedIndices.Count = 0 Then
            Exit Sub
        End If
        Dim currentIndex As Integer
        currentIndex = lstTimerEvent.SelectedIndices(0)
        ' The last row has no successor, so the handler does nothing there, just as moving up does
        ' nothing at index 0.
        If (currentIndex < lstTimerEvent.Items.Count - 1) Then
            lstTimerEvent.SelectedItems.Clear()
            timerEvents.Swap(currentIndex, currentIndex + 1)
            FillList()
            Dim newItem As FrameData = timerEvents.GetFrame(currentIndex + 1)
            ' Reselecting at the incremented index keeps the moved event selected and visible, so
            ' it can be pushed down step by step.
            lstTimerEvent.Items(currentIndex + 1).Selected = True
            lstTimerEvent.Items(currentIndex + 1).EnsureVisible()
        End If
    End Sub
End Class
