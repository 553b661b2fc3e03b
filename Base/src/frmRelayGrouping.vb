' Drives one eight-relay bank on a controller reached through NCDLib, and mirrors each relay's
' state on the buttons Button1 to Button8. At load, GetEE(10) supplies the bank count that caps
' the SetBank scroll bar. Each button click sends an on or off packet and reads the reply.
' RefreshButtons then asks for the bank's status byte and relabels all eight buttons from its
' bits. The radio buttons preset the Group combo boxes and enable or disable relay controls; the
' selected combo index becomes the last byte of that relay's packet. chkSpecifiedBanks chooses
' between packets that carry the bank number and packets that rely on an earlier bank-select.
Imports ConfigurationUtility

Public Class frmRelayGrouping
    ''' <summary>
    ''' Must be assigned by the caller before anything here talks to the controller, because every
    ''' NCDLib call receives it; SetBank_ValueChanged checks it for Nothing for that reason.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form instance is built, so changing that setting
    ''' later does not affect a form that is already open. It is passed to every read and write, and
    ''' CMD_Data uses it to choose the transmit text.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Called on every SetBank change. In unchecked mode it first sends a bank-select and reads its
    ''' reply. Then, for any bank above 0, it reads that bank's status and relabels the buttons.
    ''' Bank 0 only updates TextBox3 and, in unchecked mode, the select packet.
    ''' </summary>
    Sub BankChange()
        Dim Input As Integer
        If SetBank.Value > 0 Then
            TextBox3.Text = SetBank.Value.ToString
        Else
            TextBox3.Text = "0 (All Banks)"
        End If
        If chkSpecifiedBanks.Checked = False Then
            ' The on/off packets sent while the box is unchecked carry no bank byte, so this
            ' packet is where the chosen bank reaches the controller in that mode.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H31, SetBank.Value})
            ' Reads the reply before CMD_Data so that the displayed receive string belongs to this
            ' command; the value itself is not checked.
            Input = Confirm()
            CMD_Data("Select a Relay Bank to Control:", "")
        End If
        If SetBank.Value > 0 Then
            ' Status request for one bank. It is skipped for 0, which the label above shows as all
            ' banks, so no single status byte is read for it.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, SetBank.Value})

            Input = Confirm()
            ' A reply of -1 is treated as no answer; the button labels keep whatever text they
            ' had.
            If Input = -1 Then Exit Sub
            ' Bit n of the status byte maps to button n+1. Example: Input = 5 (binary 00000101)
            ' sets Button1 and Button3 to ON and the other six to OFF.
            If (Input And 1) = 1 Then Button1.Text = "ON" Else Button1.Text = "OFF"
            If (Input And 2) = 2 Then Button2.Text = "ON" Else Button2.Text = "OFF"
            If (Input And 4) = 4 Then Button3.Text = "ON" Else Button3.Text = "OFF"
            If (Input And 8) = 8 Then Button4.Text = "ON" Else Button4.Text = "OFF"
            If (Input And 16) = 16 Then Button5.Text = "ON" Else Button5.Text = "OFF"
            If (Input And 32) = 32 Then Button6.Text = "ON" Else Button6.Text = "OFF"
            If (Input And 64) = 64 Then Button7.Text = "ON" Else Button7.Text = "OFF"
            If (Input And 128) = 128 Then Button8.Text = "ON" Else Button8.Text = "OFF"
        End If
    End Sub

    ''' <summary>
    ''' A scroll that changes the value raises both Scroll and ValueChanged, and both call
    ''' BankChange, so its packets can go out twice for one movement.
    ''' </summary>
    Private Sub SetBank_Scroll(sender As Object, e As ScrollEventArgs) Handles SetBank.Scroll
        BankChange()
    End Sub

    Private Sub SetBank_ValueChanged(sender As Object, e As EventArgs) Handles SetBank.ValueChanged
        ' Mono raises ValueChanged when the designer sets Minimum, before the component is handed in.
        If NCDComponent1 Is Nothing Then Exit Sub
        BankChange()
    End Sub
    ''' <summary>
    ''' Relabels the buttons from the controller's status byte for SetBank.Value. Unlike BankChange,
    ''' it has no bank &gt; 0 test, so it also sends the request when the bar is at 0. Every button
    ''' click ends here, so the label text set inside the click is replaced by what the controller
    ''' reports.
    ''' </summary>
    Public Sub RefreshButtons()
        Dim Input As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, SetBank.Value})
        Input = Confirm()
        ' Leaves the labels unchanged when the read returns -1.
        If Input = -1 Then Exit Sub
        If (Input And 1) = 1 Then Button1.Text = "ON" Else Button1.Text = "OFF"
        If (Input And 2) = 2 Then Button2.Text = "ON" Else Button2.Text = "OFF"
        If (Input And 4) = 4 Then Button3.Text = "ON" Else Button3.Text = "OFF"
        If (Input And 8) = 8 Then Button4.Text = "ON" Else Button4.Text = "OFF"
        If (Input And 16) = 16 Then Button5.Text = "ON" Else Button5.Text = "OFF"
        If (Input And 32) = 32 Then Button6.Text = "ON" Else Button6.Text = "OFF"
        If (Input And 64) = 64 Then Button7.Text = "ON" Else Button7.Text = "OFF"
        If (Input And 128) = 128 Then Button8.Text = "ON" Else Button8.Text = "OFF"
    End Sub
    ''' <summary>
    ''' None of the preset handlers tests Checked, so each one also runs when its radio button is
    ''' being cleared, not only when it is selected. Each handler also sets only some combos; the
    ''' others keep their earlier values.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton2.CheckedChanged
        'Simulate DPDT x 4
        Relay1.Enabled = True
        Relay2.Enabled = False
        Relay3.Enabled = True
        Relay4.Enabled = False
        Relay5.Enabled = True
        Relay6.Enabled = False
        Relay7.Enabled = True
        Relay8.Enabled = False

        ' Across the presets, the index chosen equals the pole count in the comment minus one
        ' (DPDT gives 1, 3PDT gives 2, up to 8PDT giving 7). Index 0 is what the no-simulation
        ' preset restores.
        Group1.SelectedIndex = 1
        Group3.SelectedIndex = 1
        Group5.SelectedIndex = 1
        Group7.SelectedIndex = 1
    End Sub


    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton3.CheckedChanged
        'Simulate 4PDT x 2
        Relay1.Enabled = True
        Relay2.Enabled = False
        Relay3.Enabled = False
        Relay4.Enabled = False
        Relay5.Enabled = True
        Relay6.Enabled = False
        Relay7.Enabled = False
        Relay8.Enabled = False
        ' Group2 to Group4 and Group6 are left as they were; their relays are disabled in this
        ' preset, so those buttons cannot send them.
        Group1.SelectedIndex = 3
        Group5.SelectedIndex = 3
        Group7.SelectedIndex = 0
    End Sub


    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton1.CheckedChanged
        'No Simulation
        Relay1.Enabled = True
        Relay2.Enabled = True
        Relay3.Enabled = True
        Relay4.Enabled = True
        Relay5.Enabled = True
        Relay6.Enabled = True
        Relay7.Enabled = True
        Relay8.Enabled = True
        ' Resets all seven combos to index 0. Relay8 has no combo here, and its packets carry no
        ' grouping byte at all.
        Group1.SelectedIndex = 0
        Group2.SelectedIndex = 0
        Group3.SelectedIndex = 0
        Group4.SelectedIndex = 0
        Group5.SelectedIndex = 0
        Group6.SelectedIndex = 0
        Group7.SelectedIndex = 0
    End Sub


    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton4.CheckedChanged
        'Simulate 5PDT x 1
        Relay1.Enabled = True
        Relay2.Enabled = False
        Relay3.Enabled = False
        Relay4.Enabled = False
        Relay5.Enabled = False
        Relay6.Enabled = True
        Relay7.Enabled = True
        Relay8.Enabled = True
        ' Relays 6 to 8 stay enabled beside the grouped relay 1, so Group6 and Group7 are set back
        ' to 0 and those relays send index 0.
        Group1.SelectedIndex = 4
        Group6.SelectedIndex = 0
        Group7.SelectedIndex = 0
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton5.CheckedChanged
        'Simulate 6PDT x 1
        Relay1.Enabled = True
        Relay2.Enabled = False
        Relay3.Enabled = False
        Relay4.Enabled = False
        Relay5.Enabled = False
        Relay6.Enabled = False
        Relay7.Enabled = True
        Relay8.Enabled = True
        ' Relays 7 and 8 remain enabled, and Group7 returns to 0 so relay 7 sends index 0.
        Group1.SelectedIndex = 5
        Group7.SelectedIndex = 0
    End Sub


    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton6.CheckedChanged
        'Simulate 7PDT x 1
        Relay1.Enabled = True
        Relay2.Enabled = False
        Relay3.Enabled = False
        Relay4.Enabled = False
        Relay5.Enabled = False
        Relay6.Enabled = False
        Relay7.Enabled = False
        Relay8.Enabled = True
        ' Only relay 8 stays enabled beside relay 1, and Button8 sends no grouping byte, so no
        ' other combo needs resetting.
        Group1.SelectedIndex = 6
    End Sub


    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton7.CheckedChanged
        'Simulate 8PDT x 1
        Relay1.Enabled = True
        Relay2.Enabled = False
        Relay3.Enabled = False
        Relay4.Enabled = False
        Relay5.Enabled = False
        Relay6.Enabled = False
        Relay7.Enabled = False
        Relay8.Enabled = False
        ' All relays other than 1 are disabled, so Group1 alone sets the grouping byte.
        Group1.SelectedIndex = 7
    End Sub


    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadioButton8.CheckedChanged
        'Simulate 3PDT x 2
        Relay1.Enabled = True
        Relay2.Enabled = False
        Relay3.Enabled = False
        Relay4.Enabled = True
        Relay5.Enabled = False
        Relay6.Enabled = False
        Relay7.Enabled = True
        Relay8.Enabled = True
        ' Relays 1 and 4 each carry index 2, while relays 7 and 8 stay enabled, with Group7 set
        ' back to 0.
        Group1.SelectedIndex = 2
        Group4.SelectedIndex = 2
        Group7.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' The button's text decides whether an on or an off packet is sent. Button2 to Button7 follow
    ''' the same pattern with their own codes. For relay N, the code is &amp;H8+(N-1) to turn on and
    ''' &amp;H0+(N-1) to turn off when the box is unchecked, and &amp;H6C+(N-1) and &amp;H64+(N-1)
    ''' when it is checked. For example, relay 3 uses &amp;HA and &amp;H6E to turn on.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Input As Integer, Input2 As Array
        If Button1.Text = "OFF" Then
            If chkSpecifiedBanks.Checked = False Then
                ' Three-byte form, with no bank number: the bank comes from the last select sent
                ' by BankChange.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8, Group1.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn On Relay One with Relay Grouping Option:", "")
            Else
                ' Four-byte form, with the bank number placed before the grouping index.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H6C, SetBank.Value, Group1.SelectedIndex})
                ' Fusion-class controllers are read for a two-byte reply, others for one byte.
                ' Reading the reply here means RefreshButtons' own read gets its status answer
                ' rather than this reply.
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn On Relay One with Relay Grouping Option:", "")
            End If
            ' This label is provisional; RefreshButtons below overwrites it from the controller's
            ' status byte.
            Button1.Text = "ON"
        Else
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H0, Group1.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn Off Relay One with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H64, SetBank.Value, Group1.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn Off Relay One with Relay Grouping Option:", "")
            End If
            Button1.Text = "OFF"
        End If
        ' Rereads the status because a grouped command can switch relays other than this one; the
        ' other labels are updated as well.
        RefreshButtons()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Input As Integer, Inpu2 As Array
        If Button2.Text = "OFF" Then
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H9, Group2.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn On Relay Two with Relay Grouping Option:", "")
            Else
                ' The on codes in bank mode run from &H6C for relay 1, so relay 2 is &H6D.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H6D, SetBank.Value, Group2.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Inpu2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn On Relay Two with Relay Grouping Option:", "")
            End If
            Button2.Text = "ON"
        Else
            If chkSpecifiedBanks.Checked = False Then
                ' The off codes without a bank run from &H0, so relay 2 is &H1.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H1, Group2.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn Off Relay Two with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H65, SetBank.Value, Group2.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Inpu2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn Off Relay Two with Relay Grouping Option:", "")
            End If
            Button2.Text = "OFF"
        End If
        RefreshButtons()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim Input As Integer, Input2 As Array
        If Button3.Text = "OFF" Then
            If chkSpecifiedBanks.Checked = False Then
                ' &HA is &H8 plus 2, the on code for relay 3 when no bank byte is sent.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HA, Group3.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn On Relay Three with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H6E, SetBank.Value, Group3.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn On Relay Three with Relay Grouping Option:", "")
            End If
            Button3.Text = "ON"
        Else
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H2, Group3.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn Off Relay Three with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H66, SetBank.Value, Group3.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn Off Relay Three with Relay Grouping Option:", "")
            End If
            Button3.Text = "OFF"
        End If
        RefreshButtons()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Input As Integer, Input2 As Array
        If Button4.Text = "OFF" Then
            If chkSpecifiedBanks.Checked = False Then
                ' Relay 4: the on code is &H8 plus 3, and the bank-mode on code below is &H6C plus
                ' 3.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HB, Group4.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn On Relay Four with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H6F, SetBank.Value, Group4.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn On Relay Four with Relay Grouping Option:", "")
            End If
            Button4.Text = "ON"
        Else
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H3, Group4.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn Off Relay Four with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H67, SetBank.Value, Group4.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn Off Relay Four with Relay Grouping Option:", "")
            End If
            Button4.Text = "OFF"
        End If
        RefreshButtons()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim Input As Integer, Input2 As Array
        If Button5.Text = "OFF" Then
            If chkSpecifiedBanks.Checked = False Then
                ' Relay 5 uses &HC here and &H70 in bank mode; the off codes are &H4 and &H68.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HC, Group5.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn On Relay Five with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H70, SetBank.Value, Group5.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn On Relay Five with Relay Grouping Option:", "")
            End If
            Button5.Text = "ON"
        Else
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H4, Group5.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn Off Relay Five with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H68, SetBank.Value, Group5.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn Off Relay Five with Relay Grouping Option:", "")
            End If
            Button5.Text = "OFF"
        End If
        RefreshButtons()
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim Input As Integer, Input2 As Array
        If Button6.Text = "OFF" Then
            If chkSpecifiedBanks.Checked = False Then
                ' Relay 6 uses &HD and &H71 to turn on, and &H5 and &H69 to turn off.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HD, Group6.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn On Relay Six with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H71, SetBank.Value, Group6.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn On Relay Six with Relay Grouping Option:", "")
            End If
            Button6.Text = "ON"
        Else
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H5, Group6.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn Off Relay Six with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H69, SetBank.Value, Group6.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn Off Relay Six with Relay Grouping Option:", "")
            End If
            Button6.Text = "OFF"
        End If
        RefreshButtons()
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim Input As Integer, Input2 As Array
        If Button7.Text = "OFF" Then
            If chkSpecifiedBanks.Checked = False Then
                ' Relay 7 is the last relay with a grouping combo; its codes are &HE, &H72, &H6
                ' and &H6A.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HE, Group7.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn On Relay Seven with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H72, SetBank.Value, Group7.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn On Relay Seven with Relay Grouping Option:", "")
            End If
            Button7.Text = "ON"
        Else
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H6, Group7.SelectedIndex})
                Input = Confirm()
                CMD_Data("Turn Off Relay Seven with Relay Grouping Option:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H6A, SetBank.Value, Group7.SelectedIndex})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn Off Relay Seven with Relay Grouping Option:", "")
            End If
            Button7.Text = "OFF"
        End If
        RefreshButtons()
    End Sub


    ''' <summary>
    ''' Relay 8 follows the same code sequence (&amp;HF, &amp;H73, &amp;H7, &amp;H6B), but its
    ''' packets have no grouping byte: two bytes without a bank, three with one.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim Input As Integer, Input2 As Array
        If Button8.Text = "OFF" Then
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HF})
                Input = Confirm()
                CMD_Data("Turn On Relay Eight:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H73, SetBank.Value})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn On Relay Eight:", "")
            End If
            Button8.Text = "ON"
        Else
            If chkSpecifiedBanks.Checked = False Then
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7})
                Input = Confirm()
                CMD_Data("Turn Off Relay Eight:", "")
            Else
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H6B, SetBank.Value})
                If frmBASE.FusionClassController Then
                    Input2 = Confirm2Bytes()
                Else
                    Input = Confirm()
                End If
                CMD_Data("Turn Off Relay Eight:", "")
            End If
            Button8.Text = "OFF"
        End If
        RefreshButtons()
    End Sub

 
    ''' <summary>
    ''' Setting Maximum from the controller can raise ValueChanged before NCDComponent1 is usable,
    ''' which is what the guard in that handler covers.
    ''' </summary>
    Private Sub frmRelayGrouping_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text + " (API Mode)"
        ' If the controller does not answer, GetAttachedBanks returns 0, and the bar is capped at
        ' 0.
        SetBank.Maximum = Me.GetAttachedBanks
        ' Fusion-class controllers are forced into bank-byte mode with the checkbox hidden, so for
        ' them every click takes the four-byte path and the two-byte reply read.
        If frmBASE.FusionClassController Then
            LinkLabel1.Text = "ProXR Advanced Quick Start Guide"
            chkSpecifiedBanks.Checked = True
            chkSpecifiedBanks.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Reads one value through GetEE at address 10 and treats it as the bank count. Because GetEE
    ''' turns a failed read (-1) into 0, both no reply and a reported 0 show the message and return
    ''' 0.
    ''' </summary>
    Public Function GetAttachedBanks()
        Dim Banks As Integer = GetEE(10)
        If Banks > 0 Then
            Return Banks
        Else
            MsgBox("Unable to Communicate with Controller.", MsgBoxStyle.OkOnly)
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Sends a three-byte read request with the address as its last byte and returns the single
    ''' reply byte. The -1 that Confirm gives when there is no answer is mapped to 0, so callers
    ''' never see -1 from here.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)
        Dim Input As Object
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, Addr})
        Input = Confirm()
        If Input = -1 Then Input = 0
        Return Input
    End Function
    ''' <summary>
    ''' Returns NCDLib's single-byte read unchanged. The callers in this class treat -1 as no reply.
    ''' </summary>
    Function Confirm() As Object
        Return NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    ''' <summary>
    ''' Returns a two-byte read for Fusion-class replies; the click handlers store it but do not
    ''' examine its content.
    ''' </summary>
    Function Confirm2Bytes() As Object
        Return NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
    End Function
    ''' <summary>
    ''' Fills the four command-display labels from NCDLib's record of the last exchange. It must be
    ''' called after both the write and its read, or the received text will belong to an earlier
    ''' command.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, Optional ByVal OneWay As Boolean = False)
        CMD_Description.Text = Description
        ' When OneWay is set, the transmit label shows a fixed notice instead of NCDLib's transmit
        ' string. The receive label is still filled from NCDLib.
        If OneWay = False Then
            If UsingAPI Then
                CMD_Transmit.Text = NCDLib.GetLastTransmitString + "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
            Else
                CMD_Transmit.Text = NCDLib.GetLastTransmitString
            End If
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub
    ''' <summary>
    ''' Hands the address to the operating system's default handler. Any exception is caught and
    ''' dropped, so a failure to open it shows nothing to the user.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Chooses the guide by controller class, matching the link text that the load handler sets
        ' for Fusion-class controllers.
        If frmBASE.FusionClassController Then
            LinkTo("http://guides.example/QSG/ProXR_Advanced_Quick_Start_Guide.pdf")
        Else
            LinkTo("http://guides.example/QSG/ProXR_Enhanced_Quick_Start_Guide.pdf")
        End If
    End Sub

    ''' <summary>
    ''' The button's own text holds the expanded or compact state. Expanded height reaches the
    ''' bottom of GroupBox23 plus 20; compact height ends at the bottom of Relay8. frmBASE.OSOffset
    ''' is added in both states, so both heights move together when that offset changes.
    ''' </summary>
    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = Relay8.Top + Relay8.Height + frmBASE.OSOffset
        End If
    End Sub
End Class
