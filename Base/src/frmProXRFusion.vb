' Drives a bank of eight relays from a Windows form. Each click or slider move writes a short
' command through WriteBytesAPI on NCDComponent1, and every command begins with 254. A reply is
' then read with Confirm (one byte) or Confirm2Bytes (two bytes). The SetBank slider picks the
' bank, which every command except btnTest2Way's carries as its last byte, and BankChange re-reads
' that bank's 8-bit status to relabel Button1 to Button8. Each toggle button's Text is the form's
' only record of its relay's state, and several buttons open dialogs that reuse the same
' NCDComponent1.
Imports ConfigurationUtility

Partial Public Class frmProXRFusion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label fields declared WithEvents; no handler in this file attaches to any of them.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label

    ''' <summary>
    ''' Sends only 254 and 33, with no bank byte, and reads no reply afterwards.
    ''' </summary>
    Private Sub btnTest2Way_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)
    End Sub

    ''' <summary>
    ''' Only purges NCDComponent1; no command is written and no label changes.
    ''' </summary>
    Private Sub sliderSetAll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
        NCDComponent1.Purge()
    End Sub

    ''' <summary>
    ''' Scroll and ValueChanged both route to BankChange, so the bank text and button labels follow
    ''' the slider.
    ''' </summary>
    Private Sub SetBank_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SetBank.Scroll
        Call BankChange()
    End Sub


    ''' <summary>
    ''' Returns the ReadByteAPI result untyped, since there is no As clause. BankChange treats -1 as
    ''' a failed read, and the Read buttons treat zero as off and any other value as on.
    ''' </summary>
    Public Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    ''' <summary>
    ''' Reads a two-byte reply. Every caller stores it in BlankArray and never inspects it, so this
    ''' read serves only to collect the reply that follows each write command.
    ''' </summary>
    Public Function Confirm2Bytes()
        Confirm2Bytes = ReadBytesAPI(NCDComponent1, UsingAPI, 2)
    End Function
    ''' <summary>
    ''' Toggles relay 1 of the selected bank, and the button's current Text picks the direction.
    ''' "OFF" sends 108 (turn on) and relabels to "ON"; any other text sends 100 (turn off) and
    ''' relabels to "OFF". Buttons 2 to 8 repeat this with on codes 109 to 115 and off codes 101 to
    ''' 107, so relay n uses 107+n to turn on and 99+n to turn off; for example, Button5 sends 112
    ''' or 104.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim BlankArray As Array
        If Button1.Text = "OFF" Then
            ' CByte throws OverflowException for a slider value outside 0 to 255. A bank of 0 is
            ' sent as it is, because the toggles do not call BankNotZero.
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 108, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            ' The description embeds the relay and bank numbers; for example, bank 3 yields
            ' TurnOnRelayInBank(1,3).
            CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(1," & SetBank.Value.ToString & ")", False)
            ' The label flips whatever the reply held, so it shows the requested state until
            ' BankChange next reads the bank's real status.
            Button1.Text = "ON"
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 100, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(1," & SetBank.Value.ToString & ")", False)
            Button1.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 2 toggle: 109 turns it on, 101 turns it off, following the same Text-driven rule as
    ''' Button1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim BlankArray As Array
        If Button2.Text = "OFF" Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 109, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(2," & SetBank.Value.ToString & ")", False)
            Button2.Text = "ON"
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 101, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(2," & SetBank.Value.ToString & ")", False)
            Button2.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 3 toggle: 110 on, 102 off.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim BlankArray As Array
        If Button3.Text = "OFF" Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 110, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(3," & SetBank.Value.ToString & ")", False)
            Button3.Text = "ON"
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 102, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(3," & SetBank.Value.ToString & ")", False)
            Button3.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 4 toggle: 111 on, 103 off.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim BlankArray As Array
        If Button4.Text = "OFF" Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 111, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(4," & SetBank.Value.ToString & ")", False)
            Button4.Text = "ON"
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 103, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(4," & SetBank.Value.ToString & ")", False)
            Button4.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 5 toggle: 112 on, 104 off.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim BlankArray As Array
        If Button5.Text = "OFF" Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 112, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(5," & SetBank.Value.ToString & ")", False)
            Button5.Text = "ON"
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 104, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(5," & SetBank.Value.ToString & ")", False)
            Button5.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 6 toggle: 113 on, 105 off.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim BlankArray As Array
        If Button6.Text = "OFF" Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 113, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(6," & SetBank.Value.ToString & ")", False)
            Button6.Text = "ON"
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 105, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(6," & SetBank.Value.ToString & ")", False)
            Button6.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 7 toggle: 114 on, 106 off.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim BlankArray As Array
        If Button7.Text = "OFF" Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 114, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(7," & SetBank.Value.ToString & ")", False)
            Button7.Text = "ON"
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 106, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(7," & SetBank.Value.ToString & ")", False)
            Button7.Text = "OFF"
        End If
    End Sub
    ''' <summary>
    ''' Relay 8 toggle: 115 on, 107 off; it is the last of the eight, matching mask &amp;H80 in
    ''' BankChange.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim BlankArray As Array
        If Button8.Text = "OFF" Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 115, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn On Relay", "NCDComponent1.ProXR.RelayBanks.TurnOnRelayInBank(8," & SetBank.Value.ToString & ")", False)
            Button8.Text = "ON"
        Else
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 107, CByte(SetBank.Value))
            BlankArray = Confirm2Bytes()
            CMD_Data("Turn Off Relay", "NCDComponent1.ProXR.RelayBanks.TurnOffRelayInBank(8," & SetBank.Value.ToString & ")", False)
            Button8.Text = "OFF"
        End If
    End Sub

    ''' <summary>
    ''' ValueChanged also fires when code assigns SetBank.Value, so a programmatic bank change
    ''' re-reads the status as well.
    ''' </summary>
    Private Sub SetBank_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetBank.ValueChanged
        Call BankChange()
    End Sub


    ''' <summary>
    ''' Shows the bank in TextBox3 and, only for a bank above zero, sends 124 and maps the returned
    ''' byte bit by bit onto the buttons, from bit 0 (&amp;H1) for Button1 to bit 7 (&amp;H80) for
    ''' Button8. For example, a reply of 5 (binary 00000101) sets Button1 and Button3 to "ON" and
    ''' the other six to "OFF". Bank 0 is shown as "0 (All Banks)" and nothing is read, so the
    ''' buttons keep their previous text.
    ''' </summary>
    Sub BankChange()
        If (SetBank.Value > 0) Then
            TextBox3.Text = SetBank.Value.ToString
        Else
            TextBox3.Text = "0 (All Banks)"
        End If
        Dim ButtonStatus As Integer
        If SetBank.Value > 0 Then
            WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, CByte(SetBank.Value))
            ButtonStatus = Confirm()
            ' Without this exit, -1 would match every mask below and mark all eight relays "ON".
            ' Exiting leaves the labels as they were.
            If ButtonStatus = -1 Then Exit Sub

            ' The Integer from And converts to Boolean, so any nonzero masked bit counts as True.
            If ButtonStatus And &H1 Then
                Button1.Text = "ON"
            Else
                Button1.Text = "OFF"
            End If
            If ButtonStatus And &H2 Then
                Button2.Text = "ON"
            Else
                Button2.Text = "OFF"
            End If
            If ButtonStatus And &H4 Then
                Button3.Text = "ON"
            Else
                Button3.Text = "OFF"
            End If
            If ButtonStatus And &H8 Then
                Button4.Text = "ON"
            Else
                Button4.Text = "OFF"
            End If
            If ButtonStatus And &H10 Then
                Button5.Text = "ON"
            Else
                Button5.Text = "OFF"
            End If
            If ButtonStatus And &H20 Then
                Button6.Text = "ON"
            Else
                Button6.Text = "OFF"
            End If
            If ButtonStatus And &H40 Then
                Button7.Text = "ON"
            Else
                Button7.Text = "OFF"
            End If
            If ButtonStatus And &H80 Then
                Button8.Text = "ON"
            Else
                Button8.Text = "OFF"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Control.Refresh invalidates and repaints at once, so updated texts appear before the calling
    ''' handler returns.
    ''' </summary>
    Public Sub Form_Refresh()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Every change to SetRelays, including one made by code, immediately writes a whole-bank
    ''' pattern to the device.
    ''' </summary>
    Private Sub SetRelays_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetRelays.ValueChanged
        Call SetRelaysAtOnce()
    End Sub

    ''' <summary>
    ''' Sends 140 with the SetRelays value as an 8-bit pattern and the bank as the last byte. The
    ''' buttons are then set from the requested value, not from a device read. For example, 10
    ''' (binary 00001010) marks Button2 and Button4 "ON" and shows "10 = 00001010" in TextBox12.
    ''' </summary>
    Sub SetRelaysAtOnce()
        Dim ButtonStatus As Integer
        Dim BlankArray As Array
        Dim strbuttonstatus As String

        ' The pattern byte comes before the bank byte, and CByte throws OverflowException if
        ' either value is above 255.
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 140, CByte(SetRelays.Value), CByte(SetBank.Value))
        BlankArray = Confirm2Bytes()
        CMD_Data("Set the Status of All Relays", "", False)

        ' The label state comes from the value just sent. The two-byte reply in BlankArray plays
        ' no part in it.
        ButtonStatus = SetRelays.Value
        If ButtonStatus And &H1 Then
            Button1.Text = "ON"
        Else
            Button1.Text = "OFF"
        End If
        If ButtonStatus And &H2 Then
            Button2.Text = "ON"
        Else
            Button2.Text = "OFF"
        End If
        If ButtonStatus And &H4 Then
            Button3.Text = "ON"
        Else
            Button3.Text = "OFF"
        End If
        If ButtonStatus And &H8 Then
            Button4.Text = "ON"
        Else
            Button4.Text = "OFF"
        End If
        If ButtonStatus And &H10 Then
            Button5.Text = "ON"
        Else
            Button5.Text = "OFF"
        End If
        If ButtonStatus And &H20 Then
            Button6.Text = "ON"
        Else
            Button6.Text = "OFF"
        End If
        If ButtonStatus And &H40 Then
            Button7.Text = "ON"
        Else
            Button7.Text = "OFF"
        End If
        If ButtonStatus And &H80 Then
            Button8.Text = "ON"
        Else
            Button8.Text = "OFF"
        End If

        ' Builds the binary text from bit 7 down to bit 0, so it reads like a written binary
        ' number, with the leftmost character belonging to Button8 and the rightmost to Button1.
        strbuttonstatus = ""
        If ButtonStatus And &H80 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If ButtonStatus And &H40 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If ButtonStatus And &H20 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If ButtonStatus And &H10 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If ButtonStatus And &H8 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If ButtonStatus And &H4 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If ButtonStatus And &H2 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If ButtonStatus And &H1 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If

        ' Decimal and binary are shown side by side, for example "10 = 00001010".
        TextBox12.Text = ButtonStatus.ToString & " = " & strbuttonstatus

        ' Forces a repaint so the eight relabelled buttons and the TextBox12 text are drawn
        ' together.
        Call Form_Refresh()
    End Sub
    ''' <summary>
    ''' Reads relay 1 alone. BankNotZero blocks bank 0, 116 is sent with the bank, and a zero reply
    ''' shows "OFF" while any other shows "ON". Read2 to Read8 use 117 to 123, so relay n is read
    ''' with code 115+n.
    ''' </summary>
    Private Sub Read1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read1.Click
        Dim RetrievedStatus As Integer
        ' BankNotZero returns the bank value untyped, and the comparison with 0 below is the only
        ' gate before writing.
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 116, CByte(SetBank.Value))
        RetrievedStatus = Confirm()
        ' Only an exact zero reads as off; every other reply, whatever its value, shows "ON".
        If RetrievedStatus = 0 Then
            TRead1.Text = "OFF"
        Else
            TRead1.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay One", "", False)
    End Sub
    ''' <summary>
    ''' Relay 2 read: sends 117 and writes the result to TRead2.
    ''' </summary>
    Private Sub Read2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read2.Click
        Dim RetrievedStatus As Integer
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 117, CByte(SetBank.Value))
        RetrievedStatus = Confirm()
        If RetrievedStatus = 0 Then
            TRead2.Text = "OFF"
        Else
            TRead2.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Two", "", False)
    End Sub
    ''' <summary>
    ''' Relay 3 read: sends 118 and writes the result to TRead3.
    ''' </summary>
    Private Sub Read3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read3.Click
        Dim RetrievedStatus As Integer
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 118, CByte(SetBank.Value))
        RetrievedStatus = Confirm()
        If RetrievedStatus = 0 Then
            TRead3.Text = "OFF"
        Else
            TRead3.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Three", "", False)
    End Sub
    ''' <summary>
    ''' Relay 4 read: sends 119 and writes the result to TRead4.
    ''' </summary>
    Private Sub Read4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read4.Click
        Dim RetrievedStatus As Integer
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 119, CByte(SetBank.Value))
        RetrievedStatus = Confirm()
        If RetrievedStatus = 0 Then
            TRead4.Text = "OFF"
        Else
            TRead4.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Four", "", False)
    End Sub
    ''' <summary>
    ''' Relay 5 read: sends 120 and writes the result to TRead5.
    ''' </summary>
    Private Sub Read5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read5.Click
        Dim RetrievedStatus As Integer
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 120, CByte(SetBank.Value))
        RetrievedStatus = Confirm()
        If RetrievedStatus = 0 Then
            TRead5.Text = "OFF"
        Else
            TRead5.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Five", "", False)
    End Sub
    ''' <summary>
    ''' Relay 6 read: sends 121 and writes the result to TRead6.
    ''' </summary>
    Private Sub Read6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read6.Click
        Dim RetrievedStatus As Integer
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 121, CByte(SetBank.Value))
        RetrievedStatus = Confirm()
        If RetrievedStatus = 0 Then
            TRead6.Text = "OFF"
        Else
            TRead6.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Six", "", False)
    End Sub
    ''' <summary>
    ''' Relay 7 read: sends 122 and writes the result to TRead7.
    ''' </summary>
    Private Sub Read7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read7.Click
        Dim RetrievedStatus As Integer
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 122, CByte(SetBank.Value))
        RetrievedStatus = Confirm()
        If RetrievedStatus = 0 Then
            TRead7.Text = "OFF"
        Else
            TRead7.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Seven", "", False)
    End Sub
    ''' <summary>
    ''' Relay 8 read: sends 123 and writes the result to TRead8.
    ''' </summary>
    Private Sub Read8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read8.Click
        Dim RetrievedStatus As Integer
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 123, CByte(SetBank.Value))
        RetrievedStatus = Confirm()
        If RetrievedStatus = 0 Then
            TRead8.Text = "OFF"
        Else
            TRead8.Text = "ON"
        End If
        CMD_Data("Read the Status of Relay Eight", "", False)
    End Sub
    ''' <summary>
    ''' Shows a message box when the bank is 0 and returns SetBank.Value in every case. Callers
    ''' compare the result with 0 and abandon their command, so the message is the only feedback the
    ''' user gets.
    ''' </summary>
    Function BankNotZero()
        If (SetBank.Value = 0) Then
            MsgBox("Please use the slider to change the bank value to any value greater than zero.")
        End If
        Return (SetBank.Value)
    End Function
    ''' <summary>
    ''' Purges NCDComponent1 first, then sends 124 for the bank and shows the reply in TextBox10 as
    ''' a decimal number plus an eight-character binary string, bit 7 first. For example, 129 shows
    ''' "129 = 10000001". Unlike BankChange, it leaves the toggle buttons unchanged.
    ''' </summary>
    Private Sub ReadAll8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadAll8.Click
        Dim RetrievedStatus As Integer
        Dim strbuttonstatus As String
        Dim BankReadyToWrite = BankNotZero()
        If BankReadyToWrite = 0 Then
            Exit Sub
        End If
        ' Purge runs before the write here, while the single-relay reads write without purging.
        NCDComponent1.Purge()
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 124, CByte(SetBank.Value))
        RetrievedStatus = Confirm()

        ' Same bit-7-first construction as in SetRelaysAtOnce, applied to the byte read back
        ' rather than to a requested value.
        strbuttonstatus = ""
        If RetrievedStatus And &H80 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If RetrievedStatus And &H40 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If RetrievedStatus And &H20 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If RetrievedStatus And &H10 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If RetrievedStatus And &H8 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If RetrievedStatus And &H4 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If RetrievedStatus And &H2 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If
        If RetrievedStatus And &H1 Then
            strbuttonstatus = strbuttonstatus & "1"
        Else
            strbuttonstatus = strbuttonstatus & "0"
        End If

        TextBox10.Text = RetrievedStatus.ToString & " = " & strbuttonstatus


        CMD_Data("Read the Status of All Relays", "", False)

        Call Form_Refresh()
    End Sub


    ''' <summary>
    ''' Opens the status map as a modal dialog handed this form's NCDComponent1. ShowDialog blocks
    ''' this form's handlers until the dialog closes.
    ''' </summary>
    Private Sub btnDisplayRelayStatusMap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDisplayRelayStatusMap.Click
        Dim frmProXRRelays As New frmProXRRelayStatusMapEnhanced
        frmProXRRelays.NCDComponent1 = NCDComponent1
        frmProXRRelays.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same pattern as the status map: the dialog gets the shared NCDComponent1 and runs modally.
    ''' </summary>
    Private Sub btnIndividualRelays_Click(sender As System.Object, e As System.EventArgs) Handles btnIndividualRelays.Click
        Dim frmProXRRelays As New frmProXRIndividualRelaysFusion
        frmProXRRelays.NCDComponent1 = NCDComponent1
        frmProXRRelays.ShowDialog()
    End Sub

    ''' <summary>
    ''' The grouping dialog also receives the shared NCDComponent1 before being shown modally.
    ''' </summary>
    Private Sub btnRelayGrouping_Click(sender As System.Object, e As System.EventArgs) Handles btnRelayGrouping.Click
        Dim frmRelayGroupingForm As New frmRelayGrouping
        frmRelayGroupingForm.NCDComponent1 = NCDComponent1
        frmRelayGroupingForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The timer dialog receives the shared NCDComponent1 and runs modally like the others.
    ''' </summary>
    Private Sub btnRelayTimers_Click(sender As System.Object, e As System.EventArgs) Handles btnRelayTimers.Click
        Dim frmRelayTimersForm As New frmTimerSamples
        frmRelayTimersForm.NCDComponent1 = NCDComponent1
        frmRelayTimersForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sends 130 for the selected bank and discards the two-byte reply, then calls RefreshButtons.
    ''' The toggle texts are not changed directly here.
    ''' </summary>
    Private Sub btnAllOn_Click(sender As System.Object, e As System.EventArgs) Handles btnAllOn.Click
        Dim BlankArray As Array
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 130, CByte(SetBank.Value))
        BlankArray = Confirm2Bytes()
        CMD_Data("Turn On All Relays in Selected Bank", "", False)
        Call RefreshButtons()

    End Sub

    ''' <summary>
    ''' Sends 129 for the selected bank, reads and discards the two-byte reply, and then calls
    ''' RefreshButtons.
    ''' </summary>
    Private Sub btnAllOff_Click(sender As System.Object, e As System.EventArgs) Handles btnAllOff.Click
        Dim BlankArray As Array
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 129, CByte(SetBank.Value))
        BlankArray = Confirm2Bytes()
        CMD_Data("Turn Off All Relays in Selected Bank", "", False)
        Call RefreshButtons()
    End Sub

    ''' <summary>
    ''' Sends 131 for the selected bank, reads and discards the two-byte reply, and then calls
    ''' RefreshButtons.
    ''' </summary>
    Private Sub btnInvert_Click(sender As System.Object, e As System.EventArgs) Handles btnInvert.Click
        Dim BlankArray As Array
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 131, CByte(SetBank.Value))
        BlankArray = Confirm2Bytes()
        CMD_Data("Invert All Relays in Selected Bank", "", False)
        Call RefreshButtons()
    End Sub

End Class
