Imports ConfigurationUtility.NCDLib

Partial Public Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls the board once per tick and redraws the screen from its 32-byte reply. This handler
    ''' reads only bytes 0-3 (ProXR bank), 4-7 (Reactor bank), 8-11 (Tara bank), 28 (flags) and 31
    ''' (signal strength). Within a bank the lowest bit comes first, so control index = (byte offset
    ''' within the bank) * 8 + bit number.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' With the timer off for the whole poll, the next interval is counted from the end of this
        ' one. Ticks therefore do not stack up while the board is slow to answer. The timer is
        ' switched back on only at the bottom of the method.
        Timer1.Enabled = False
        ' Leaving here skips the re-enable at the end. While FormLoading is True, one tick stops
        ' polling until other code sets Timer1.Enabled again.
        If FormLoading = True Then Exit Sub
        ' The request must be written before the read below, which takes the next 32 bytes as the
        ' answer to this command.
        WriteBytesAPI(NCDComponent1, True, New Byte() {254, 124, 0, 1})
        ' RelayStat is overwritten before any check. After a failed or short read it no longer
        ' holds the last good reply, even though the screen still shows that reply.
        RelayStat = ReadBytesAPI(NCDComponent1, True, 32)
        ' rcount is the index into whichever control array is being filled, and it is set back to
        ' 0 at the start of each bank.
        Dim rcount As Integer = 0
        ' When the read returns Nothing, every control keeps the values from the last good poll.
        ' Nothing is cleared or greyed out.
        If RelayStat IsNot Nothing Then
            ' Any length other than exactly 32 drops the whole reply. This also keeps the fixed
            ' indexes below, up to 31, inside the array.
            If RelayStat.Length = 32 Then
                ' Byte 28 drives Flag1 to Flag8, from bit value 1 for Flag1 up to 128 for Flag8.
                ' For example, a byte of 5 (1 + 4) shows Flag1 and Flag3 as an orange "1" and the
                ' other six as a white "0". Every flag is written on each poll, so a cleared bit
                ' always returns its flag to white.
                If ((CInt(RelayStat(28)) And 1) = 1) Then
                    ' Mask 1 tests bit 0 of byte 28. The result is compared with the mask itself,
                    ' so other set bits do not matter. A byte of 254 still sends Flag1 to the
                    ' white branch, because 254 And 1 = 0.
                    Flag1.BackColor = Color.Orange
                    Flag1.Text = "1"
                Else
                    ' Reached whenever bit 0 is clear, including a byte of 0. BackColor and Text
                    ' are set together, so a label that was orange on the last poll cannot keep
                    ' its colour with a "0" in it.
                    Flag1.BackColor = Color.White
                    Flag1.Text = "0"
                End If
                ' Mask 2 tests bit 1. For a byte of 6 (4 + 2), 6 And 2 = 2 turns Flag2 orange,
                ' while 6 And 1 = 0 already sent Flag1 to white.
                If ((CInt(RelayStat(28)) And 2) = 2) Then
                    Flag2.BackColor = Color.Orange
                    Flag2.Text = "1"
                Else
                    Flag2.BackColor = Color.White
                    Flag2.Text = "0"
                End If
                ' Mask 4 tests bit 2. A byte of 12 (8 + 4) turns Flag3 and Flag4 orange and leaves
                ' the other six flags white.
                If ((CInt(RelayStat(28)) And 4) = 4) Then
                    Flag3.BackColor = Color.Orange
                    Flag3.Text = "1"
                Else
                    Flag3.BackColor = Color.White
                    Flag3.Text = "0"
                End If
                ' Mask 8 tests bit 3. With a byte of 9 (8 + 1), 9 And 8 = 8, so Flag4 goes orange
                ' together with Flag1.
                If ((CInt(RelayStat(28)) And 8) = 8) Then
                    Flag4.BackColor = Color.Orange
                    Flag4.Text = "1"
                Else
                    Flag4.BackColor = Color.White
                    Flag4.Text = "0"
                End If
                ' Mask 16 tests bit 4. A byte of 240 (128 + 64 + 32 + 16) turns Flag5 to Flag8
                ' orange and Flag1 to Flag4 white. A byte of 255 turns all eight orange.
                If ((CInt(RelayStat(28)) And 16) = 16) Then
                    Flag5.BackColor = Color.Orange
                    Flag5.Text = "1"
                Else
                    Flag5.BackColor = Color.White
                    Flag5.Text = "0"
                End If
                ' Mask 32 tests bit 5. A byte of 48 (32 + 16) turns only Flag5 and Flag6 orange.
                If ((CInt(RelayStat(28)) And 32) = 32) Then
                    Flag6.BackColor = Color.Orange
                    Flag6.Text = "1"
                Else
                    Flag6.BackColor = Color.White
                    Flag6.Text = "0"
                End If
                ' Mask 64 tests bit 6. With a byte of 192 (128 + 64), Flag7 and Flag8 are the only
                ' orange flags.
                If ((CInt(RelayStat(28)) And 64) = 64) Then
                    Flag7.BackColor = Color.Orange
                    Flag7.Text = "1"
                Else
                    Flag7.BackColor = Color.White
                    Flag7.Text = "0"
                End If
                ' Mask 128 tests bit 7, the top bit of the byte. Each flag block names its own
                ' label, so these eight blocks could run in any order. The relay blocks below are
                ' different, because there the shared rcount ties each block to its box.
                If ((CInt(RelayStat(28)) And 128) = 128) Then
                    Flag8.BackColor = Color.Orange
                    Flag8.Text = "1"
                Else
                    Flag8.BackColor = Color.White
                    Flag8.Text = "0"
                End If

                ' Byte 31 goes into RSSI.Value unchanged, so the control's range must cover every
                ' byte value from 0 to 255 that the board can send.
                RSSI.Value = RelayStat(31)
                ' The text is taken from RSSI.Value, not from RelayStat(31). It therefore shows
                ' the value the control accepted, and the Integer becomes a string by implicit
                ' conversion, so 87 shows as "87". If the assignment above throws, this line never
                ' runs.
                RSSI_Text.Text = RSSI.Value

                ' Bytes 0 to 3 fill ProXRArray(0) to ProXRArray(31), eight per byte, lowest bit
                ' first. For example, RelayStat(1) = 3 shows ProXRArray(8) and ProXRArray(9) as a
                ' lime "1" and clears 10 to 15. ProXRArray, ReactorArray and IxbelioArray must
                ' each hold at least 32 elements.
                rcount = rcount + 0
                ' The + 0 above leaves rcount at 0, so bit 0 of byte 0 lands on ProXRArray(0). The
                ' lowercase text and backcolor bind to the same members as Text and BackColor,
                ' because Visual Basic ignores case in names.
                If ((CInt(RelayStat(0)) And 1) = 1) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ' A cleared bit rewrites both the text and the colour. A ProXR relay that
                    ' switched off since the last poll therefore goes from lime back to white with
                    ' "0".
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                ' Each block moves rcount on by exactly one before testing the next mask. A
                ' block's position alone ties it to its control, so dropping or reordering a block
                ' shifts every later relay onto the wrong box.
                rcount = rcount + 1
                ' rcount is now 1. With RelayStat(0) = 2, mask 1 above failed and this test
                ' passes, so ProXRArray(0) shows a white "0" and ProXRArray(1) shows a lime "1".
                If ((CInt(RelayStat(0)) And 2) = 2) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' rcount is 2 here, so mask 4 decides ProXRArray(2). With RelayStat(0) = 5 (4 +
                ' 1), boxes 0 and 2 turn lime and box 1 stays white.
                If ((CInt(RelayStat(0)) And 4) = 4) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 8 goes to ProXRArray(3). A byte of 15 turns boxes 0 to 3 lime, and the four
                ' higher-bit blocks of this byte then clear boxes 4 to 7.
                If ((CInt(RelayStat(0)) And 8) = 8) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' rcount is 4 and mask 16 is bit 4. Here the index matches the bit number only
                ' because this is byte 0, whose offset within the bank adds nothing.
                If ((CInt(RelayStat(0)) And 16) = 16) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 32 decides ProXRArray(5). For RelayStat(0) = 96 (64 + 32), boxes 5 and 6
                ' are the only lime boxes among indexes 0 to 7.
                If ((CInt(RelayStat(0)) And 32) = 32) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 64 decides ProXRArray(6). The ProXR boxes get only text and back colour
                ' here, so their ForeColor stays whatever was set elsewhere.
                If ((CInt(RelayStat(0)) And 64) = 64) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 128, the top bit of byte 0, decides ProXRArray(7). A byte of 128 lights
                ' this box alone among the first eight.
                If ((CInt(RelayStat(0)) And 128) = 128) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' rcount carries on at 8 here rather than restarting, so byte 1 bit 0 lands on
                ' ProXRArray(8).
                If ((CInt(RelayStat(1)) And 1) = 1) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' rcount is 9, so mask 2 of byte 1 decides ProXRArray(9). With RelayStat(1) = 2,
                ' box 8 shows white "0" and box 9 shows lime "1".
                If ((CInt(RelayStat(1)) And 2) = 2) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 1 goes to ProXRArray(10), because 1 * 8 + 2 = 10.
                If ((CInt(RelayStat(1)) And 4) = 4) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 1 goes to ProXRArray(11). A byte of 15 here turns boxes 8 to 11
                ' lime and clears 12 to 15.
                If ((CInt(RelayStat(1)) And 8) = 8) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 1 decides ProXRArray(12), because 1 * 8 + 4 = 12.
                If ((CInt(RelayStat(1)) And 16) = 16) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 1 decides ProXRArray(13). With RelayStat(1) = 48, boxes 12 and
                ' 13 are lit.
                If ((CInt(RelayStat(1)) And 32) = 32) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 1 decides ProXRArray(14), because 8 + 6 = 14.
                If ((CInt(RelayStat(1)) And 64) = 64) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 1 decides ProXRArray(15), the last box this byte controls. A
                ' byte of 255 lights boxes 8 to 15.
                If ((CInt(RelayStat(1)) And 128) = 128) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Byte 2 continues at index 16, so mask 1 here writes ProXRArray(16).
                If ((CInt(RelayStat(2)) And 1) = 1) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' rcount is 17, so mask 2 of byte 2 decides ProXRArray(17), because 2 * 8 + 1 =
                ' 17.
                If ((CInt(RelayStat(2)) And 2) = 2) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 2 decides ProXRArray(18). With RelayStat(2) = 6, boxes 17 and 18
                ' turn lime and box 16 clears.
                If ((CInt(RelayStat(2)) And 4) = 4) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 2 decides ProXRArray(19), because 16 + 3 = 19.
                If ((CInt(RelayStat(2)) And 8) = 8) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 2 decides ProXRArray(20). A byte of 240 lights boxes 20 to 23
                ' and clears 16 to 19.
                If ((CInt(RelayStat(2)) And 16) = 16) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 2 decides ProXRArray(21). With RelayStat(2) = 96, boxes 21 and
                ' 22 are lit.
                If ((CInt(RelayStat(2)) And 32) = 32) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 2 decides ProXRArray(22), because 16 + 6 = 22.
                If ((CInt(RelayStat(2)) And 64) = 64) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 2 decides ProXRArray(23), the top box for this byte.
                If ((CInt(RelayStat(2)) And 128) = 128) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Byte 3 continues at index 24. Its mask 128 below writes ProXRArray(31), the last
                ' element this bank uses.
                If ((CInt(RelayStat(3)) And 1) = 1) Then
                    ' rcount is 24 on entry, so a set bit 0 in byte 3 shows "1" on ProXRArray(24).
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 2 of byte 3 decides ProXRArray(25), because 3 * 8 + 1 = 25.
                If ((CInt(RelayStat(3)) And 2) = 2) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 3 decides ProXRArray(26). With RelayStat(3) = 7, boxes 24 to 26
                ' turn lime.
                If ((CInt(RelayStat(3)) And 4) = 4) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 3 decides ProXRArray(27), because 24 + 3 = 27.
                If ((CInt(RelayStat(3)) And 8) = 8) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 3 decides ProXRArray(28). A byte of 16 lights this box alone
                ' among 24 to 31.
                If ((CInt(RelayStat(3)) And 16) = 16) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 3 decides ProXRArray(29), because 24 + 5 = 29.
                If ((CInt(RelayStat(3)) And 32) = 32) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 3 decides ProXRArray(30). With RelayStat(3) = 192, boxes 30 and
                ' 31 are the only lit boxes in this byte.
                If ((CInt(RelayStat(3)) And 64) = 64) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 3 decides ProXRArray(31). No increment follows this block, so
                ' rcount ends the ProXR bank at 31.
                If ((CInt(RelayStat(3)) And 128) = 128) Then
                    ProXRArray(rcount).text = "1"
                    ProXRArray(rcount).backcolor = Color.Lime
                Else
                    ' At this point all 32 ProXR boxes have been rewritten from bytes 0 to 3 of
                    ' this reply, so none keeps a value from an earlier poll.
                    ProXRArray(rcount).text = "0"
                    ProXRArray(rcount).backcolor = Color.White
                End If

                'Reactor Relay Status
                rcount = 0
                ' rcount was reset to 0 just above, so the Reactor bank starts again at
                ' ReactorArray(0). Bytes 4 to 7 fill indexes 0 to 31 in the same order as the
                ' ProXR bank. For example, RelayStat(6) = 128 sets only ReactorArray(23) among
                ' indexes 16 to 23.
                rcount = rcount + 0
                ' Byte 4 bit 0 goes to ReactorArray(0). Reactor boxes use red for a set bit where
                ' ProXR uses lime, and their ForeColor is not written here either.
                If ((CInt(RelayStat(4)) And 1) = 1) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ' A cleared Reactor bit resets the box to white with "0", so a relay that
                    ' dropped out no longer shows red.
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                ' rcount becomes 1, which moves the next test onto ReactorArray(1).
                rcount = rcount + 1
                ' Mask 2 of byte 4 decides ReactorArray(1). With RelayStat(4) = 3, boxes 0 and 1
                ' turn red.
                If ((CInt(RelayStat(4)) And 2) = 2) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 4 decides ReactorArray(2). With a byte of 4, box 2 is the only
                ' red box among 0 to 7.
                If ((CInt(RelayStat(4)) And 4) = 4) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 4 decides ReactorArray(3). A byte of 15 turns boxes 0 to 3 red.
                If ((CInt(RelayStat(4)) And 8) = 8) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 4 decides ReactorArray(4), matching the ProXR mapping at the
                ' same bit.
                If ((CInt(RelayStat(4)) And 16) = 16) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 4 decides ReactorArray(5). With RelayStat(4) = 33 (32 + 1),
                ' boxes 0 and 5 are red.
                If ((CInt(RelayStat(4)) And 32) = 32) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 4 decides ReactorArray(6).
                If ((CInt(RelayStat(4)) And 64) = 64) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 4 decides ReactorArray(7), the last box for the bank's first
                ' byte.
                If ((CInt(RelayStat(4)) And 128) = 128) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Byte 5 continues at ReactorArray(8).
                If ((CInt(RelayStat(5)) And 1) = 1) Then
                    ' Byte 5 bit 0 shows on ReactorArray(8), because rcount reached 8 after the
                    ' eight byte-4 blocks.
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 2 of byte 5 decides ReactorArray(9), because 1 * 8 + 1 = 9.
                If ((CInt(RelayStat(5)) And 2) = 2) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 5 decides ReactorArray(10). With RelayStat(5) = 5, boxes 8 and 10
                ' are red and box 9 is white.
                If ((CInt(RelayStat(5)) And 4) = 4) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 5 decides ReactorArray(11).
                If ((CInt(RelayStat(5)) And 8) = 8) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 5 decides ReactorArray(12). A byte of 240 turns boxes 12 to 15
                ' red.
                If ((CInt(RelayStat(5)) And 16) = 16) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 5 decides ReactorArray(13), because 8 + 5 = 13.
                If ((CInt(RelayStat(5)) And 32) = 32) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 5 decides ReactorArray(14).
                If ((CInt(RelayStat(5)) And 64) = 64) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 5 decides ReactorArray(15). With a byte of 255, boxes 8 to 15
                ' are all red.
                If ((CInt(RelayStat(5)) And 128) = 128) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Byte 6 continues at ReactorArray(16).
                If ((CInt(RelayStat(6)) And 1) = 1) Then
                    ' Byte 6 bit 0 shows on ReactorArray(16).
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 2 of byte 6 decides ReactorArray(17), because 2 * 8 + 1 = 17.
                If ((CInt(RelayStat(6)) And 2) = 2) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 6 decides ReactorArray(18). With RelayStat(6) = 12, boxes 18 and
                ' 19 turn red.
                If ((CInt(RelayStat(6)) And 4) = 4) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 6 decides ReactorArray(19).
                If ((CInt(RelayStat(6)) And 8) = 8) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 6 decides ReactorArray(20), because 16 + 4 = 20.
                If ((CInt(RelayStat(6)) And 16) = 16) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 6 decides ReactorArray(21).
                If ((CInt(RelayStat(6)) And 32) = 32) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 6 decides ReactorArray(22). A byte of 64 lights this box alone
                ' among 16 to 23.
                If ((CInt(RelayStat(6)) And 64) = 64) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 6 decides ReactorArray(23).
                If ((CInt(RelayStat(6)) And 128) = 128) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Byte 7 continues at ReactorArray(24) and ends at ReactorArray(31).
                If ((CInt(RelayStat(7)) And 1) = 1) Then
                    ' Byte 7 bit 0 shows on ReactorArray(24). A byte of 1 lights this box alone
                    ' among 24 to 31.
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 2 of byte 7 decides ReactorArray(25), because 3 * 8 + 1 = 25.
                If ((CInt(RelayStat(7)) And 2) = 2) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 7 decides ReactorArray(26).
                If ((CInt(RelayStat(7)) And 4) = 4) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 7 decides ReactorArray(27). With RelayStat(7) = 10 (8 + 2), boxes
                ' 25 and 27 are red.
                If ((CInt(RelayStat(7)) And 8) = 8) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 7 decides ReactorArray(28).
                If ((CInt(RelayStat(7)) And 16) = 16) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 7 decides ReactorArray(29), because 24 + 5 = 29.
                If ((CInt(RelayStat(7)) And 32) = 32) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 7 decides ReactorArray(30).
                If ((CInt(RelayStat(7)) And 64) = 64) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 7 decides ReactorArray(31), the highest Reactor index written.
                ' With a byte of 128, only box 31 is red in this byte.
                If ((CInt(RelayStat(7)) And 128) = 128) Then
                    ReactorArray(rcount).text = "1"
                    ReactorArray(rcount).backcolor = Color.Red
                Else
                    ReactorArray(rcount).text = "0"
                    ReactorArray(rcount).backcolor = Color.White
                End If
                ' Without this reset the Tara bank would start writing at index 31 instead of 0,
                ' and every Tara box would be off by 31.
                rcount = 0
                'Tara Relay Status
                rcount = rcount + 0
                ' Bytes 8 to 11 fill IxbelioArray(0) to IxbelioArray(31), lowest bit first. For
                ' example, RelayStat(10) = 16 sets IxbelioArray(20), because byte 10 covers
                ' indexes 16 to 23 and 16 is bit 4.
                If ((CInt(RelayStat(8)) And 1) = 1) Then
                    ' Byte 8 bit 0 sets IxbelioArray(0) to "1". The Tara bank is the only one
                    ' whose set state changes the text colour as well as the back colour.
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    ' The text turns white here so the "1" can be read on the blue back colour.
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    ' The set state turns the text white, so the cleared state has to put it back
                    ' to black. Without this, a relay that switches off would show white text on a
                    ' white box. Unlike the other two banks, the Tara boxes have both colours
                    ' written on every poll.
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                ' rcount goes from 0 to 1, which moves the next test onto IxbelioArray(1).
                rcount = rcount + 1
                ' Mask 2 of byte 8 decides IxbelioArray(1). With RelayStat(8) = 3, boxes 0 and 1
                ' turn blue with white text.
                If ((CInt(RelayStat(8)) And 2) = 2) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 8 decides IxbelioArray(2). A cleared bit here turns the box white
                ' with black "0".
                If ((CInt(RelayStat(8)) And 4) = 4) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 8 decides IxbelioArray(3). With a byte of 8, box 3 is the only
                ' blue box among 0 to 7.
                If ((CInt(RelayStat(8)) And 8) = 8) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 8 decides IxbelioArray(4).
                If ((CInt(RelayStat(8)) And 16) = 16) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 8 decides IxbelioArray(5). A byte of 48 turns boxes 4 and 5
                ' blue.
                If ((CInt(RelayStat(8)) And 32) = 32) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 8 decides IxbelioArray(6).
                If ((CInt(RelayStat(8)) And 64) = 64) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 8 decides IxbelioArray(7), the top box for the first Tara byte.
                If ((CInt(RelayStat(8)) And 128) = 128) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Byte 9 continues at IxbelioArray(8).
                If ((CInt(RelayStat(9)) And 1) = 1) Then
                    ' This is the set branch for byte 9 bit 0, so IxbelioArray(8) turns blue with
                    ' white text.
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 2 of byte 9 decides IxbelioArray(9), because 8 + 1 = 9.
                If ((CInt(RelayStat(9)) And 2) = 2) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 9 decides IxbelioArray(10). With RelayStat(9) = 6, boxes 9 and 10
                ' are blue.
                If ((CInt(RelayStat(9)) And 4) = 4) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 9 decides IxbelioArray(11).
                If ((CInt(RelayStat(9)) And 8) = 8) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 9 decides IxbelioArray(12). A byte of 240 turns boxes 12 to 15
                ' blue.
                If ((CInt(RelayStat(9)) And 16) = 16) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 9 decides IxbelioArray(13).
                If ((CInt(RelayStat(9)) And 32) = 32) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 9 decides IxbelioArray(14), because 8 + 6 = 14.
                If ((CInt(RelayStat(9)) And 64) = 64) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 9 decides IxbelioArray(15).
                If ((CInt(RelayStat(9)) And 128) = 128) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Byte 10 continues at IxbelioArray(16).
                If ((CInt(RelayStat(10)) And 1) = 1) Then
                    ' This is the set branch for byte 10 bit 0, so IxbelioArray(16) turns blue
                    ' with white text.
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 2 of byte 10 decides IxbelioArray(17).
                If ((CInt(RelayStat(10)) And 2) = 2) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 10 decides IxbelioArray(18). With RelayStat(10) = 5, boxes 16 and
                ' 18 are blue and box 17 is white.
                If ((CInt(RelayStat(10)) And 4) = 4) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 10 decides IxbelioArray(19), because 16 + 3 = 19.
                If ((CInt(RelayStat(10)) And 8) = 8) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 10 decides IxbelioArray(20).
                If ((CInt(RelayStat(10)) And 16) = 16) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 10 decides IxbelioArray(21).
                If ((CInt(RelayStat(10)) And 32) = 32) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 10 decides IxbelioArray(22). A byte of 192 turns boxes 22 and 23
                ' blue.
                If ((CInt(RelayStat(10)) And 64) = 64) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 10 decides IxbelioArray(23).
                If ((CInt(RelayStat(10)) And 128) = 128) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Byte 11 continues at IxbelioArray(24) and ends at IxbelioArray(31).
                If ((CInt(RelayStat(11)) And 1) = 1) Then
                    ' This is the set branch for byte 11 bit 0, so IxbelioArray(24) turns blue
                    ' with white text.
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 2 of byte 11 decides IxbelioArray(25), because 3 * 8 + 1 = 25.
                If ((CInt(RelayStat(11)) And 2) = 2) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 4 of byte 11 decides IxbelioArray(26).
                If ((CInt(RelayStat(11)) And 4) = 4) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 8 of byte 11 decides IxbelioArray(27). With RelayStat(11) = 12, boxes 26
                ' and 27 are blue.
                If ((CInt(RelayStat(11)) And 8) = 8) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 16 of byte 11 decides IxbelioArray(28).
                If ((CInt(RelayStat(11)) And 16) = 16) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 32 of byte 11 decides IxbelioArray(29).
                If ((CInt(RelayStat(11)) And 32) = 32) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 64 of byte 11 decides IxbelioArray(30).
                If ((CInt(RelayStat(11)) And 64) = 64) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                rcount = rcount + 1
                ' Mask 128 of byte 11 decides IxbelioArray(31), the last Tara index. rcount is not
                ' advanced after it.
                If ((CInt(RelayStat(11)) And 128) = 128) Then
                    IxbelioArray(rcount).text = "1"
                    IxbelioArray(rcount).backcolor = Color.Blue
                    IxbelioArray(rcount).forecolor = Color.White
                Else
                    ' Once this branch or the one above has run, all three banks hold this reply's
                    ' state. Bytes 12 to 27, 29 and 30 were never read.
                    IxbelioArray(rcount).text = "0"
                    IxbelioArray(rcount).backcolor = Color.White
                    IxbelioArray(rcount).forecolor = Color.Black
                End If
                ' These calls run only after a full 32-byte reply, and only once the flags, signal
                ' strength and all three banks have been drawn from it. The arguments follow first
                ' = (second - 1) * 8 + third + 1. The first runs 1 to 32, the second 1 to 4 and
                ' the third 0 to 7. For example, EvalPri(19, 3, 2) has 19 = 2 * 8 + 2 + 1.
                EvalPri(1, 1, 0)
                ' EvalPri(2, 1, 1) fits the pattern because (1 - 1) * 8 + 1 + 1 = 2.
                EvalPri(2, 1, 1)
                EvalPri(3, 1, 2)
                EvalPri(4, 1, 3)
                EvalPri(5, 1, 4)
                EvalPri(6, 1, 5)
                EvalPri(7, 1, 6)
                EvalPri(8, 1, 7)
                ' EvalPri(9, 2, 0) is the first call with second = 2, and third starts again at 0,
                ' because (2 - 1) * 8 + 0 + 1 = 9.
                EvalPri(9, 2, 0)
                EvalPri(10, 2, 1)
                EvalPri(11, 2, 2)
                EvalPri(12, 2, 3)
                EvalPri(13, 2, 4)
                EvalPri(14, 2, 5)
                EvalPri(15, 2, 6)
                EvalPri(16, 2, 7)
                ' EvalPri(17, 3, 0) starts the third group of eight, because 2 * 8 + 0 + 1 = 17.
                EvalPri(17, 3, 0)
                EvalPri(18, 3, 1)
                EvalPri(19, 3, 2)
                EvalPri(20, 3, 3)
                EvalPri(21, 3, 4)
                EvalPri(22, 3, 5)
                EvalPri(23, 3, 6)
                EvalPri(24, 3, 7)
                ' EvalPri(25, 4, 0) starts the last group, because 3 * 8 + 0 + 1 = 25.
                EvalPri(25, 4, 0)
                EvalPri(26, 4, 1)
                EvalPri(27, 4, 2)
                EvalPri(28, 4, 3)
                EvalPri(29, 4, 4)
                EvalPri(30, 4, 5)
                EvalPri(31, 4, 6)
                ' EvalPri(32, 4, 7) is the highest triple, because 3 * 8 + 7 + 1 = 32. No call
                ' passes a second argument above 4 or a third above 7.
                EvalPri(32, 4, 7)

                ' Every EvalPri call above finishes before the first EvalFinalState call. Both
                ' lists use the same 32 argument triples in the same order, so a change to one
                ' list needs the matching change in the other.
                EvalFinalState(1, 1, 0)
                ' EvalFinalState(2, 1, 1) uses the same triple as the second EvalPri call, as the
                ' paired lists require.
                EvalFinalState(2, 1, 1)
                EvalFinalState(3, 1, 2)
                EvalFinalState(4, 1, 3)
                EvalFinalState(5, 1, 4)
                EvalFinalState(6, 1, 5)
                EvalFinalState(7, 1, 6)
                EvalFinalState(8, 1, 7)
                ' EvalFinalState(9, 2, 0) begins the second group of eight, matching EvalPri(9, 2,
                ' 0).
                EvalFinalState(9, 2, 0)
                EvalFinalState(10, 2, 1)
                EvalFinalState(11, 2, 2)
                EvalFinalState(12, 2, 3)
                EvalFinalState(13, 2, 4)
                EvalFinalState(14, 2, 5)
                EvalFinalState(15, 2, 6)
                EvalFinalState(16, 2, 7)
                ' EvalFinalState(17, 3, 0) begins the third group, matching EvalPri(17, 3, 0).
                EvalFinalState(17, 3, 0)
                EvalFinalState(18, 3, 1)
                EvalFinalState(19, 3, 2)
                EvalFinalState(20, 3, 3)
                EvalFinalState(21, 3, 4)
                EvalFinalState(22, 3, 5)
                EvalFinalState(23, 3, 6)
                EvalFinalState(24, 3, 7)
                ' EvalFinalState(25, 4, 0) begins the last group, matching EvalPri(25, 4, 0).
                EvalFinalState(25, 4, 0)
                EvalFinalState(26, 4, 1)
                EvalFinalState(27, 4, 2)
                EvalFinalState(28, 4, 3)
                EvalFinalState(29, 4, 4)
                EvalFinalState(30, 4, 5)
                EvalFinalState(31, 4, 6)
                ' This is the last call before the nested If blocks close. After it, control falls
                ' through to the re-enable at the end of the method.
                EvalFinalState(32, 4, 7)
            End If
        End If
        ' This line is reached after a missing, short or full reply alike, so a failed read just
        ' waits for the next tick. If any line above throws, this line is skipped and polling
        ' stays off.
        Timer1.Enabled = True
    End Sub
End Class
