' Drives a potentiometer board from a Windows form: two scrollbars pick a pot index and a level,
' and each level change or button click sends a command through NCDLib and reads one reply byte
' back. Each command is also echoed into the TX text box: TXNew starts the line, and TXByte and
' RXByte append bytes in decimal or hex, as frmBASE.HelpDecimal selects. NCDComponent1 must be
' assigned by the caller before any command is sent, and UsingAPI, copied from frmBASE when the
' form is built, is passed with every read and write.
Imports ConfigurationUtility

Public Class frmPOT

    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub PotSelect_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PotSelect.Scroll

        ' Runs on each scroll of the index bar, so the store and load buttons always match the
        ' current selection.
        Dat1.Text = PotSelect.Value.ToString

        If PotSelect.Value > 31 Then    'If value is over 31, You Cannot Store or Load to EEPROM
            StorePot.Enabled = False
            LoadPot.Enabled = False
        Else
            StorePot.Enabled = True
            LoadPot.Enabled = True
        End If

    End Sub

    Private Sub PotValue_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PotValue.Scroll
        Dim RXRead As Integer
        Dat2.Text = PotValue.Value.ToString
        ' Unchecked, only the selected pot is set, with four bytes ending in index and level;
        ' checked, the 171 form leaves out the index and sends just the level. Each scroll event
        ' sends its own command and waits for a reply.
        If SelectAll.Checked = False Then
            TXNew("Control Potentiometer:")
            TXByte(254)
            TXByte(170)
            TXByte(PotSelect.Value)
            TXByte(PotValue.Value)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 170, PotSelect.Value, PotValue.Value})

            RXRead = Confirm() 'reads confirmation from board.
            RXByte(RXRead)
        Else
            TXNew("Control All Potentiometers:")
            TXByte(254)
            TXByte(171)
            TXByte(PotValue.Value)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 171, PotValue.Value})
            RXRead = Confirm() 'confirm
            RXByte(RXRead)   'reads confirmation from board.
        End If
    End Sub

    Private Sub LoadPot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPot.Click
        Dim RXRead As Integer
        TXNew("Load Pot:")
        TXByte(254)
        TXByte(173)
        TXByte(PotSelect.Value)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 173, PotSelect.Value})

        RXRead = Confirm() 'reads confirmation from board.
        ' A negative reply leaves the level bar and its readout unchanged but is still echoed; a
        ' non-negative reply becomes the new level, so it must lie within the bar's range or the
        ' assignment throws.
        If RXRead >= 0 Then
            PotValue.Value = RXRead
            Dat2.Text = (RXRead.ToString)
        End If
        RXByte(RXRead)
    End Sub

    Private Sub StorePot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StorePot.Click
        Dim RXRead As Integer
        TXNew("Save Pot:")
        TXByte(254)
        TXByte(172)
        TXByte(PotSelect.Value)
        TXByte(PotValue.Value)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 172, PotSelect.Value, PotValue.Value})

        RXRead = Confirm() 'reads confirmation from board.
        RXByte(RXRead)
    End Sub

    Sub TXNew(ByVal Label As String)
        TX.Text = Label & "  TX: "
    End Sub

    Sub TXLabel(ByVal Label As String)
        TX.Text = TX.Text & "  " & Label
    End Sub
    Sub TXByte(ByVal Label As Integer)
        If frmBASE.HelpDecimal = True Then
            TX.Text = TX.Text & Label.ToString & " "
        Else
            ' Pads single hex digits so every byte shows two digits: 10 becomes "0x0A", while 200
            ' becomes "0xC8".
            If Int(Label) > 15 Then
                TX.Text = TX.Text & "0x" & Hex(Int(Label.ToString)).ToString & " "
            Else
                TX.Text = TX.Text & "0x0" & Hex(Int(Label.ToString)).ToString & " "
            End If
        End If

    End Sub
    Sub RXByte(ByVal Label As Integer)
        If frmBASE.HelpDecimal = True Then
            TX.Text = TX.Text & "  RX: " & Label.ToString
        Else
            If Int(Label) > 15 Then
                TX.Text = TX.Text & "  RX: 0x" & Hex(Int(Label.ToString)).ToString & " "
            Else
                TX.Text = TX.Text & "  RX: 0x0" & Hex(Int(Label.ToString)).ToString & " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads one byte through NCDLib, then lets pending window messages run before the caller
    ''' echoes the result.
    ''' </summary>
    Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        Application.DoEvents()
    End Function
    Private Sub frmPOT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Marks API mode in the title bar once, when the form loads.
        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If

    End Sub
    Public Sub LinkTo(ByVal Address As String)
        ' Any exception from opening the address is caught and discarded, so a failed click shows
        ' nothing.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Potentiometer_Quick_Start_Guide.pdf")
    End Sub
End Class
