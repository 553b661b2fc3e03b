' Paints each relay's indicator from the status bytes in RelayStat and sends the ownership
' commands chosen from the relay context menu. EvalFinalState turns a bank and a bit into a mask
' and decides which source controls the relay: ProXR, Reactor, Ixbelio, or a Reactor/Ixbelio AND
' or OR pairing. It then copies that source's on or off colours into RelayArray. The single-relay
' handlers read the relay number from the Tag of the control that opened the menu, map it to a
' bank and bit, and write one command through NCDComponent1. The all-relays handlers repeat that
' command for all 32 bank/bit pairs with Timer1 stopped, reading a reply byte after each write.
Imports Base.ConfigurationUtility
Partial Public Class frmFusionCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Relay is 1-based and indexes RelayArray(Relay - 1). Bank picks one byte in each of seven
    ''' four-byte blocks of RelayStat: ProXR state (Bank - 1), Reactor state (Bank + 3), Ixbelio
    ''' state (Bank + 7), ProXR control (Bank + 11), Reactor control (Bank + 15), and two pairing
    ''' bytes (Bank + 19, Bank + 23). With Bank 1 to 4 these span indexes 0 to 27. When neither
    ''' pairing bit is set, one source owns the relay. When both are set, the relay follows Reactor
    ''' AND Ixbelio. When exactly one is set, it follows Reactor OR Ixbelio.
    ''' </summary>
    Public Sub EvalFinalState(ByVal Relay As Byte, ByVal Bank As Byte, ByVal Bit As Byte)
        Dim Mask As Byte

        ' Mask is 1 shifted left by Bit, so Bit 5 gives 32. A Bit above 7 leaves Mask at 0. Every
        ' (x And Mask) = Mask test below is then true, so the relay is drawn as ProXR on.
        If Bit = 0 Then
            Mask = 1
        End If
        If Bit = 1 Then
            Mask = 2
        End If
        If Bit = 2 Then
            Mask = 4
        End If
        If Bit = 3 Then
            Mask = 8
        End If
        If Bit = 4 Then
            Mask = 16
        End If
        If Bit = 5 Then
            Mask = 32
        End If
        If Bit = 6 Then
            Mask = 64
        End If
        If Bit = 7 Then
            Mask = 128
        End If

        ' ProXR control is tested first, so it overrides any Reactor, Ixbelio or pairing bits set
        ' for the same relay.
        If (RelayStat(Bank + 11) And Mask) = Mask Then
            'Activated by ProXR.... Controls sequence...
            If (RelayStat(Bank - 1) And Mask) = Mask Then
                'Relay State is On
                RelayArray(Relay - 1).forecolor = Me.ProXROn.ForeColor
                ' Colours are copied from the ProXROn control, so restyling that control restyles
                ' every relay in this state. RelayArray members are reached late-bound through
                ' forecolor, backcolor and text.
                RelayArray(Relay - 1).backcolor = Me.ProXROn.BackColor
                RelayArray(Relay - 1).text = "1"
            Else
                'Relay State is Off
                RelayArray(Relay - 1).forecolor = Me.ProXRControlled.ForeColor
                RelayArray(Relay - 1).backcolor = Me.ProXRControlled.BackColor
                RelayArray(Relay - 1).text = "0"
            End If
        Else
            'Relay not activated by ProXR.... Relay could be activated by Reactor or Ixbelio.
            If ((RelayStat(Bank + 19) And Mask) = 0 And (RelayStat(Bank + 23) And Mask) = 0) Then
                'Relay (1) maybe activated by Reactor   &   OR
                'Relay (1) maybe activated by Ixbelio  OR
                'Relay (1) no bodies active it.
                If (RelayStat(Bank + 15) And Mask) = Mask Then
                    'Relay activated by Reactor
                    If (RelayStat(Bank + 3) And Mask) = Mask Then
                        'Relay State is On
                        RelayArray(Relay - 1).forecolor = Me.ReactorOn.ForeColor
                        ' Only reached when the Reactor control bit is set and ProXR's is clear.
                        ' Reactor control is tested before Ixbelio, so a relay with both bits set
                        ' shows Reactor colours.
                        RelayArray(Relay - 1).backcolor = Me.ReactorOn.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        'Relay State is Off
                        RelayArray(Relay - 1).forecolor = Me.ReactorControlled.ForeColor
                        RelayArray(Relay - 1).backcolor = Me.ReactorControlled.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                Else
                    ' This branch also takes a relay that neither ProXR nor Reactor controls. Such
                    ' a relay shows Ixbelio colours even when no source holds it.
                    If (RelayStat(Bank + 7) And Mask) = Mask Then
                        'Relay activated by Ixbelio
                        'Relay State is On
                        RelayArray(Relay - 1).forecolor = Me.IxbelioOn.ForeColor
                        RelayArray(Relay - 1).backcolor = Me.IxbelioOn.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        'Relay State is Off
                        RelayArray(Relay - 1).forecolor = Me.IxbelioControlled.ForeColor
                        RelayArray(Relay - 1).backcolor = Me.IxbelioControlled.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                End If
            Else
                'Relay required to be activated by 2 Bodies... Reactor, and Ixbelio
                If ((RelayStat(Bank + 19) And Mask) = Mask And (RelayStat(Bank + 23) And Mask) = Mask) Then
                    'Both Relays (1) are activated
                    If ((RelayStat(Bank + 3) And Mask) = Mask And (RelayStat(Bank + 7) And Mask) = Mask) Then
                        'Relay State is On
                        RelayArray(Relay - 1).forecolor = Me.MaskAND_On.ForeColor
                        ' Example with Mask 4: RelayStat(Bank + 3) = 4 and RelayStat(Bank + 7) = 0
                        ' give off here. The OR branch below would show the same relay as on.
                        RelayArray(Relay - 1).backcolor = Me.MaskAND_On.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        'Relay State is Off
                        RelayArray(Relay - 1).forecolor = Me.MaskAND_Off.ForeColor
                        RelayArray(Relay - 1).backcolor = Me.MaskAND_Off.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                Else
                    ' OR pairing is on when either the Reactor or the Ixbelio state bit is set.
                    If (RelayStat(Bank + 3) And Mask) = Mask Or (RelayStat(Bank + 7) And Mask) = Mask Then
                        'Relay State is On
                        RelayArray(Relay - 1).forecolor = Me.MaskOR_On.ForeColor
                        ' The pairing bytes alone choose AND or OR. The Reactor control byte at
                        ' Bank + 15 is not consulted anywhere in the paired branches.
                        RelayArray(Relay - 1).backcolor = Me.MaskOR_On.BackColor
                        RelayArray(Relay - 1).text = "1"
                    Else
                        'Relay State is Off
                        RelayArray(Relay - 1).forecolor = Me.MaskOR_Off.ForeColor
                        RelayArray(Relay - 1).backcolor = Me.MaskOR_Off.BackColor
                        RelayArray(Relay - 1).text = "0"
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Relay comes from the Tag of the control that opened the menu, converted implicitly to Byte.
    ''' The item must sit directly on the ContextMenuStrip for Owner to convert to one.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToIxbelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToIxbelioToolStripMenuItem.Click
        Dim CntxtM As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim Rel As ContextMenuStrip = CntxtM.Owner
        Dim Relay As Byte = Rel.SourceControl.Tag()
        Dim ctr As Byte = 0
        Dim Bank As Byte = 0
        ' Bank ends as (Relay - 1) \ 8 + 1, and after the decrement ctr is (Relay - 1) Mod 8. For
        ' example, Relay 11 increments Bank at i = 1 and i = 9, giving Bank 2, and ctr wraps 8 to
        ' 1 at i = 9, reaching 3 and then 2. Relays above 32 keep Bank at 4.
        For i As Byte = 1 To Relay
            If i = 1 Then Bank += 1
            If i = 9 Then Bank += 1
            If i = 17 Then Bank += 1
            If i = 25 Then Bank += 1
            ctr += 1
            If ctr = 9 Then ctr = 1
        Next i
        ctr -= 1
        ' 100 + ctr hands this bit of Bank to Ixbelio.
        NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(100 + ctr), Bank})
        Me.GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Uses the same relay-to-bank mapping as the Ixbelio handler.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToProXRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToProXRToolStripMenuItem.Click
        Dim CntxtM As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim Rel As ContextMenuStrip = CntxtM.Owner
        Dim Relay As Byte = Rel.SourceControl.Tag()
        Dim ctr As Byte = 0
        Dim Bank As Byte = 0
        For i As Byte = 1 To Relay
            If i = 1 Then Bank += 1
            If i = 9 Then Bank += 1
            If i = 17 Then Bank += 1
            If i = 25 Then Bank += 1
            ctr += 1
            If ctr = 9 Then ctr = 1
        Next i
        ctr -= 1
        ' 108 + ctr with no fourth byte is the ProXR form. The next three handlers reuse 108 + ctr
        ' with a fourth byte of 1, 2 or 3. Unlike the all-relays handlers, no reply byte is read
        ' after this write.
        NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(108 + ctr), Bank})
        Me.GiveControl.Close()
    End Sub

    Private Sub GiveControlOfThisRelayToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToReactorToolStripMenuItem.Click
        Dim CntxtM As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim Rel As ContextMenuStrip = CntxtM.Owner
        Dim Relay As Byte = Rel.SourceControl.Tag()
        Dim ctr As Byte = 0
        Dim Bank As Byte = 0
        For i As Byte = 1 To Relay
            If i = 1 Then Bank += 1
            If i = 9 Then Bank += 1
            If i = 17 Then Bank += 1
            If i = 25 Then Bank += 1
            ctr += 1
            If ctr = 9 Then ctr = 1
        Next i
        ctr -= 1
        ' A fourth byte of 1 selects the Reactor form of the 108 + ctr command.
        NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(108 + ctr), Bank, 1})
        Me.GiveControl.Close()
    End Sub

    Private Sub IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Click
        Dim CntxtM As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim Rel As ContextMenuStrip = CntxtM.Owner
        Dim Relay As Byte = Rel.SourceControl.Tag()
        Dim ctr As Byte = 0
        Dim Bank As Byte = 0
        For i As Byte = 1 To Relay
            If i = 1 Then Bank += 1
            If i = 9 Then Bank += 1
            If i = 17 Then Bank += 1
            If i = 25 Then Bank += 1
            ctr += 1
            If ctr = 9 Then ctr = 1
        Next i
        ctr -= 1
        ' A fourth byte of 2 is the AND pairing named by this menu item.
        NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(108 + ctr), Bank, 2})
        Me.GiveControl.Close()
    End Sub
    Private Sub IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Click
        Dim CntxtM As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim Rel As ContextMenuStrip = CntxtM.Owner
        Dim Relay As Byte = Rel.SourceControl.Tag()
        Dim ctr As Byte = 0
        Dim Bank As Byte = 0
        For i As Byte = 1 To Relay
            If i = 1 Then Bank += 1
            If i = 9 Then Bank += 1
            If i = 17 Then Bank += 1
            If i = 25 Then Bank += 1
            ctr += 1
            If ctr = 9 Then ctr = 1
        Next i
        ctr -= 1
        ' A fourth byte of 3 is the OR pairing named by this menu item.
        NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(108 + ctr), Bank, 3})
        Me.GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Sends the ProXR command for each bank from 1 to 4 and each bit from 0 to 7, in that order.
    ''' </summary>
    Private Sub GiveAllRelaysToProXRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToProXRToolStripMenuItem.Click
        Me.ProgressBar1.Visible = True
        ' Timer1 stays stopped from before the first write until after the last reply. It is
        ' restarted only once the whole loop completes.
        Me.Timer1.Enabled = False

        Dim ctr As Byte = 0
        Dim Value As Integer
        Dim Bank As Byte = 0
        For Bank = 1 To 4
            For ctr = 0 To 7
                NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(108 + ctr), Bank})
                ' One reply byte is read after each write. Value is overwritten on every pass and
                ' never checked.
                Value = NCDComponent1.ReadByteAPI(UsingAPI)
                ' Progress runs from 0 to 31: Bank 1 bit 0 gives 0 and Bank 4 bit 7 gives 31.
                ' ProgressBar1's range must therefore cover 0 to 31.
                Me.ProgressBar1.Value = Bank * 8 + ctr - 8
            Next
        Next
        Me.Timer1.Enabled = True
        Me.ProgressBar1.Visible = False
        ' Resetting to 0 makes the next run start from an empty bar.
        Me.ProgressBar1.Value = 0
        Me.GiveControl.Close()
    End Sub

    Private Sub GiveAllRelaysToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToReactorToolStripMenuItem.Click
        Me.ProgressBar1.Visible = True
        Me.Timer1.Enabled = False

        Dim ctr As Byte = 0
        Dim Value As Integer
        Dim Bank As Byte = 0
        For Bank = 1 To 4
            For ctr = 0 To 7
                ' A fourth byte of 1 gives the Reactor form, as in the single-relay handler.
                NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(108 + ctr), Bank, 1})
                Value = NCDComponent1.ReadByteAPI(UsingAPI)
                Me.ProgressBar1.Value = Bank * 8 + ctr - 8
            Next
        Next
        Me.Timer1.Enabled = True
        Me.ProgressBar1.Visible = False
        Me.ProgressBar1.Value = 0
        Me.GiveControl.Close()
    End Sub

    Private Sub GiveAllRelaysToIxbelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioToolStripMenuItem.Click
        Me.ProgressBar1.Visible = True
        Me.Timer1.Enabled = False

        Dim ctr As Byte = 0
        Dim Value As Integer
        Dim Bank As Byte = 0
        For Bank = 1 To 4
            For ctr = 0 To 7
                ' Ixbelio uses the 100 + ctr command with no fourth byte, matching the
                ' single-relay Ixbelio handler.
                NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(100 + ctr), Bank})
                Value = NCDComponent1.ReadByteAPI(UsingAPI)
                Me.ProgressBar1.Value = Bank * 8 + ctr - 8
            Next
        Next
        Me.Timer1.Enabled = True
        Me.ProgressBar1.Visible = False
        Me.ProgressBar1.Value = 0
        Me.GiveControl.Close()
    End Sub

    Private Sub GiveAllRelaysToIxbelioANReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Click
        Me.ProgressBar1.Visible = True
        Me.Timer1.Enabled = False

        Dim ctr As Byte = 0
        Dim Value As Integer
        Dim Bank As Byte = 0
        For Bank = 1 To 4
            For ctr = 0 To 7
                ' A fourth byte of 2 puts every relay under the AND pairing.
                NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(108 + ctr), Bank, 2})
                Value = NCDComponent1.ReadByteAPI(UsingAPI)
                Me.ProgressBar1.Value = Bank * 8 + ctr - 8
            Next
        Next
        Me.Timer1.Enabled = True
        Me.ProgressBar1.Visible = False
        Me.ProgressBar1.Value = 0
        Me.GiveControl.Close()
    End Sub
    Private Sub GiveAllRelaysToIxbelioORReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Click
        Me.ProgressBar1.Visible = True
        Me.Timer1.Enabled = False

        Dim ctr As Byte = 0
        Dim Value As Integer
        Dim Bank As Byte = 0
        For Bank = 1 To 4
            For ctr = 0 To 7
                ' A fourth byte of 3 puts every relay under the OR pairing.
                NCDComponent1.WriteBytesAPI(UsingAPI, {64, CByte(108 + ctr), Bank, 3})
                Value = NCDComponent1.ReadByteAPI(UsingAPI)
                Me.ProgressBar1.Value = Bank * 8 + ctr - 8
            Next
        Next
        Me.Timer1.Enabled = True
        Me.ProgressBar1.Visible = False
        Me.ProgressBar1.Value = 0
        Me.GiveControl.Close()
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the quick start guide through LinkTo.
        LinkTo("http://docs.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' Process.Start opens Address with the system's default handler. Any exception is caught and
    ''' dropped, so a failed open gives no message to the user.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
End Class
