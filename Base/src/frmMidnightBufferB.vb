' Edits three one-byte settings for each of 32 relay banks, stored in the controller's memory at
' addresses 16 to 111, plus a holiday flag at address 142. On load, GetEE reads all 96 bytes into
' three 32-byte arrays. Each byte is shown as a page of eight check boxes, one per bit, and
' RefreshPage swaps pages when the scroll bar picks another bank. OK packs the visible page back
' into its array, writes every array through PutEE inside a command sequence, and reports the
' controller mode with CheckMode. The third row of boxes decides, relay by relay, which of the
' other two rows may be edited.
Imports ConfigurationUtility

Public Class frmMidnightBufferB
    ''' <summary>
    ''' LoadFromChip reads IsOpen on this component and GetEE uses it on every read, so the opener
    ''' must assign it before the form loads.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' Each array holds one byte per bank, and bank n lives at index n-1. Indices 0-15 map to the
    ''' first block of 16 addresses and 16-31 to the second. For example, bank 20 is index 19, which
    ''' is address 35 here, 67 in ProXRRelayStatus and 99 in TimerProXRControl.
    ''' </summary>
    Private TimeRelayState((32) - 1) As Byte
    Private ProXRRelayStatus((32) - 1) As Byte
    Private TimerProXRControl((32) - 1) As Byte
    ''' <summary>
    ''' Names the bank whose bytes the check boxes currently show, so RefreshPage knows where to
    ''' store them before switching pages.
    ''' </summary>
    Private previousBankId As Integer = 1

    ''' <summary>
    ''' These map a relay number from a control box's Tag to the matching time-row and ProXR-row
    ''' boxes. UpdateCheckboxName indexes them, so Load must fill them before any
    ''' SetTimerProXRControl call.
    ''' </summary>
    Private chkTimeRelayStateCollection() As CheckBox
    Private chkProXRRelayStateCollection() As CheckBox
    Private chkTimerProXRControlCollection() As CheckBox

    ''' <summary>
    ''' Read once, when the form is built, and passed to every NCDLib call so reads and writes go
    ''' through the same path.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' The scroll bar value is the one-based bank number. RefreshPage uses value minus one as the
    ''' array index.
    ''' </summary>
    Private Sub scrollSetBank_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scrollSetBank.Scroll
        GroupBox12.Text = "Send Commands to Relay Bank " + scrollSetBank.Value.ToString()

        If scrollSetBank.Value = 0 Then
            GroupBox12.Text = "Send Commands to Relay Bank 0 (All Relay Banks)"
        End If

        RefreshPage()
    End Sub

    Private Sub frmMidnightBuffer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            Text = Text & " (API Mode)"
        End If

        ' Address 142 holds the holiday flag, and any nonzero value read counts as on; a failed
        ' read (-1) leaves the box clear. Only a user's click on the box writes the flag back.
        Dim hol As Integer = GetEE(142)

        If hol <= 0 Then
            Holiday.Checked = False
        Else
            Holiday.Checked = True
        End If

        ' Repaints before the slow reads below.
        Refresh()

        ' ReDim(8) makes nine slots, indices 0-8. Only 0-7 are filled, one per relay.
        ReDim chkTimeRelayStateCollection(8)
        ReDim chkProXRRelayStateCollection(8)
        ReDim chkTimerProXRControlCollection(8)

        chkTimeRelayStateCollection(0) = CheckBoxR1
        chkTimeRelayStateCollection(1) = CheckBoxR2
        chkTimeRelayStateCollection(2) = CheckBoxR3
        chkTimeRelayStateCollection(3) = CheckBoxR4
        chkTimeRelayStateCollection(4) = CheckBoxR5
        chkTimeRelayStateCollection(5) = CheckBoxR6
        chkTimeRelayStateCollection(6) = CheckBoxR7
        chkTimeRelayStateCollection(7) = CheckBoxR8

        chkProXRRelayStateCollection(0) = CheckBoxC1
        chkProXRRelayStateCollection(1) = CheckBoxC2
        chkProXRRelayStateCollection(2) = CheckBoxC3
        chkProXRRelayStateCollection(3) = CheckBoxC4
        chkProXRRelayStateCollection(4) = CheckBoxC5
        chkProXRRelayStateCollection(5) = CheckBoxC6
        chkProXRRelayStateCollection(6) = CheckBoxC7
        chkProXRRelayStateCollection(7) = CheckBoxC8

        chkTimerProXRControlCollection(0) = CheckBoxP1
        chkTimerProXRControlCollection(1) = CheckBoxP2
        chkTimerProXRControlCollection(2) = CheckBoxP3
        chkTimerProXRControlCollection(3) = CheckBoxP4
        chkTimerProXRControlCollection(4) = CheckBoxP5
        chkTimerProXRControlCollection(5) = CheckBoxP6
        chkTimerProXRControlCollection(6) = CheckBoxP7
        chkTimerProXRControlCollection(7) = CheckBoxP8

        previousBankId = 1
        SetTimeRelayState(TimeRelayState(previousBankId))
        SetProXRRelayState(ProXRRelayStatus(previousBankId))
        SetTimerProXRControl(TimerProXRControl(previousBankId))

        ' The form is made visible and the progress bar shown before LoadFromChip, so the user
        ' sees progress during the 96 reads.
        Visible = True
        Bar.Visible = True

        ' Queries the controller and colours the mode button before any memory is read.
        CheckMode()
        Refresh()

        LoadFromChip()
        Bar.Visible = False
    End Sub

    Private Sub RefreshPage()
        ' The current boxes must be stored under the old bank before previousBankId changes, or
        ' edits on the page being left are lost. For example, moving from bank 3 to bank 4 stores
        ' the boxes at index 2, then shows index 3.
        TimeRelayState(previousBankId - 1) = GetTimeRelayState()
        ProXRRelayStatus(previousBankId - 1) = GetProXRRelayState()
        TimerProXRControl(previousBankId - 1) = GetTimerProXRControl()

        previousBankId = scrollSetBank.Value

        SetTimeRelayState(TimeRelayState(previousBankId - 1))
        SetProXRRelayState(ProXRRelayStatus(previousBankId - 1))
        SetTimerProXRControl(TimerProXRControl(previousBankId - 1))
    End Sub

    Private Sub LoadFromChip()
        ' With the port closed, the arrays keep their previous contents, which are all zero on
        ' first load.
        If NCDComponent1.IsOpen = False Then
            Return
        End If

        ' Each buffer has 17 slots, but only 0-15 are filled and copied.
        Dim TimeRelayState0(16) As Byte
        Dim TimeRelayState1(16) As Byte

        Dim ProXRRelayStatus0(16) As Byte
        Dim ProXRRelayStatus1(16) As Byte

        Dim TimerProXRControl0(16) As Byte
        Dim TimerProXRControl1(16) As Byte

        ' Bar.Value steps from 0 to 95 across the six loops, then jumps to 100.
        ' A read with no reply (-1) fits no Byte: its message has been shown and the load stops.
        Try
        For x As Integer = 0 To 15
            Bar.Value = x + 0
            TimeRelayState0(x) = GetEE(16 + x)
        Next

        For x As Integer = 0 To 15
            Bar.Value = x + 16
            TimeRelayState1(x) = GetEE(32 + x)
        Next

        For x As Integer = 0 To 15
            Bar.Value = x + 32
            ProXRRelayStatus0(x) = GetEE(48 + x)
        Next

        For x As Integer = 0 To 15
            Bar.Value = x + 48
            ProXRRelayStatus1(x) = GetEE(64 + x)
        Next

        For x As Integer = 0 To 15
            Bar.Value = x + 64
            TimerProXRControl0(x) = GetEE(80 + x)
        Next

        For x As Integer = 0 To 15
            Bar.Value = x + 80
            TimerProXRControl1(x) = GetEE(96 + x)
        Next
        Catch ex As OverflowException
            Exit Sub
        End Try
        ' The Array.Copy calls below run only after all six loops finish. A load that stopped
        ' early therefore leaves the three arrays untouched.
        Bar.Value = 100

        ' First half of each array: banks 1-16 from the lower block of addresses. The second call
        ' places banks 17-32 from the upper block at index 16.
        Array.Copy(TimeRelayState0, TimeRelayState, 16)
        Array.Copy(TimeRelayState1, 0, TimeRelayState, 16, 16)

        Array.Copy(ProXRRelayStatus0, ProXRRelayStatus, 16)
        Array.Copy(ProXRRelayStatus1, 0, ProXRRelayStatus, 16, 16)

        Array.Copy(TimerProXRControl0, TimerProXRControl, 16)
        Array.Copy(TimerProXRControl1, 0, TimerProXRControl, 16, 16)

        ' Goes back to bank 1 (index 0) and shows its bytes.
        previousBankId = 1
        SetTimeRelayState(TimeRelayState(previousBankId - 1))
        SetProXRRelayState(ProXRRelayStatus(previousBankId - 1))
        SetTimerProXRControl(TimerProXRControl(previousBankId - 1))

        DumpData()
    End Sub

    ''' <summary>
    ''' Sends 254, 53 and the address, then reads one byte. A reply of -1 counts as no answer, and
    ''' the request is tried up to four times. If all four fail, it shows a message and returns -1.
    ''' The result is untyped, so callers that store it in a Byte meet -1 as an OverflowException.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)
        Dim Reply As Object = -1

        For x As Integer = 1 To 4
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
            Reply = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

            If Reply <> -1 Then Exit For
        Next

        If Reply = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

        Return (Reply)
    End Function

    Private Sub DumpData()
        Dim TimeStr As String
        Dim ProXRStr As String
        Dim ProXRControl As String

        TimeStr = ""
        ProXRStr = ""
        ProXRControl = ""

        ' Each byte becomes three hex digits and a space, so 10 gives "00A ". Each string covers
        ' all 32 banks in index order.
        For i As Integer = 0 To 31
            TimeStr = TimeStr & String.Format("{0:X3} ", TimeRelayState(i))
            ProXRStr = ProXRStr & String.Format("{0:X3} ", ProXRRelayStatus(i))
            ProXRControl = ProXRControl & String.Format("{0:X3} ", TimerProXRControl(i))
        Next
    End Sub

    Private Sub SaveToChip()
        'save data
        TimeRelayState(scrollSetBank.Value - 1) = GetTimeRelayState()
        ProXRRelayStatus(scrollSetBank.Value - 1) = GetProXRRelayState()
        TimerProXRControl(scrollSetBank.Value - 1) = GetTimerProXRControl()
        DumpData()

        If NCDComponent1.IsOpen = False Then
            Return
        End If

        ' A single 16-byte buffer is reused for each half of each array, in turn.
        Dim data(15) As Byte

        ' 16-31 : TimeRelayState()
        Array.Copy(TimeRelayState, 0, data, 0, 16)
        ' PutEE shows its own message per address that gets no reply, so a dead link can raise one
        ' message for each of the 96 writes.
        For i As Integer = 0 To 15
            PutEE(i + 16, data(i))
            Bar.Value = i
        Next

        ' 32-47 : TimeRelayState()
        Array.Copy(TimeRelayState, 16, data, 0, 16)

        For i As Integer = 0 To 15
            PutEE(i + 32, data(i))
            Bar.Value = i + 16
        Next

        ' 48-63: ProXRRelayStatus()
        Array.Copy(ProXRRelayStatus, 0, data, 0, 16)

        For i As Integer = 0 To 15
            PutEE(i + 48, data(i))
            Bar.Value = i + 32
        Next

        ' 64-79: ProXRRelayStatus()
        Array.Copy(ProXRRelayStatus, 16, data, 0, 16)

        For i As Integer = 0 To 15
            PutEE(i + 64, data(i))
            Bar.Value = i + 48
        Next

        ' 80-95: TimerProXRControl()
        Array.Copy(TimerProXRControl, 0, data, 0, 16)

        For i As Integer = 0 To 15
            PutEE(i + 80, data(i))
            Bar.Value = i + 64
        Next

        ' 96-111: TimerProXRControl()
        Array.Copy(TimerProXRControl, 16, data, 0, 16)

        For i As Integer = 0 To 15
            PutEE(i + 96, data(i))
            Bar.Value = i + 80
        Next

        ' update checksum
        Threading.Thread.Sleep(30)
        ' The command is sent once, after all 96 bytes are written.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
        Bar.Value = 100
    End Sub

    Private Sub SetTimeRelayState(ByVal status As Byte)
        ' Bit 0 drives R1 and bit 7 drives R8. This is the same bit order GetTimeRelayState uses
        ' when packing, so a page survives being stored and reshown.
        CheckBoxR1.Checked = NCDLib.Math.GetBit(status, 0)
        CheckBoxR2.Checked = NCDLib.Math.GetBit(status, 1)
        CheckBoxR3.Checked = NCDLib.Math.GetBit(status, 2)
        CheckBoxR4.Checked = NCDLib.Math.GetBit(status, 3)
        CheckBoxR5.Checked = NCDLib.Math.GetBit(status, 4)
        CheckBoxR6.Checked = NCDLib.Math.GetBit(status, 5)
        CheckBoxR7.Checked = NCDLib.Math.GetBit(status, 6)
        CheckBoxR8.Checked = NCDLib.Math.GetBit(status, 7)
    End Sub

    Private Sub SetProXRRelayState(ByVal status As Byte)
        CheckBoxC1.Checked = NCDLib.Math.GetBit(status, 0)
        CheckBoxC2.Checked = NCDLib.Math.GetBit(status, 1)
        CheckBoxC3.Checked = NCDLib.Math.GetBit(status, 2)
        CheckBoxC4.Checked = NCDLib.Math.GetBit(status, 3)
        CheckBoxC5.Checked = NCDLib.Math.GetBit(status, 4)
        CheckBoxC6.Checked = NCDLib.Math.GetBit(status, 5)
        CheckBoxC7.Checked = NCDLib.Math.GetBit(status, 6)
        CheckBoxC8.Checked = NCDLib.Math.GetBit(status, 7)
    End Sub

    Private Sub SetTimerProXRControl(ByVal status As Byte)
        CheckBoxP1.Checked = NCDLib.Math.GetBit(status, 0)
        CheckBoxP2.Checked = NCDLib.Math.GetBit(status, 1)
        CheckBoxP3.Checked = NCDLib.Math.GetBit(status, 2)
        CheckBoxP4.Checked = NCDLib.Math.GetBit(status, 3)
        CheckBoxP5.Checked = NCDLib.Math.GetBit(status, 4)
        CheckBoxP6.Checked = NCDLib.Math.GetBit(status, 5)
        CheckBoxP7.Checked = NCDLib.Math.GetBit(status, 6)
        ' UpdateCheckboxName is called for every box even when its Checked value did not change.
        ' Setting Checked to its current value raises no CheckedChanged, so the enabled states
        ' would otherwise keep the previous bank's layout.
        CheckBoxP8.Checked = NCDLib.Math.GetBit(status, 7)
        UpdateCheckboxName(CheckBoxP1)
        UpdateCheckboxName(CheckBoxP2)
        UpdateCheckboxName(CheckBoxP3)
        UpdateCheckboxName(CheckBoxP4)
        UpdateCheckboxName(CheckBoxP5)
        UpdateCheckboxName(CheckBoxP6)
        UpdateCheckboxName(CheckBoxP7)
        UpdateCheckboxName(CheckBoxP8)
    End Sub

    ''' <summary>
    ''' Turns the Boolean into the 0 or 1 that NCDLib.Math.SetBit takes for the bit at position pos.
    ''' </summary>
    Private Function SetBitValue(ByVal status As Byte, ByVal pos As Byte, ByVal isOn As Boolean) As Byte
        Dim value As Byte = 0
        If isOn Then
            value = 1
        End If
        Return NCDLib.Math.SetBit(status, pos, value)
    End Function

    Private Function GetTimeRelayState() As Byte
        ' Starts from 0 so positions whose boxes are clear stay zero. Box Rn goes to position n-1.
        Dim status As Byte = 0
        status = SetBitValue(status, 0, CheckBoxR1.Checked)
        status = SetBitValue(status, 1, CheckBoxR2.Checked)
        status = SetBitValue(status, 2, CheckBoxR3.Checked)
        status = SetBitValue(status, 3, CheckBoxR4.Checked)
        status = SetBitValue(status, 4, CheckBoxR5.Checked)
        status = SetBitValue(status, 5, CheckBoxR6.Checked)
        status = SetBitValue(status, 6, CheckBoxR7.Checked)
        status = SetBitValue(status, 7, CheckBoxR8.Checked)
        Return status
    End Function

    Private Function GetProXRRelayState() As Byte
        Dim status As Byte = 0
        status = SetBitValue(status, 0, CheckBoxC1.Checked)
        status = SetBitValue(status, 1, CheckBoxC2.Checked)
        status = SetBitValue(status, 2, CheckBoxC3.Checked)
        status = SetBitValue(status, 3, CheckBoxC4.Checked)
        status = SetBitValue(status, 4, CheckBoxC5.Checked)
        status = SetBitValue(status, 5, CheckBoxC6.Checked)
        status = SetBitValue(status, 6, CheckBoxC7.Checked)
        status = SetBitValue(status, 7, CheckBoxC8.Checked)
        Return status
    End Function

    Private Function GetTimerProXRControl() As Byte
        Dim status As Byte = 0
        status = SetBitValue(status, 0, CheckBoxP1.Checked)
        status = SetBitValue(status, 1, CheckBoxP2.Checked)
        status = SetBitValue(status, 2, CheckBoxP3.Checked)
        status = SetBitValue(status, 3, CheckBoxP4.Checked)
        status = SetBitValue(status, 4, CheckBoxP5.Checked)
        status = SetBitValue(status, 5, CheckBoxP6.Checked)
        status = SetBitValue(status, 6, CheckBoxP7.Checked)
        status = SetBitValue(status, 7, CheckBoxP8.Checked)
        Return status
    End Function

    Private Sub btnApplyToAllBanks_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApplyToAllBanks.Click
        ' The shown page is copied into all 32 banks, in memory only. Nothing reaches the
        ' controller until OK runs SaveToChip.
        For i As Integer = 0 To 31
            TimeRelayState(i) = GetTimeRelayState()
            ProXRRelayStatus(i) = GetProXRRelayState()
            TimerProXRControl(i) = GetTimerProXRControl()
        Next
    End Sub

    Private Sub btnCheckAllMidnightStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAllMidnightStatus.Click
        ' 255 sets all eight positions and 0 clears them. Like the other Check All and Clear All
        ' buttons, this changes only the boxes; the arrays pick the page up on the next bank
        ' switch, OK or Apply to All.
        SetTimeRelayState(255)
    End Sub

    Private Sub btnClearAllMidnightStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllMidnightStatus.Click
        SetTimeRelayState(0)
    End Sub

    Private Sub btnCheckAllControlStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAllControlStatus.Click
        SetProXRRelayState(255)
    End Sub

    Private Sub btnClearAllControlStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllControlStatus.Click
        SetProXRRelayState(0)
    End Sub

    Private Sub btnCheckAllProXRCommandStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAllProXRCommandStatus.Click
        SetTimerProXRControl(255)
    End Sub

    Private Sub btnClearAllProXRCommandStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllProXRCommandStatus.Click
        SetTimerProXRControl(0)
    End Sub

    Private Sub frmMidnightBuffer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub UpdateCheckboxName(ByVal chk As CheckBox)
        ' Tag must convert to a relay number from 1 to 8, because the number minus one indexes
        ' slots 0-7 of the collections.
        Dim relayNumber As Integer = chk.Tag

        ' A checked control box enables only the ProXR-row box for that relay and disables its
        ' time-row box. A clear one does the reverse. For example, a box with Tag 3 works on slot
        ' 2, which Load fills with CheckBoxR3 and CheckBoxC3.
        If chk.Checked Then
            chk.Text = "COMPUTER"
            chkTimeRelayStateCollection(relayNumber - 1).Enabled = False
            chkProXRRelayStateCollection(relayNumber - 1).Enabled = True
        Else
            chk.Text = "DEVICE"
            chkTimeRelayStateCollection(relayNumber - 1).Enabled = True
            chkProXRRelayStateCollection(relayNumber - 1).Enabled = False
        End If
    End Sub

    Private Sub CheckBoxP1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxP1.CheckedChanged, _
        CheckBoxP2.CheckedChanged, CheckBoxP3.CheckedChanged, CheckBoxP4.CheckedChanged, _
        CheckBoxP5.CheckedChanged, CheckBoxP6.CheckedChanged, CheckBoxP7.CheckedChanged, CheckBoxP8.CheckedChanged

        ' One handler serves all eight control boxes, and sender identifies which one changed.
        Dim chk As CheckBox = sender
        UpdateCheckboxName(chk)
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Reply As Integer

        ' Sends the 254, 33, 140, 86, 120 sequence and reads its one-byte reply before CheckMode
        ' shows the mode the controller now reports. The write follows after that.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
        Reply = Confirm()

        CheckMode()
        Refresh()
        Bar.Visible = True
        SaveToChip()
        Bar.Visible = False
        ' After the save, this repeats the command SaveToChip ends with, then sends 140, 86, 0 and
        ' rechecks the mode. Setting DialogResult closes the form when it was opened with
        ' ShowDialog.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 99)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 0)
        Reply = Confirm()

        CheckMode()
        Refresh()
        DialogResult = DialogResult.OK
    End Sub

    Function Confirm()
        ' Reads one reply byte through the same path as the other reads, and does not retry.
        Return NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    Sub CheckMode()
        Dim DATA As Integer

        ' 254, 33 on its own asks for one byte. 85 shows run mode and 86 shows configuration mode.
        ' -1 raises a message, and any other value leaves the button as it was.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)
        DATA = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If DATA = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If DATA = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                          Configuration Settings are Locked"
            End If

            If DATA = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends 254, 54, the address and the data, then reads one byte. A reply of -1 counts as no
    ''' answer, and the write is tried up to four times before a message is shown. The last reply is
    ''' returned either way.
    ''' </summary>
    Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        Dim Reply

        For x As Integer = 1 To 4
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 54, Addr, Dat)
            Reply = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

            If Reply <> -1 Then Exit For
        Next

        If Reply = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

        Return (Reply)
    End Function

    ''' <summary>
    ''' Bound to Click, not CheckedChanged, so setting Checked in Load writes nothing.
    ''' </summary>
    Private Sub Holiday_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Holiday.Click
        Dim Reply As Integer

        ' Sends the same 140, 86, 120 sequence that OK sends before its write, then stores 1 or 0
        ' at address 142.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, 140, 86, 120)
        Reply = Confirm()

        CheckMode()
        Refresh()

        If Holiday.Checked = True Then
            PutEE(142, 1)
        Else
            PutEE(142, 0)
        End If
    End Sub
End Class
