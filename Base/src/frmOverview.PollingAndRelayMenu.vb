Imports ConfigurationUtility

Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim TestBytes() As Byte
        Dim SensorBytes() As Byte
        Dim TimerBytes() As Byte
        Dim i As Integer
        Dim l As Integer
        Dim n As Integer, j As Integer
        Dim k As Integer
        Dim Hoursmins As String
        Dim o As Integer

        ' Polling stops for the whole tick so a slow read cannot overlap the next tick. It is
        ' re-enabled only at the end, so an exception or the early exit while FormLoading leaves
        ' it off.
        Timer1.Enabled = False

        If FormLoading = True Then
            Exit Sub
        End If

        ' Each section writes a request and then reads a fixed-length reply. A Nothing or short
        ' reply skips that section, and its labels keep their last values.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H65, &H6})
        TestBytes = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)

        If TestBytes IsNot Nothing Then

            If TestBytes.Length = 32 Then

                ' Bytes 0–15 are drawn as bit patterns. Bytes 16–31 go as plain numbers into the
                ' 16 counter labels, with no change highlight.
                For z As Integer = 0 To 15
                    ShowBinary(z, TestBytes(z))
                Next

                For x As Integer = 16 To 31
                    TestCounterValueArray(x - 16).text = TestBytes(x)
                Next
            End If
        End If

        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H64})
        SensorBytes = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)

        'bytes.Length tells how many bytes it read.
        If SensorBytes IsNot Nothing Then

            If SensorBytes.Length = 32 Then

                o = 0

                ' Sixteen sensor values of two bytes each, combined by ConvertWord. A label turns
                ' yellow on the tick its text changes and back to white on the next unchanged
                ' read.
                For z As Integer = 0 To 31 Step 2

                    i = SensorBytes(z)
                    j = SensorBytes(z + 1)
                    l = ConvertWord(i, j)

                    If l.ToString <> SensorSummary(o).text Then
                        SensorSummary(o).BackColor = Color.Yellow
                        SensorSummary(o).text = l.ToString
                    Else
                        SensorSummary(o).BackColor = Color.White
                    End If
                    o = o + 1
                Next
            End If
        End If

        ' The first reply supplies one byte per timer for the first field, and the second reply
        ' two bytes per timer for the other two fields.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6A, &H0})
        Dim TimerHh() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, True, 16)
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6A, &H3})
        TimerBytes = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)

        If TimerHh IsNot Nothing AndAlso TimerBytes IsNot Nothing Then

            If TimerHh.Length = 16 And TimerBytes.Length = 32 Then

                k = 0
                o = 0

                For z As Integer = 0 To 15
                    ' Timer z uses TimerHh(z), TimerBytes(2z) and TimerBytes(2z + 1). Values 5, 7
                    ' and 30 give "05:07:30", and a byte over 99 prints three digits.
                    Hoursmins = String.Format("{0:d2}:{1:d2}:{2:d2}", TimerHh(o), TimerBytes(k), TimerBytes(k + 1))

                    If Hoursmins <> CurrentTimeArray(o).text Then
                        CurrentTimeArray(o).BackColor = Color.Yellow
                        CurrentTimeArray(o).text = Hoursmins
                    Else
                        CurrentTimeArray(o).BackColor = Color.White
                    End If

                    k = k + 2
                    o = o + 1
                Next
            Else

            End If
        End If

        ' EvalFinalState decodes these bytes through the RelayStat field, so this read must come
        ' before the calls below.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HFE, &H7C, &H0, &H1})
        RelayStat = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)

        If RelayStat IsNot Nothing Then

            If RelayStat.Length = 32 Then

                ' Relay n is passed as bank (n - 1) \ 8 + 1 and bit (n - 1) Mod 8.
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

        Timer1.Enabled = True

    End Sub

    Private Sub TriggerTimer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriggerTimer1.Click, TriggerTimer2.Click, TriggerTimer3.Click, TriggerTimer4.Click, TriggerTimer5.Click, TriggerTimer6.Click, TriggerTimer7.Click, TriggerTimer8.Click, TriggerTimer9.Click, TriggerTimer10.Click, TriggerTimer11.Click, TriggerTimer12.Click, TriggerTimer13.Click, TriggerTimer14.Click, TriggerTimer15.Click, TriggerTimer16.Click
        ' Tag holds the 1-based timer number, and the controller gets 0–15. Trailing &H1 starts
        ' the timer, and &H0 in CancelTimer stops it.
        Dim Time As Integer = sender.tag - 1
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6B, Time, &H1})
    End Sub

    Private Sub CancelTimer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTimer1.Click, CancelTimer2.Click, CancelTimer3.Click, CancelTimer4.Click, CancelTimer5.Click, CancelTimer6.Click, CancelTimer7.Click, CancelTimer8.Click, CancelTimer9.Click, CancelTimer10.Click, CancelTimer11.Click, CancelTimer12.Click, CancelTimer13.Click, CancelTimer14.Click, CancelTimer15.Click, CancelTimer16.Click
        Dim Time As Integer = sender.tag - 1
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6B, Time, &H0})
    End Sub

    Private Sub TriggerEvent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriggerEvent.SelectedIndexChanged

    End Sub

    Private Sub TriggerAgain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TriggerAgain.Click
        ' The event number sent is the combo's zero-based selected index.
        If TriggerEvent.SelectedIndex < 0 Then Exit Sub
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H6C, TriggerEvent.SelectedIndex})
    End Sub

    Private Sub DetailMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailMap.Click
        ' Polling pauses while the modal dialog shares NCDComponent1 and resumes when it closes.
        Timer1.Enabled = False
        Dim RelayMap As New frmRelayStatusMap
        RelayMap.NCDComponent1 = NCDComponent1
        RelayMap.ShowDialog()
        RelayMap.Dispose()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Decodes one relay from the 32-byte RelayStat reply. Relay is 1–32 and equals (Bank - 1) * 8
    ''' + Bit + 1, with Bank 1–4 and Bit 0–7, so relay 11 is Bank 2, Bit 2. Each kind of flag takes
    ''' a block of four bytes, one per bank: Bank - 1 (bytes 0–3) is the ProXR state, Bank + 3 (4–7)
    ''' the Reactor state, Bank + 7 (8–11) the Ixbelio state, Bank + 11 (12–15) ProXR control, Bank
    ''' + 15 (16–19) Reactor control, and Bank + 19 and Bank + 23 (20–27) the two masking bits.
    ''' Bytes 28–31 are not read here. The tests run in order of precedence: a set ProXR control bit
    ''' wins over everything. Otherwise either masking bit puts the relay under masking, where both
    ''' bits set means AND and one bit means OR of the Reactor and Ixbelio states. With no masking,
    ''' the Reactor control bit picks Reactor and a clear bit falls through to Ixbelio. Colours are
    ''' copied from the legend labels, so restyling a legend label restyles every relay in that
    ''' condition.
    ''' </summary>
    Sub EvalFinalState(ByVal Relay As Byte, ByVal Bank As Byte, ByVal Bit As Byte)
        Dim x As Byte

        ' x is 1 shifted left by Bit, e.g. Bit 5 gives &H20. A Bit outside 0–7 leaves x at 0, and
        ' every (value And x) = x test below then passes.
        If Bit = 0 Then x = &H1
        If Bit = 1 Then x = &H2
        If Bit = 2 Then x = &H4
        If Bit = 3 Then x = &H8
        If Bit = 4 Then x = &H10
        If Bit = 5 Then x = &H20
        If Bit = 6 Then x = &H40
        If Bit = 7 Then x = &H80

        'The next step figures out if the relay is being controlled by ProXR, Ixbelio, or Reactor
        'This code assumes Ixbelio, Reactor and ProXR share the same datatable for relay control
        If (RelayStat(Bank + 11) And x) = x Then
            'Relay is under ProXR control
            'Now, figure out if relay is on or off?
            If (RelayStat(Bank - 1) And x) = x Then
                'This relay is being controlled by ProXR and it's on
                RelayArray(Relay - 1).forecolor = ProXROn.ForeColor
                RelayArray(Relay - 1).backcolor = ProXROn.BackColor
                RelayArray(Relay - 1).text = "1"
            Else
                'This relay is being controlled by ProXR and it's off
                RelayArray(Relay - 1).forecolor = ProXRControlled.ForeColor
                RelayArray(Relay - 1).backcolor = ProXRControlled.BackColor
                RelayArray(Relay - 1).text = "0"
            End If
        Else
            'Relay is not under ProXR control
            If ((RelayStat(Bank + 19) And x) = 0) And ((RelayStat(Bank + 23) And x) = 0) Then
                'Relay is NOT under control of masking protection
                'Relay could be under Ixbelio or Reactor control
                'Now, figure out if Ixbelio or Reactor is controlling the relay

                If (RelayStat(Bank + 15) And x) = x Then
                    'The relay is being controlled by the Reactor and we have to figure out if it's on or off
                    If (RelayStat(Bank + 3) And x) = x Then
                        'This relay is being controlled by the Reactor and it's on
                        RelayArray(Relay - 1).forecolor = ReactorOn.ForeColor
                        RelayArray(Relay - 1).backcolor = ReactorOn.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        'This relay is being controlled by the Reactor but it's off
                        RelayArray(Relay - 1).forecolor = ReactorControlled.ForeColor
                        RelayArray(Relay - 1).backcolor = ReactorControlled.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                Else
                    ' The relay must be under Ixbelio control
                    If (RelayStat(Bank + 7) And x) = x Then
                        'This relay is being controlled by Ixbelio and it's on
                        RelayArray(Relay - 1).forecolor = IxbelioOn.ForeColor
                        RelayArray(Relay - 1).backcolor = IxbelioOn.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        'This relay is being controlled by Ixbelio but it's off
                        RelayArray(Relay - 1).forecolor = IxbelioControlled.ForeColor
                        RelayArray(Relay - 1).backcolor = IxbelioControlled.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                End If
            Else
                'Relay is under control of masking protection
                If ((RelayStat(Bank + 19) And x) = x And (RelayStat(Bank + 23) And x) = x) Then
                    'AND Masking Protection Enabled
                    If ((RelayStat(Bank + 3) And x) = x And (RelayStat(Bank + 7) And x) = x) Then
                        'Masking protection is applied to this relay and is in its on state
                        RelayArray(Relay - 1).forecolor = MaskAND_On.ForeColor
                        RelayArray(Relay - 1).backcolor = MaskAND_On.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        'Masking protection is applied to this relay and it's in off state
                        RelayArray(Relay - 1).forecolor = MaskAND_Off.ForeColor
                        RelayArray(Relay - 1).backcolor = MaskAND_Off.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                Else
                    'OR Masking Protection Enabled
                    If ((RelayStat(Bank + 3) And x) = x Or (RelayStat(Bank + 7) And x) = x) Then
                        'Masking protection is applied to this relay and is in its on state
                        RelayArray(Relay - 1).forecolor = MaskOR_On.ForeColor
                        RelayArray(Relay - 1).backcolor = MaskOR_On.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        'Masking protection is applied to this relay and it's in off state
                        RelayArray(Relay - 1).forecolor = MaskOR_Off.ForeColor
                        RelayArray(Relay - 1).backcolor = MaskOR_Off.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub GiveControlOfThisRelayToIxbelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToIxbelioToolStripMenuItem.Click
        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim relaytagbasedonbank As Byte
        Dim owner As ContextMenuStrip = DirectCast(item.Owner, ContextMenuStrip)
        Dim relaybank As Byte
        ' SourceControl is the relay label the menu was opened on; its Tag is expected to hold the
        ' relay number 1–32.
        Dim actualrelay As Byte = owner.SourceControl.Tag

        relaytagbasedonbank = 0
        relaybank = 0

        ' Splits the relay tag into bank and position. relaybank ends as 1 for relays 1–8, 2 for
        ' 9–16, 3 for 17–24 and 4 for 25–32, and relaytagbasedonbank counts 1–8 within the bank.
        ' Relay 11 gives bank 2 and count 3.
        For x As Byte = 1 To actualrelay
            If x = 1 Then
                relaybank = relaybank + 1
            End If

            If x = 9 Then
                relaybank = relaybank + 1
            End If

            If x = 17 Then
                relaybank = relaybank + 1
            End If

            If x = 25 Then
                relaybank = relaybank + 1
            End If

            relaytagbasedonbank = relaytagbasedonbank + 1

            If relaytagbasedonbank = 9 Then
                relaytagbasedonbank = 1
            End If
        Next

        ' Makes the position zero-based, so relay 11 gives 2 and the command byte below is &H64 +
        ' 2 = &H66.
        relaytagbasedonbank = relaytagbasedonbank - 1

        ' Ixbelio uses base &H64 per position. The other modes use base &H6C and are told apart
        ' by the trailing byte.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H40, &H64 + relaytagbasedonbank, relaybank})
        GiveControl.Close()
    End Sub

    Private Sub GiveControlOfThisRelayToProXRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToProXRToolStripMenuItem.Click
        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim relaytagbasedonbank As Byte
        Dim owner As ContextMenuStrip = DirectCast(item.Owner, ContextMenuStrip)
        Dim relaybank As Byte
        Dim actualrelay As Byte = owner.SourceControl.Tag

        relaytagbasedonbank = 0
        relaybank = 0

        ' Same bank and position split as in the Ixbelio handler.
        For x As Byte = 1 To actualrelay
            If x = 1 Then
                relaybank = relaybank + 1
            End If

            If x = 9 Then
                relaybank = relaybank + 1
            End If

            If x = 17 Then
                relaybank = relaybank + 1
            End If

            If x = 25 Then
                relaybank = relaybank + 1
            End If

            relaytagbasedonbank = relaytagbasedonbank + 1

            If relaytagbasedonbank = 9 Then
                relaytagbasedonbank = 1
            End If
        Next

        relaytagbasedonbank = relaytagbasedonbank - 1

        ' Same bank and position as the Ixbelio handler, but base &H6C and no trailing mode byte,
        ' so relay 11 sends &H40, &H6E, 2.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H40, &H6C + relaytagbasedonbank, relaybank})
        GiveControl.Close()

    End Sub

    Private Sub GiveControlOfThisRelayToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToReactorToolStripMenuItem.Click
        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim relaytagbasedonbank As Byte
        Dim owner As ContextMenuStrip = DirectCast(item.Owner, ContextMenuStrip)
        Dim relaybank As Byte
        Dim actualrelay As Byte = owner.SourceControl.Tag

        relaytagbasedonbank = 0
        relaybank = 0

        ' Same bank and position split as in the Ixbelio handler.
        For x As Byte = 1 To actualrelay
            If x = 1 Then
                relaybank = relaybank + 1
            End If

            If x = 9 Then
                relaybank = relaybank + 1
            End If

            If x = 17 Then
                relaybank = relaybank + 1
            End If

            If x = 25 Then
                relaybank = relaybank + 1
            End If

            relaytagbasedonbank = relaytagbasedonbank + 1

            If relaytagbasedonbank = 9 Then
                relaytagbasedonbank = 1
            End If
        Next

        relaytagbasedonbank = relaytagbasedonbank - 1

        ' Trailing &H1 selects Reactor on the &H6C command. &H2 and &H3 in the next two handlers
        ' select the two masking modes.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H40, &H6C + relaytagbasedonbank, relaybank, &H1})
        GiveControl.Close()

    End Sub

    Private Sub IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Click
        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim relaytagbasedonbank As Byte
        Dim owner As ContextMenuStrip = DirectCast(item.Owner, ContextMenuStrip)
        Dim relaybank As Byte
        Dim actualrelay As Byte = owner.SourceControl.Tag

        relaytagbasedonbank = 0
        relaybank = 0

        ' Same bank and position split as in the Ixbelio handler.
        For x As Byte = 1 To actualrelay
            If x = 1 Then
                relaybank = relaybank + 1
            End If

            If x = 9 Then
                relaybank = relaybank + 1
            End If

            If x = 17 Then
                relaybank = relaybank + 1
            End If

            If x = 25 Then
                relaybank = relaybank + 1
            End If

            relaytagbasedonbank = relaytagbasedonbank + 1

            If relaytagbasedonbank = 9 Then
                relaytagbasedonbank = 1
            End If
        Next

        relaytagbasedonbank = relaytagbasedonbank - 1

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H40, &H6C + relaytagbasedonbank, relaybank, &H2})
        GiveControl.Close()
    End Sub

    Private Sub IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Click
        Dim item As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        Dim relaytagbasedonbank As Byte
        Dim owner As ContextMenuStrip = DirectCast(item.Owner, ContextMenuStrip)
        Dim relaybank As Byte
        Dim actualrelay As Byte = owner.SourceControl.Tag

        relaytagbasedonbank = 0
        relaybank = 0

        ' Same bank and position split as in the Ixbelio handler.
        For x As Byte = 1 To actualrelay
            If x = 1 Then
                relaybank = relaybank + 1
            End If

            If x = 9 Then
                relaybank = relaybank + 1
            End If

            If x = 17 Then
                relaybank = relaybank + 1
            End If

            If x = 25 Then
                relaybank = relaybank + 1
            End If

            relaytagbasedonbank = relaytagbasedonbank + 1

            If relaytagbasedonbank = 9 Then
                relaytagbasedonbank = 1
            End If
        Next

        relaytagbasedonbank = relaytagbasedonbank - 1

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H40, &H6C + relaytagbasedonbank, relaybank, &H3})
        GiveControl.Close()
    End Sub

    Private Sub GiveAllRelaysToProXRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToProXRToolStripMenuItem.Click
        ' Polling stays off while 32 commands go out. Each command's one-byte reply is read before
        ' the next is sent, so the poll's requests cannot interleave with them.
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        Dim relaybank As Byte
        Dim relaytag As Integer
        Dim relaysperbank As Byte

        relaybank = 0
        relaybank = 0

        For x As Byte = 1 To 4
            relaybank = x

            For y As Byte = 0 To 7
                relaysperbank = y
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H40, &H6C + relaysperbank, relaybank})
                relaytag = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ' Runs from 0 to 31; bank 3, position 5 gives 3 * 8 + 5 - 8 = 21.
                ProgressBar1.Value = relaybank * 8 + relaysperbank - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    Private Sub GiveAllRelaysToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        Dim relaybank As Byte
        Dim relaytag As Integer
        Dim relaysperbank As Byte

        relaybank = 0
        relaybank = 0

        For x As Byte = 1 To 4
            relaybank = x

            For y As Byte = 0 To 7
                relaysperbank = y
                ' Same loop as the ProXR version, with the trailing &H1 for Reactor as in the
                ' single-relay handler.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&H40, &H6C + relaysperbank, relaybank, &H1})
                relaytag = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = relaybank * 8 + relaysperbank - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

End Class
