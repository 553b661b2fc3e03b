Imports System.Runtime.InteropServices
Imports ConfigurationUtility
Imports NCD

Partial Public Class frmFusionTimersTLEE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bank must be 1 to 4 and Relay 1 to 32. The branch order sets priority: the ProXR flag wins
    ''' first. With both mask flags clear, the Reactor flag picks Reactor and anything else shows as
    ''' Ixbelio. Both mask flags set gives the AND of the Reactor and Ixbelio states, and exactly
    ''' one set gives their OR.
    ''' </summary>
    Public Sub EvalFinalState(ByVal Relay As Byte, ByVal Bank As Byte, ByVal Bit As Byte)
        Dim FactorOfFinalState As Byte
        ' A Bit outside 0 to 7 leaves the mask at 0, so every test against it is true and the
        ' relay shows as ProXR ON.
        If Bit = 0 Then FactorOfFinalState = 1
        If Bit = 1 Then FactorOfFinalState = 2
        If Bit = 2 Then FactorOfFinalState = 4
        If Bit = 3 Then FactorOfFinalState = 8
        If Bit = 4 Then FactorOfFinalState = 16
        If Bit = 5 Then FactorOfFinalState = 32
        If Bit = 6 Then FactorOfFinalState = 64
        If Bit = 7 Then FactorOfFinalState = 128


        '--- This first de determines if the relay is controlled by ProXR ---'

        If (RelayStat(Bank + 11) And FactorOfFinalState) = FactorOfFinalState Then

            '--- This second de determines if the relay is ON or OFF when controlled by ProXR ---'

            If (RelayStat(Bank - 1) And FactorOfFinalState) = FactorOfFinalState Then
                RelayArray(Relay - 1).forecolor = ProXROn.ForeColor
                RelayArray(Relay - 1).backcolor = ProXROn.BackColor
                RelayArray(Relay - 1).text = "1"
            Else
                RelayArray(Relay - 1).forecolor = ProXRControlled.ForeColor
                RelayArray(Relay - 1).backcolor = ProXRControlled.BackColor
                RelayArray(Relay - 1).text = "0"
            End If

            '--- This code determines if the relay is being controlled  ---'

            '--- Controlled = Reactor / ProXR = No / Ixbelio = No or ON / Same Grouped Relay Controlled by Reactor = No ---'
        ElseIf (RelayStat(Bank + 19) And FactorOfFinalState) = 0 And (RelayStat(Bank + 23) And FactorOfFinalState) = 0 Then

            '---- This code determines if the relay is on or off if controlled by reactor ---'

            If (RelayStat(Bank + 15) And FactorOfFinalState) = FactorOfFinalState Then

                '--- Controlled by Reactor and is ON ---'

                If (RelayStat(Bank + 3) And FactorOfFinalState) = FactorOfFinalState Then
                    RelayArray(Relay - 1).forecolor = ReactorOn.ForeColor
                    RelayArray(Relay - 1).backcolor = ReactorOn.BackColor
                    RelayArray(Relay - 1).text = "1"
                Else
                    RelayArray(Relay - 1).forecolor = ReactorControlled.ForeColor
                    RelayArray(Relay - 1).backcolor = ReactorControlled.BackColor
                    RelayArray(Relay - 1).text = "0"
                End If
            Else

                '---- This code determines if the relay is on or off if controlled by Ixbelio ---'

                If (RelayStat(Bank + 7) And FactorOfFinalState) = FactorOfFinalState Then

                    '--- Controlled by Ixbelio and is ON ---'

                    RelayArray(Relay - 1).forecolor = IxbelioOn.ForeColor
                    RelayArray(Relay - 1).backcolor = IxbelioOn.BackColor
                    RelayArray(Relay - 1).text = "1"
                Else

                    '--- Controlled by Ixbelio and is OFF ---'

                    RelayArray(Relay - 1).forecolor = IxbelioControlled.ForeColor
                    RelayArray(Relay - 1).backcolor = IxbelioControlled.BackColor
                    RelayArray(Relay - 1).text = "0"
                End If
            End If
            '--- This code determines the values of the relay if it is controlled by the AND MASK bank -'

        ElseIf (RelayStat(Bank + 19) And FactorOfFinalState) = FactorOfFinalState And (RelayStat(Bank + 23) And FactorOfFinalState) = FactorOfFinalState Then

            ' --- AND output just turned on. ---'

            If (RelayStat(Bank + 3) And FactorOfFinalState) = FactorOfFinalState And (RelayStat(Bank + 7) And FactorOfFinalState) = FactorOfFinalState Then

                RelayArray(Relay - 1).forecolor = MaskAND_On.ForeColor
                RelayArray(Relay - 1).backcolor = MaskAND_On.BackColor
                RelayArray(Relay - 1).text = "1"

                ' --- AND output is off -'

            Else

                RelayArray(Relay - 1).forecolor = MaskAND_Off.ForeColor
                RelayArray(Relay - 1).backcolor = MaskAND_Off.BackColor
                RelayArray(Relay - 1).text = "0"

            End If

            '--- This Else code determines the values of the relay if it is controlled by the OR MASK bank -'

        ElseIf (RelayStat(Bank + 3) And FactorOfFinalState) = FactorOfFinalState Or (RelayStat(Bank + 7) And FactorOfFinalState) = FactorOfFinalState Then

            ' Reached only when exactly one of the two mask bits is set, so either the Reactor or
            ' the Ixbelio state being on turns the relay on.
            RelayArray(Relay - 1).forecolor = MaskOR_On.ForeColor
            RelayArray(Relay - 1).backcolor = MaskOR_On.BackColor
            RelayArray(Relay - 1).text = "1"
        Else

            RelayArray(Relay - 1).forecolor = MaskOR_Off.ForeColor
            RelayArray(Relay - 1).backcolor = MaskOR_Off.BackColor
            RelayArray(Relay - 1).text = "0"

        End If


    End Sub


    Private Sub SetupTimerEvents(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupT1.Click, SetupT2.Click, SetupT3.Click, SetupT4.Click, SetupT5.Click, SetupT6.Click, SetupT7.Click, SetupT8.Click, SetupT9.Click, SetupT10.Click, SetupT11.Click, SetupT12.Click, SetupT13.Click, SetupT14.Click, SetupT15.Click, SetupT16.Click

        Dim Owner As New frmFusionTimersConfiguration
        Owner.NCDComponent1 = NCDComponent1
        ' Int converts the clicked SetupT button's Tag, so each Tag must hold a numeric value or
        ' the conversion throws.
        Owner.DataSource = Int(sender.tag)
        ' ShowDialog blocks until the dialog closes, then Refresh repaints this form.
        Owner.ShowDialog()
        Owner.Dispose()
        Refresh()
    End Sub

    Private Sub GiveControlOfThisRelayToIxbelioToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToIxbelioToolStripMenuItem.Click
        'This Sub only applies to "NORMAL" Relays

        Dim OwnerItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim OwnerMenu As ContextMenuStrip = CType(OwnerItem.Owner, ContextMenuStrip)
        Dim SelectedRelay, Bank, TempBank, SelectedRelayHigh, RelayinByte As Byte
        ' The Tag of the relay control that opened the menu must be 1 to 32. A Tag of 0 makes
        ' RelayinByte - 1 overflow the Byte and throw, a Tag above 255 throws on this assignment,
        ' and a Tag above 32 leaves Bank at 4.
        SelectedRelay = OwnerMenu.SourceControl.Tag

        RelayinByte = 0
        Bank = 0
        ' Gives Bank = (SelectedRelay - 1) \ 8 + 1 and, after the decrement below, RelayinByte =
        ' (SelectedRelay - 1) Mod 8. For relay 11 that is Bank 2, RelayinByte 2.
        For P = 1 To SelectedRelay
            If P = 1 Then
                Bank = Bank + 1
            End If
            If P = 9 Then
                Bank = Bank + 1
            End If
            If P = 17 Then
                Bank = Bank + 1
            End If
            If P = 25 Then
                Bank = Bank + 1
            End If
            RelayinByte = RelayinByte + 1
            If RelayinByte = 9 Then
                RelayinByte = 1
            End If
        Next
        RelayinByte = RelayinByte - 1

        ' Ixbelio uses 100 + bit (100 to 107). The ProXR, Reactor, AND and OR handlers use 108 +
        ' bit and are told apart by no fourth byte or a fourth byte of 1, 2 or 3. Unlike the
        ' all-relays loops, no reply byte is read after this write.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 100 + RelayinByte, Bank})

        ' Closes the context menu once the command has been written.
        GiveControl.Close()

    End Sub


    Private Sub GiveControlOfThisRelayToProXRToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToProXRToolStripMenuItem.Click
        'This Sub only applies to "NORMAL" Relays

        Dim OwnerItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim OwnerMenu As ContextMenuStrip = CType(OwnerItem.Owner, ContextMenuStrip)
        Dim SelectedRelay, Bank, TempBank, SelectedRelayHigh, RelayinByte As Byte
        SelectedRelay = OwnerMenu.SourceControl.Tag

        RelayinByte = 0
        Bank = 0
        ' Same mapping as the Ixbelio handler, so relay 11 goes out as bit 2 of bank 2.
        For P = 1 To SelectedRelay
            If P = 1 Then
                Bank = Bank + 1
            End If
            If P = 9 Then
                Bank = Bank + 1
            End If
            If P = 17 Then
                Bank = Bank + 1
            End If
            If P = 25 Then
                Bank = Bank + 1
            End If
            RelayinByte = RelayinByte + 1
            If RelayinByte = 9 Then
                RelayinByte = 1
            End If
        Next
        RelayinByte = RelayinByte - 1

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 108 + RelayinByte, Bank})

        GiveControl.Close()
    End Sub

    Private Sub GiveControlOfThisRelayToReactorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToReactorToolStripMenuItem.Click
        'This Sub only applies to "NORMAL" Relays

        Dim OwnerItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim OwnerMenu As ContextMenuStrip = CType(OwnerItem.Owner, ContextMenuStrip)
        Dim SelectedRelay, Bank, TempBank, SelectedRelayHigh, RelayinByte As Byte
        SelectedRelay = OwnerMenu.SourceControl.Tag

        RelayinByte = 0
        Bank = 0
        For P = 1 To SelectedRelay
            If P = 1 Then
                Bank = Bank + 1
            End If
            If P = 9 Then
                Bank = Bank + 1
            End If
            If P = 17 Then
                Bank = Bank + 1
            End If
            If P = 25 Then
                Bank = Bank + 1
            End If
            RelayinByte = RelayinByte + 1
            If RelayinByte = 9 Then
                RelayinByte = 1
            End If
        Next
        RelayinByte = RelayinByte - 1

        ' The fourth byte of 1 is all that separates this from the ProXR command.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 108 + RelayinByte, Bank, 1})

        GiveControl.Close()
    End Sub

    Private Sub IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Click
        'This Sub only applies to "NORMAL" Relays

        Dim OwnerItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim OwnerMenu As ContextMenuStrip = CType(OwnerItem.Owner, ContextMenuStrip)
        Dim SelectedRelay, Bank, TempBank, SelectedRelayHigh, RelayinByte As Byte
        SelectedRelay = OwnerMenu.SourceControl.Tag

        RelayinByte = 0
        Bank = 0
        For P = 1 To SelectedRelay
            If P = 1 Then
                Bank = Bank + 1
            End If
            If P = 9 Then
                Bank = Bank + 1
            End If
            If P = 17 Then
                Bank = Bank + 1
            End If
            If P = 25 Then
                Bank = Bank + 1
            End If
            RelayinByte = RelayinByte + 1
            If RelayinByte = 9 Then
                RelayinByte = 1
            End If
        Next
        RelayinByte = RelayinByte - 1

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 108 + RelayinByte, Bank, 2})

        GiveControl.Close()

    End Sub

    Private Sub IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Click
        'This Sub only applies to "NORMAL" Relays

        Dim OwnerItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim OwnerMenu As ContextMenuStrip = CType(OwnerItem.Owner, ContextMenuStrip)
        Dim SelectedRelay, Bank, TempBank, SelectedRelayHigh, RelayinByte As Byte
        SelectedRelay = OwnerMenu.SourceControl.Tag

        RelayinByte = 0
        Bank = 0
        For P = 1 To SelectedRelay
            If P = 1 Then
                Bank = Bank + 1
            End If
            If P = 9 Then
                Bank = Bank + 1
            End If
            If P = 17 Then
                Bank = Bank + 1
            End If
            If P = 25 Then
                Bank = Bank + 1
            End If
            RelayinByte = RelayinByte + 1
            If RelayinByte = 9 Then
                RelayinByte = 1
            End If
        Next
        RelayinByte = RelayinByte - 1

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 108 + RelayinByte, Bank, 3})

        GiveControl.Close()
    End Sub

    Private Sub GiveAllRelaysToProXRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToProXRToolStripMenuItem.Click

        ProgressBar1.Visible = True
        ' Timer1 stays off until all 32 commands have been sent and is re-enabled after the loop.
        Timer1.Enabled = False

        Dim D As Byte
        ' L is never inspected, so an unexpected reply does not stop the loop.
        Dim L As Integer
        Dim Relay As Byte = 0
        Dim Bank As Byte = 0
        '- This code change all the relays in the Complex Remote to ProXR


        Bank = 0

        Bank = 1

        ' Banks 1 to 4 and bits 0 to 7 cover all 32 relays, using the same bank and bit numbering
        ' the single-relay handlers compute.
        While Bank <= 4
            Relay = 0
            While Relay <= 7

                'This send a msg to the serial port
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 108 + Relay, Bank})

                'reads the serial port to get the response  
                L = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

                ' Runs from 0 (bank 1, relay 0) to 31 (bank 4, relay 7), so ProgressBar1.Maximum
                ' must be at least 31 or the setter throws.
                ProgressBar1.Value = (Bank * 8) + Relay - 8
                Relay = Relay + 1
            End While
            Bank = Bank + 1
        End While

        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ' Reset after hiding so the next run starts from an empty bar.
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub

    Private Sub GiveAllRelaysToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToReactorToolStripMenuItem.Click

        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim D As Byte
        Dim L As Integer
        Dim Relay As Byte = 0
        Dim Bank As Byte = 0
        '- This code change all the relays in the Complex Remote to Reactor


        Bank = 0

        Bank = 1

        ' Same loop as the ProXR version, but each command carries a fourth byte of 1.
        While Bank <= 4
            Relay = 0
            While Relay <= 7

                'This send a msg to the serial port
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 108 + Relay, Bank, 1})

                'reads the serial port to get the response  
                L = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

                ProgressBar1.Value = (Bank * 8) + Relay - 8
                Relay = Relay + 1
            End While
            Bank = Bank + 1
        End While

        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub


    Private Sub GiveAllRelaysToIxbelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioToolStripMenuItem.Click

        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim D As Byte
        Dim L As Integer
        Dim Relay As Byte = 0
        Dim Bank As Byte = 0
        '- This code change all the relays in the Complex Remote to Ixbelio


        Bank = 0

        Bank = 1

        ' Ixbelio command 100 + Relay with no fourth byte.
        While Bank <= 4
            Relay = 0
            While Relay <= 7

                'This send a msg to the serial port
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 100 + Relay, Bank})
                'reads the serial port to get the response  
                L = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

                ProgressBar1.Value = (Bank * 8) + Relay - 8
                Relay = Relay + 1
            End While
            Bank = Bank + 1
        End While

        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub

    Private Sub GiveAllRelaysToIxbelioANReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Click

        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim D As Byte
        Dim L As Integer
        Dim Relay As Byte = 0
        Dim Bank As Byte = 0
        '- This code change all the relays in the Complex Remote to Ixbelio AND Reactor


        Bank = 0

        Bank = 1

        ' Fourth byte 2 selects the AND combination for every relay.
        While Bank <= 4
            Relay = 0
            While Relay <= 7

                'This send a msg to the serial port
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 108 + Relay, Bank, 2})

                'reads the serial port to get the response  
                L = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

                ProgressBar1.Value = (Bank * 8) + Relay - 8
                Relay = Relay + 1
            End While
            Bank = Bank + 1
        End While

        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub
 

    Private Sub GiveAllRelaysToIxbelioORReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Click

        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim D As Byte
        Dim L As Integer
        Dim Relay As Byte = 0
        Dim Bank As Byte = 0
        '- This code change all the relays in the Complex Remote to Ixbelio OR Reactor


        Bank = 0

        Bank = 1

        ' Fourth byte 3 selects the OR combination for every relay.
        While Bank <= 4
            Relay = 0
            While Relay <= 7

                'This send a msg to the serial port
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {Asc("@"), 108 + Relay, Bank, 3})

                'reads the serial port to get the response  
                L = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

                ProgressBar1.Value = (Bank * 8) + Relay - 8
                Relay = Relay + 1
            End While
            Bank = Bank + 1
        End While

        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Process.Start on an address opens it with the default handler. Any exception is caught and
    ''' dropped, so a failed launch shows nothing.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

End Class
