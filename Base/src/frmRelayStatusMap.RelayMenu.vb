' Colors the relay status map from the RelayStat bytes and handles the context menu that hands
' relays to a controlling source. EvalPri and EvalFinalState walk the same decision tree over
' seven four-byte groups of RelayStat, with one byte per bank and one bit per relay, and paint
' OverrideArray and RelayArray respectively. The menu handlers either turn the right-clicked
' label's Tag into a bank and a 0-based relay, or loop over all 32 relays, and send a &H40 command
' through NCDComponent1. The bulk handlers and the override dialog stop Timer1 while they run and
' restart it afterwards.
Imports System.Threading
Imports NCD
Imports System.BitConverter


Partial Public Class frmRelayStatusMap
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints one relay's override label by who controls it, checked in this order. If the override
    ''' bit is set, ProXR controls it. Otherwise, if both rule bits (Bank + 19, Bank + 23) are
    ''' clear, one source controls it: Reactor if its control bit (Bank + 15) is set, else Ixbelio.
    ''' Both rule bits set means AND, and exactly one set means OR. Relay is 1-based.
    ''' </summary>
    Public Sub EvalPri(ByVal Relay As Byte, ByVal Bank As Byte, ByVal Bit As Byte)
        ' Mask is the single bit for Bit, so Bit 3 gives 8. A Bit outside 0 to 7 leaves Mask at 0,
        ' and then every "= Mask" test below holds, so the override branch is taken.
        Dim Mask As Byte
        If Bit = 0 Then Mask = 1
        If Bit = 1 Then Mask = 2
        If Bit = 2 Then Mask = 4
        If Bit = 3 Then Mask = 8
        If Bit = 4 Then Mask = 16
        If Bit = 5 Then Mask = 32
        If Bit = 6 Then Mask = 64
        If Bit = 7 Then Mask = 128
        '56-63 is override controlled
        '40-47 is reactor controlled
        '48-55 is mask and on
        '72-79 is mask and off
        '64-71 is mask or
        '88-95 is tarial controlled

        'Override
        If (RelayStat(Bank + 11) And Mask) = Mask Then
            ' Colors are copied from the legend sample controls, so restyling a sample restyles
            ' the map. The text is a blank because only the color carries meaning in this array.
            OverrideArray(Relay - 1).forecolor = ProXRControlled.ForeColor
            OverrideArray(Relay - 1).backcolor = ProXRControlled.BackColor
            OverrideArray(Relay - 1).text = " "
        ElseIf ((RelayStat(Bank + 19) And Mask) = 0) And ((RelayStat(Bank + 23) And Mask) = 0) Then
            '88-95 tarialist
            '40-47 is reactor controlled
            If (RelayStat(Bank + 15) And Mask) = Mask Then 'Reactor has control
                OverrideArray(Relay - 1).forecolor = ReactorControlled.ForeColor
                OverrideArray(Relay - 1).backcolor = ReactorControlled.BackColor
                OverrideArray(Relay - 1).text = " "
            Else 'tarial
                OverrideArray(Relay - 1).forecolor = IxbelioControlled.ForeColor
                OverrideArray(Relay - 1).backcolor = IxbelioControlled.BackColor
                OverrideArray(Relay - 1).text = " "
            End If
        Else
            'AND
            If ((RelayStat(Bank + 19) And Mask) = Mask) And ((RelayStat(Bank + 23) And Mask) = Mask) Then
                ' EvalPri shows only which rule applies, not its outcome, so AND and OR both use
                ' their Off samples here.
                OverrideArray(Relay - 1).forecolor = MaskAND_Off.ForeColor
                OverrideArray(Relay - 1).backcolor = MaskAND_Off.BackColor
                OverrideArray(Relay - 1).text = " "
            Else
                'OR
                OverrideArray(Relay - 1).forecolor = MaskOR_Off.ForeColor
                OverrideArray(Relay - 1).backcolor = MaskOR_Off.BackColor
                OverrideArray(Relay - 1).text = " "
            End If
        End If
    End Sub
    ''' <summary>
    ''' Paints one relay's RelayArray label with its resulting state, following the same controller
    ''' order as EvalPri and showing "1" or "0". The state bytes are Bank - 1 for ProXR, Bank + 3
    ''' for Reactor and Bank + 7 for Ixbelio. For example, Bank 2 and Bit 3 give Mask 8. If bit 8 is
    ''' clear in RelayStat(13), set only in RelayStat(21) of the two rule bytes 21 and 25, and set
    ''' in RelayStat(5), the OR branch paints the relay on. Bank must be at least 1 because of the
    ''' Bank - 1 index.
    ''' </summary>
    Public Sub EvalFinalState(ByVal Relay As Byte, ByVal Bank As Byte, ByVal Bit As Byte)
        Dim Mask As Byte
        If Bit = 0 Then Mask = 1
        If Bit = 1 Then Mask = 2
        If Bit = 2 Then Mask = 4
        If Bit = 3 Then Mask = 8
        If Bit = 4 Then Mask = 16
        If Bit = 5 Then Mask = 32
        If Bit = 6 Then Mask = 64
        If Bit = 7 Then Mask = 128
        '56-63 is override controlled
        '40-47 is reactor controlled
        '48-55 is mask and on
        '72-79 is mask and off
        '64-71 is mask or
        '88-95 is tarial controlled

        'Override
        If (RelayStat(Bank + 11) And Mask) = Mask Then
            ' Under override, the ProXR byte at Bank - 1 alone decides on or off, and the Reactor
            ' and Ixbelio bytes are ignored.
            If (RelayStat(Bank - 1) And Mask) = Mask Then
                RelayArray(Relay - 1).forecolor = ProXROn.ForeColor
                RelayArray(Relay - 1).backcolor = ProXROn.BackColor
                RelayArray(Relay - 1).text = "1"
            Else
                RelayArray(Relay - 1).forecolor = ProXRControlled.ForeColor
                RelayArray(Relay - 1).backcolor = ProXRControlled.BackColor
                RelayArray(Relay - 1).text = "0"
            End If
        ElseIf ((RelayStat(Bank + 19) And Mask) = 0) And ((RelayStat(Bank + 23) And Mask) = 0) Then
            '88-95 tarialist
            '40-47 is reactor controlled
            If (RelayStat(Bank + 15) And Mask) = Mask Then 'Reactor has control
                ' With both rule bits clear, only the controlling source's own state byte is read.
                If (RelayStat(Bank + 3) And Mask) = Mask Then 'Reactor states it should be on
                    RelayArray(Relay - 1).forecolor = ReactorOn.ForeColor
                    RelayArray(Relay - 1).backcolor = ReactorOn.BackColor
                    RelayArray(Relay - 1).text = "1"
                Else 'Reactor is not on
                    RelayArray(Relay - 1).forecolor = ReactorControlled.ForeColor
                    RelayArray(Relay - 1).backcolor = ReactorControlled.BackColor
                    RelayArray(Relay - 1).text = "0"
                End If
            Else 'Tarialist has Control ' (RelayStat(Bank + 15) And Mask) <> Mask
                If (RelayStat(Bank + 7) And Mask) = Mask Then 'Tarial states it should be on
                    RelayArray(Relay - 1).forecolor = IxbelioOn.ForeColor
                    RelayArray(Relay - 1).backcolor = IxbelioOn.BackColor
                    RelayArray(Relay - 1).text = "1"
                Else 'Tarialist wants off
                    RelayArray(Relay - 1).forecolor = IxbelioControlled.ForeColor
                    RelayArray(Relay - 1).backcolor = IxbelioControlled.BackColor
                    RelayArray(Relay - 1).text = "0"
                End If
            End If
        Else
            'AND
            If ((RelayStat(Bank + 19) And Mask) = Mask) And ((RelayStat(Bank + 23) And Mask) = Mask) Then
                ' AND is on only when the bit is set in both the Reactor byte (Bank + 3) and the
                ' Ixbelio byte (Bank + 7).
                If ((RelayStat(Bank + 3) And Mask) = Mask) And ((RelayStat(Bank + 7) And Mask) = Mask) Then
                    RelayArray(Relay - 1).forecolor = MaskAND_On.ForeColor
                    RelayArray(Relay - 1).backcolor = MaskAND_On.BackColor
                    RelayArray(Relay - 1).text = "1"
                Else
                    RelayArray(Relay - 1).forecolor = MaskAND_Off.ForeColor
                    RelayArray(Relay - 1).backcolor = MaskAND_Off.BackColor
                    RelayArray(Relay - 1).text = "0"
                End If
            Else
                'OR
                If ((RelayStat(Bank + 3) And Mask) = Mask) Or ((RelayStat(Bank + 7) And Mask) = Mask) Then
                    ' OR is reached when exactly one rule bit is set, and it shows on if either
                    ' the Reactor or the Ixbelio byte has the bit.
                    RelayArray(Relay - 1).forecolor = MaskOR_On.ForeColor
                    RelayArray(Relay - 1).backcolor = MaskOR_On.BackColor
                    RelayArray(Relay - 1).text = "1"
                Else
                    RelayArray(Relay - 1).forecolor = MaskOR_Off.ForeColor
                    RelayArray(Relay - 1).backcolor = MaskOR_Off.BackColor
                    RelayArray(Relay - 1).text = "0"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Hands the right-clicked relay to Ixbelio. The menu item's Owner is the context menu, and its
    ''' SourceControl is the map label. That label's Tag holds the relay's 1-based number, expected
    ''' in 1 to 32.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToIxbelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToIxbelioToolStripMenuItem.Click
        Dim SendOBject As ToolStripMenuItem = sender
        Dim b As ContextMenuStrip = CType(SendOBject.Owner, ContextMenuStrip)
        Dim Tag As Byte = CType(b.SourceControl.Tag, Byte)
        Dim Relay As Byte
        Dim Bank As Byte
        Dim X As Byte
        Relay = 0
        Bank = 0
        ' Walks from 1 to Tag, bumping Bank at 1, 9, 17 and 25 and wrapping Relay from 9 back to
        ' 1. Tag 11 ends with Bank 2 and Relay 3, which becomes 2 after the decrement.
        For X = 1 To Tag
            If X = 1 Then Bank = Bank + 1
            If X = 9 Then Bank = Bank + 1
            If X = 17 Then Bank = Bank + 1
            If X = 25 Then Bank = Bank + 1
            Relay = Relay + 1
            If Relay = 9 Then Relay = 1
        Next
        ' Makes the relay 0-based, from 0 to 7, because the command adds it to a base of 100 or
        ' 108. A Tag of 0 skips the loop, so this subtraction goes below zero and raises an
        ' overflow on the Byte.
        Relay = Relay - 1
        ' Ixbelio is the only source written with 100 + Relay. ProXR, Reactor, AND and OR all use
        ' 108 + Relay and differ only in the trailing byte: none for ProXR, then 1, 2 and 3.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 100 + Relay, Bank)
        ' Closes the GiveControl menu after the single command. Unlike the bulk handlers, this
        ' handler reads no reply byte.
        GiveControl.Close()
    End Sub
    ''' <summary>
    ''' Uses the same Tag decoding as the Ixbelio handler. The ProXR command is 108 + Relay with no
    ''' trailing byte.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToProXRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToProXRToolStripMenuItem.Click
        Dim SendOBject As ToolStripMenuItem = sender
        Dim b As ContextMenuStrip = CType(SendOBject.Owner, ContextMenuStrip)
        Dim Tag As Byte = CType(b.SourceControl.Tag, Byte)
        Dim Relay As Byte
        Dim Bank As Byte
        Dim X As Byte
        Relay = 0
        Bank = 0
        For X = 1 To Tag
            If X = 1 Then Bank = Bank + 1
            If X = 9 Then Bank = Bank + 1
            If X = 17 Then Bank = Bank + 1
            If X = 25 Then Bank = Bank + 1
            Relay = Relay + 1
            If Relay = 9 Then Relay = 1
        Next
        Relay = Relay - 1
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 108 + Relay, Bank)
        GiveControl.Close()
    End Sub
    ''' <summary>
    ''' Uses the same Tag decoding, with trailing byte 1 for Reactor.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToReactorToolStripMenuItem.Click
        Dim SendOBject As ToolStripMenuItem = sender
        Dim b As ContextMenuStrip = CType(SendOBject.Owner, ContextMenuStrip)
        Dim Tag As Byte = CType(b.SourceControl.Tag, Byte)
        Dim Relay As Byte
        Dim Bank As Byte
        Dim X As Byte
        Relay = 0
        Bank = 0
        For X = 1 To Tag
            If X = 1 Then Bank = Bank + 1
            If X = 9 Then Bank = Bank + 1
            If X = 17 Then Bank = Bank + 1
            If X = 25 Then Bank = Bank + 1
            Relay = Relay + 1
            If Relay = 9 Then Relay = 1
        Next
        Relay = Relay - 1
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 108 + Relay, Bank, 1)
        GiveControl.Close()
    End Sub
    ''' <summary>
    ''' Uses the same Tag decoding, with trailing byte 2 for the AND rule. EvalFinalState shows this
    ''' rule as on only when both sources want the relay on.
    ''' </summary>
    Private Sub IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Click
        Dim SendOBject As ToolStripMenuItem = sender
        Dim b As ContextMenuStrip = CType(SendOBject.Owner, ContextMenuStrip)
        Dim Tag As Byte = CType(b.SourceControl.Tag, Byte)
        Dim Relay As Byte
        Dim Bank As Byte
        Dim X As Byte
        Relay = 0
        Bank = 0
        For X = 1 To Tag
            If X = 1 Then Bank = Bank + 1
            If X = 9 Then Bank = Bank + 1
            If X = 17 Then Bank = Bank + 1
            If X = 25 Then Bank = Bank + 1
            Relay = Relay + 1
            If Relay = 9 Then Relay = 1
        Next
        Relay = Relay - 1
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 108 + Relay, Bank, 2)
        GiveControl.Close()
    End Sub
    ''' <summary>
    ''' Uses the same Tag decoding, with trailing byte 3 for the OR rule.
    ''' </summary>
    Private Sub IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Click
        Dim SendOBject As ToolStripMenuItem = sender
        Dim b As ContextMenuStrip = CType(SendOBject.Owner, ContextMenuStrip)
        Dim Tag As Byte = CType(b.SourceControl.Tag, Byte)
        Dim Relay As Byte
        Dim Bank As Byte
        Dim X As Byte
        Relay = 0
        Bank = 0
        For X = 1 To Tag
            If X = 1 Then Bank = Bank + 1
            If X = 9 Then Bank = Bank + 1
            If X = 17 Then Bank = Bank + 1
            If X = 25 Then Bank = Bank + 1
            Relay = Relay + 1
            If Relay = 9 Then Relay = 1
        Next
        Relay = Relay - 1
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 108 + Relay, Bank, 3)
        GiveControl.Close()
    End Sub
    Private Sub OverrideController_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverrideController.Click
        ' Timer1 stays stopped while the modal dialog is open and is restarted only after the
        ' dialog is disposed. This keeps its ticks from running while the dialog works with the
        ' shared NCDComponent1.
        Timer1.Enabled = False
        Dim OverrideController As New frmOverrideController_fusion
        ' The dialog is given this form's NCDComponent1, so both forms use the same device
        ' component.
        OverrideController.NCDComponent1 = NCDComponent1
        OverrideController.ShowDialog()
        OverrideController.Dispose()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Gives all 32 relays to ProXR with one command per relay. Timer1 stays stopped and the
    ''' progress bar stays shown until the loop ends.
    ''' </summary>
    Private Sub GiveAllRelaysToProXRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToProXRToolStripMenuItem.Click

        ProgressBar1.Visible = True
        Timer1.Enabled = False
        Dim Relay, Bank As Byte
        Dim TMP As Integer

        Relay = 0
        Bank = 0

        ' Bank runs from 1 to 4 and Relay from 0 to 7, the same ranges the single-relay handlers
        ' decode from a Tag. The loops overwrite the initial assignments above.
        For Bank = 1 To 4
            For Relay = 0 To 7
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 108 + Relay, Bank)
                ' One reply byte is read after each command before the next one is sent, and its
                ' value is discarded.
                TMP = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ' Progress is the 0-based relay index: Bank 1 with Relay 0 gives 0, and Bank 4
                ' with Relay 7 gives 31. The bar's Maximum must therefore be at least 31.
                ProgressBar1.Value = Bank * 8 + Relay - 8
            Next
        Next
        ' Restores polling and resets the bar for the next bulk run, then closes the menu.
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Runs the same bulk loop as the ProXR handler, with trailing byte 1 for Reactor.
    ''' </summary>
    Private Sub GiveAllRelaysToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim Relay, Bank As Byte
        Dim TMP As Integer

        Relay = 0
        Bank = 0

        For Bank = 1 To 4
            For Relay = 0 To 7
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 108 + Relay, Bank, 1)
                TMP = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = Bank * 8 + Relay - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Runs the same bulk loop, using the Ixbelio command.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim Relay, Bank As Byte
        Dim TMP As Integer

        Relay = 0
        Bank = 0

        For Bank = 1 To 4
            For Relay = 0 To 7
                ' Ixbelio uses the 100 + Relay command here too, as in the single-relay handler.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 100 + Relay, Bank)
                TMP = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = Bank * 8 + Relay - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Runs the same bulk loop, with trailing byte 2 for the AND rule.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioANReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim Relay, Bank As Byte
        Dim TMP As Integer

        Relay = 0
        Bank = 0

        For Bank = 1 To 4
            For Relay = 0 To 7
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 108 + Relay, Bank, 2)
                TMP = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = Bank * 8 + Relay - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Runs the same bulk loop, with trailing byte 3 for the OR rule.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioORReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim Relay, Bank As Byte
        Dim TMP As Integer

        Relay = 0
        Bank = 0

        For Bank = 1 To 4
            For Relay = 0 To 7
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, 108 + Relay, Bank, 3)
                TMP = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = Bank * 8 + Relay - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub

    ''' <summary>
    ''' Opens the quick start guide through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Override_Controller_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' Passes the address to Process.Start, which lets the shell open it with its default handler.
    ''' Any exception is caught and ignored, so a failed launch shows nothing and leaves the form
    ''' unchanged.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub
End Class
