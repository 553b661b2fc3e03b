' Decodes one 16-byte timer event record and shows it on the timer page of the form, with all work
' done in timerPage_UpdateGUIwithFrame. Byte 0 holds bit flags for the active state and for which
' date and time fields must match. Bytes 2 to 8 hold BCD date and time values, turned into text
' through ConfigurationUtility.NCDLib.Math.ConvertFromBCD. Byte 9 picks the event type, which
' decides how bytes 10 to 15 are read and which Event labels stay visible. The form's
' UI.SelectedIndex, read on every call, decides whether unmatched date fields stay on screen or
' are hidden.
Imports System.Threading
Imports ConfigurationUtility.NCDLib
Imports ConfigurationUtility.NCDLib.Math
Imports System.Runtime.InteropServices

Partial Public Class frmIxbelioIIB_Fusion
    Inherits System.Windows.Forms.Form

#Region "Timer Page Definitions and Global Variables"


#End Region

#Region "Timer Page Local Functions"



    ''' <summary>
    ''' Fills the timer page controls from one record, reading flags with timerPage_GetBit and
    ''' reactor names with GetReactorEvent. It writes straight to form controls, so it must run on
    ''' the form's UI thread. Several parts only assign text for known values, so an unknown month,
    ''' weekday, hour or event type leaves that control showing the text from the previous call.
    ''' </summary>
    Private Sub timerPage_UpdateGUIwithFrame(ByVal frame() As Byte)
        Dim result As Boolean
        Dim convertedByte As Integer
        Dim eventType As Integer
        Dim modeString As String

        ' Any frame not exactly 16 bytes long is dropped without a message, and every control
        ' keeps its old value. This is also what makes the fixed indexes up to frame(15) below
        ' safe to read.
        If (Not (frame.Length = 16)) Then
            Exit Sub
        End If

        ' Bit 0 of the flag byte is the enabled flag for the whole event. Its result sets the
        ' colour that later blocks copy when UI.SelectedIndex is above zero: black when inactive,
        ' blue when active.
        result = timerPage_GetBit(frame(0), 0)

        If Not result Then
            Active.Text = "This Event is Inactive"
            Active.Width = 305
            GroupBox6.Enabled = True
            Active.BackColor = Color.Black
            ' Label23 takes the banner's background colour as its text colour, so it turns from
            ' black to blue along with the active state.
            Label23.ForeColor = Active.BackColor


            ' GroupBox6 visibility is only changed for inactive events. An active event leaves it
            ' as the earlier call set it.
            If UI.SelectedIndex > 0 Then
                GroupBox6.Visible = True
            Else
                GroupBox6.Visible = False
            End If
        Else
            ' The banner gets a different width for each state, set along with its new text.
            Active.Text = "This Event is Active"
            Active.Width = 463
            GroupBox6.Enabled = True
            Active.BackColor = Color.Blue
            Label23.ForeColor = Active.BackColor
        End If

        ' With UI.SelectedIndex above zero, the year box and its label are always shown, and bit 1
        ' only picks the colour: the banner colour when the year must match, grey otherwise. The
        ' month, day of month and day of week blocks below follow the same pattern with bits 2, 3
        ' and 4.
        If UI.SelectedIndex > 0 Then

            Year.Visible = True : Label10.Visible = True
            If timerPage_GetBit(frame(0), 1) Then
                Year.BackColor = Active.BackColor
                Label10.Text = "Year Must Match"
                Label10.ForeColor = Active.BackColor
            Else
                Year.BackColor = Color.Gainsboro
                Label10.Text = "No Match on Year"
                Label10.ForeColor = Color.Silver
            End If
        Else

            ' With UI.SelectedIndex at zero or below, the year field appears only when bit 1 is
            ' set and is then always blue, not the banner colour. A cleared bit hides both the box
            ' and its label.
            If timerPage_GetBit(frame(0), 1) Then
                Year.BackColor = Color.Blue
                Label10.Text = "Year Must Match"
                Label10.ForeColor = Color.Blue
                Year.Visible = True : Label10.Visible = True
            Else
                Year.BackColor = Color.Gainsboro
                Label10.Text = "No Match on Year"
                Label10.ForeColor = Color.Silver
                Year.Visible = False : Label10.Visible = False
            End If
        End If


        If UI.SelectedIndex > 0 Then

            Month.Visible = True : Label11.Visible = True
            ' Bit 2 controls month matching, shown the same way as the year.
            If timerPage_GetBit(frame(0), 2) Then
                Month.BackColor = Active.BackColor
                Label11.Text = "Month Must Match"
                Label11.ForeColor = Active.BackColor
            Else
                Month.BackColor = Color.Gainsboro
                Label11.Text = "No Match on Month"
                Label11.ForeColor = Color.Silver
            End If
        Else
            If timerPage_GetBit(frame(0), 2) Then
                Month.BackColor = Color.Blue
                Label11.Text = "Month Must Match"
                Label11.ForeColor = Color.Blue
                Month.Visible = True : Label11.Visible = True
            Else
                Month.BackColor = Color.Gainsboro
                Label11.Text = "No Match on Month"
                Label11.ForeColor = Color.Silver
                Month.Visible = False : Label11.Visible = False
            End If
        End If

        If UI.SelectedIndex > 0 Then

            DayOfMonth.Visible = True : Label13.Visible = True
            ' Bit 3 controls day of month matching.
            If timerPage_GetBit(frame(0), 3) Then
                DayOfMonth.BackColor = Active.BackColor
                Label13.Text = "Day of Month Must Match"
                Label13.ForeColor = Active.BackColor
            Else
                DayOfMonth.BackColor = Color.Gainsboro
                Label13.Text = "No Match on Day of Month"
                Label13.ForeColor = Color.Silver
            End If
        Else
            If timerPage_GetBit(frame(0), 3) Then
                DayOfMonth.BackColor = Color.Blue
                Label13.Text = "Day of Month Must Match"
                Label13.ForeColor = Color.Blue
                DayOfMonth.Visible = True : Label13.Visible = True
            Else
                DayOfMonth.BackColor = Color.Gainsboro
                Label13.Text = "No Match on Day of Month"
                Label13.ForeColor = Color.Silver
                DayOfMonth.Visible = False : Label13.Visible = False
            End If
        End If


        If UI.SelectedIndex > 0 Then
            DayOfWeek.Visible = True : Label15.Visible = True
            ' Bit 4 controls day of week matching.
            If timerPage_GetBit(frame(0), 4) Then
                DayOfWeek.BackColor = Active.BackColor
                Label15.Text = "Day of Week Must Match"
                Label15.ForeColor = Active.BackColor
            Else
                DayOfWeek.BackColor = Color.Gainsboro
                Label15.Text = "No Match on Day of Week"
                Label15.ForeColor = Color.Silver
            End If
        Else
            If timerPage_GetBit(frame(0), 4) Then
                DayOfWeek.BackColor = Color.Blue
                Label15.Text = "Day of Week Must Match"
                Label15.ForeColor = Color.Blue
                DayOfWeek.Visible = True : Label15.Visible = True
            Else
                DayOfWeek.BackColor = Color.Gainsboro
                Label15.Text = "No Match on Day of Week"
                Label15.ForeColor = Color.Silver
                DayOfWeek.Visible = False : Label15.Visible = False
            End If
        End If

        ' Both branches here set the same values, so whatever bit 5 holds, the time box takes the
        ' banner colour and Label17 reads Time Must Match. The time fields are never hidden,
        ' unlike the date fields.
        If timerPage_GetBit(frame(0), 5) Then
            Hour.BackColor = Active.BackColor
            Label17.Text = "Time Must Match"
            Label17.ForeColor = Active.BackColor
        Else
            Hour.BackColor = Active.BackColor
            Label17.Text = "Time Must Match"
            Label17.ForeColor = Active.BackColor
        End If

        ' Bits 6 and 7 are read the same way, and in both branches the minute and second fields
        ' are always blue and read Must Match.
        If timerPage_GetBit(frame(0), 6) Then
            Minute.BackColor = Color.Blue
            Label19.Text = "Minute Must Match"
            Label19.ForeColor = Color.Blue
        Else
            Minute.BackColor = Color.Blue
            Label19.Text = "Minute Must Match"
            Label19.ForeColor = Color.Blue
        End If

        If timerPage_GetBit(frame(0), 7) Then
            Second.BackColor = Color.Blue
            Label21.Text = "Second Must Match"
            Label21.ForeColor = Color.Blue
        Else
            Second.BackColor = Color.Blue
            Label21.Text = "Second Must Match"
            Label21.ForeColor = Color.Blue
        End If

        'frame(2) is year
        convertedByte = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(2)) - 9
        ' The minus 9 and plus 2009 cancel, so the year shown is the BCD value plus 2000. For
        ' example, 0x15 gives 15, then 6, then 2015.
        Year.Text = (convertedByte + 2009).ToString() 'convert to a year (2009 is 09)

        'frame(3) is month
        convertedByte = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(3)) - 1
        ' The month is stored 1 to 12 in BCD and moved to 0 to 11 here. For example, 0x12 gives
        ' 12, then 11, then December. A value of 0 or above 12 matches no line, so Month.Text is
        ' left unchanged.
        If convertedByte = 0 Then Month.Text = "January"
        If convertedByte = 1 Then Month.Text = "February"
        If convertedByte = 2 Then Month.Text = "March"
        If convertedByte = 3 Then Month.Text = "April"
        If convertedByte = 4 Then Month.Text = "May"
        If convertedByte = 5 Then Month.Text = "June"
        If convertedByte = 6 Then Month.Text = "July"
        If convertedByte = 7 Then Month.Text = "August"
        If convertedByte = 8 Then Month.Text = "September"
        If convertedByte = 9 Then Month.Text = "October"
        If convertedByte = 10 Then Month.Text = "November"
        If convertedByte = 11 Then Month.Text = "December"

        'frame(4) is day of month
        convertedByte = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(4)) - 1
        ' The minus 1 here and the plus 1 cancel, so the BCD day prints as is. For example, 0x31
        ' shows 31. No range check is made.
        DayOfMonth.Text = (convertedByte + 1).ToString() 'convert to day of month (1 through 31)

        'frame(5) is day of week
        convertedByte = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(5)) - 1
        ' The weekday is stored 1 to 7 in BCD, starting with Sunday. For example, 0x01 gives
        ' Sunday and 0x07 gives Saturday. Other values leave DayOfWeek.Text unchanged.
        If convertedByte = 0 Then DayOfWeek.Text = "Sunday"
        If convertedByte = 1 Then DayOfWeek.Text = "Monday"
        If convertedByte = 2 Then DayOfWeek.Text = "Tuesday"
        If convertedByte = 3 Then DayOfWeek.Text = "Wednesday"
        If convertedByte = 4 Then DayOfWeek.Text = "Thursday"
        If convertedByte = 5 Then DayOfWeek.Text = "Friday"
        If convertedByte = 6 Then DayOfWeek.Text = "Saturday"


        'frame(6) is hour, BUT WE HAVE TO RECONSTRUCT A TIME STRING IN AM PM HERE, it's a little tricky

        convertedByte = ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(6)) 'hour is from range of 0 to 23
        modeString = "AM"
        ' The hour stays in 24-hour form and is not moved down by one. Hours 0 to 11 keep the AM
        ' set just above, and 0 is shown as 12. Each hour text is padded to three characters so
        ' the colons line up.
        If convertedByte = 0 Then Hour.Text = "12:"
        If convertedByte = 1 Then Hour.Text = " 1:"
        If convertedByte = 2 Then Hour.Text = " 2:"
        If convertedByte = 3 Then Hour.Text = " 3:"
        If convertedByte = 4 Then Hour.Text = " 4:"
        If convertedByte = 5 Then Hour.Text = " 5:"
        If convertedByte = 6 Then Hour.Text = " 6:"
        If convertedByte = 7 Then Hour.Text = " 7:"
        If convertedByte = 8 Then Hour.Text = " 8:"
        If convertedByte = 9 Then Hour.Text = " 9:"
        If convertedByte = 10 Then Hour.Text = "10:"
        If convertedByte = 11 Then Hour.Text = "11:"
        ' In a single-line If, every statement after the colon belongs to the Then part, so PM is
        ' set only for the matching hour. For example, 12 gives 12: PM, and 13 gives 1: PM.
        If convertedByte = 12 Then Hour.Text = "12:" : modeString = "PM"
        If convertedByte = 13 Then Hour.Text = " 1:" : modeString = "PM"
        If convertedByte = 14 Then Hour.Text = " 2:" : modeString = "PM"
        If convertedByte = 15 Then Hour.Text = " 3:" : modeString = "PM"
        If convertedByte = 16 Then Hour.Text = " 4:" : modeString = "PM"
        If convertedByte = 17 Then Hour.Text = " 5:" : modeString = "PM"
        If convertedByte = 18 Then Hour.Text = " 6:" : modeString = "PM"
        If convertedByte = 19 Then Hour.Text = " 7:" : modeString = "PM"
        If convertedByte = 20 Then Hour.Text = " 8:" : modeString = "PM"
        If convertedByte = 21 Then Hour.Text = " 9:" : modeString = "PM"
        If convertedByte = 22 Then Hour.Text = "10:" : modeString = "PM"
        If convertedByte = 23 Then Hour.Text = "11:" : modeString = "PM"
        ' Minutes from frame(7) and seconds from frame(8) are added as two-digit numbers, then the
        ' AM or PM marker. For example, hour 0x17, minute 0x05 and second 0x30 give " 5:05:30 PM".
        ' An hour above 23 adds these parts to whatever Hour.Text already held.
        Hour.Text = Hour.Text + String.Format("{0:d2}", (ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(7)))) + ":"
        Hour.Text = Hour.Text + String.Format("{0:d2}", (ConfigurationUtility.NCDLib.Math.ConvertFromBCD(frame(8)))) + " " + modeString

        ' The event type is read as a plain binary number, not BCD. Values 0 to 19 each map to a
        ' description, and any other value leaves Event1.Text unchanged.
        eventType = frame(9)
        If eventType = 0 Then
            Event1.Text = "Turn Off a Relay"
        End If
        If eventType = 1 Then
            Event1.Text = "Turn On a Relay"
        End If
        If eventType = 2 Then
            Event1.Text = "Turn Off All Relays"
        End If
        If eventType = 3 Then
            Event1.Text = "Turn On All Relays"
        End If
        If eventType = 4 Then
            Event1.Text = "Set Relay Under Control of Computer"
        End If
        If eventType = 5 Then
            Event1.Text = "Set All Relays Under Control of Computer"
        End If
        If eventType = 6 Then
            Event1.Text = "Set Relay Under Control of Timer"
        End If
        If eventType = 7 Then
            Event1.Text = "Set All Relays Under Control of Timer"
        End If
        If eventType = 8 Then
            Event1.Text = "DST Hour Forward"
        End If
        If eventType = 9 Then
            Event1.Text = "DST Hour Backward"
        End If
        If eventType = 10 Then
            Event1.Text = "Holiday Mode On  (Do Not Process Ixbelio Relay Status Changes)"
        End If
        If eventType = 11 Then
            Event1.Text = "Holiday Mode Off (Process Ixbelio Relay Status Changes)"
        End If
        If eventType = 12 Then
            Event1.Text = "Trigger Reactor Event (Exact Time Match ONLY - ETMO)"
        End If
        If eventType = 13 Then
            Event1.Text = "Disable Reactor Processing (Exact Time Match ONLY - ETMO)"
        End If
        If eventType = 14 Then
            Event1.Text = "Resume Reactor Processing (Exact Time Match ONLY - ETMO)"
        End If
        If eventType = 15 Then
            Event1.Text = "Clear Reactor Relays and Priorities (ETMO)"
        End If
        If eventType = 16 Then
            Event1.Text = "Clear ProXR Relays and Priorities (ETMO)"
        End If
        If eventType = 17 Then
            Event1.Text = "Clear Reactor and ProXR Relays and Priorities (ETMO)"
        End If
        If eventType = 18 Then
            Event1.Text = "Reload Ixbelio Event List (ETMO)"
        End If
        If eventType = 19 Then
            Event1.Text = "Reboot Controller (ETMO)"
        End If

        ' This hides Event2 and Event3 for types above 3, but the if and else just below always
        ' set those two again. Their final visibility comes from those blocks and the per-type
        ' blocks after them.
        If eventType > 3 Then 'RESET ALL/ADV STATUS LINES
            Event2.Visible = False
            Event3.Visible = False
        End If

        ' Only a reactor trigger event reads all six parameter bytes, frame(10) to frame(15), and
        ' each is turned into text by GetReactorEvent and shown on its own label.
        If eventType = 12 Then      'Trigger Reactor Event
            Event2.Text = GetReactorEvent(frame(10))
            Event3.Text = GetReactorEvent(frame(11))
            Event4.Text = GetReactorEvent(frame(12))
            Event5.Text = GetReactorEvent(frame(13))
            Event6.Text = GetReactorEvent(frame(14))
            Event7.Text = GetReactorEvent(frame(15))

            Event2.Visible = True : Event3.Visible = True : Event4.Visible = True
            Event5.Visible = True : Event6.Visible = True : Event7.Visible = True

        Else
            ' For every other type, frame(10) is a relay bank number, shown as a raw byte, and 0
            ' means all banks.
            convertedByte = frame(10)
            If convertedByte = 0 Then
                Event2.Text = "0 = All Relay Banks"
            Else
                Event2.Text = "Relay Bank " & convertedByte
            End If

            ' The relay byte counts from zero while the label counts from one, so frame(11) = 0
            ' shows Relay 1. The addition is done as Integer, so 255 shows Relay 256 with no
            ' overflow.
            Event3.Text = "Relay " & (frame(11) + 1)

            ' These two labels are shown for every type except 12, but the blocks below hide them
            ' again for types 4 to 11 and 13 to 19. So only types 0 to 3, and any type above 19,
            ' end up showing the bank and relay.
            Event2.Visible = True : Event3.Visible = True
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False
        End If


        ' Types 4 to 11 and 13 to 19 use no parameter bytes, so each of these blocks hides every
        ' extra label from Event2 to Event9. Event8 and Event9 are only ever hidden in this
        ' method, never shown, so for types 0 to 3 and 12 they keep their earlier visibility.
        If eventType = 4 Then       'Set relay under control of computer
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 5 Then       'Set all relays under control of computer
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 6 Then       'Set relay under control of TIMER
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 7 Then       'Set all relays under control of TIMER
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 8 Then       'DST Hour Forward
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 9 Then       'DST Hour Backward
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 10 Then       'Holiday mode activate, no longer process ixbelio relay commands
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 11 Then       'Holiday mode deactivate, resume processing ixbelio relay commands
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 13 Then       'Disable Reactor Processing
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 14 Then       'Resume Reactor Processing
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 15 Then       'Clear Reactor Relays and Priorities (ETMO)
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 16 Then       'Clear ProXR Relays and Priorities (ETMO)
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 17 Then       'Clear Reactor and ProXR Relays and Priorities (ETMO)
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        If eventType = 18 Then       'Reload Ixbelio Event List (ETMO)
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

        ' The reboot event is the last type with its own block. The order of the blocks matters:
        ' they must run after the shared if and else above so they can override the visibility set
        ' there.
        If eventType = 19 Then       'Reboot Controller (ETMO)
            Event2.Visible = False : Event3.Visible = False
            Event4.Visible = False : Event5.Visible = False : Event6.Visible = False
            Event7.Visible = False : Event8.Visible = False : Event9.Visible = False
        End If

    End Sub

#End Region


End Class
