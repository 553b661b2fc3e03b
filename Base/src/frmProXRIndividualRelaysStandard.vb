' Drives individual relays on a controller from three scroll bars. Moving a bar builds a four-byte
' command (0xFE, an opcode, then the relay number split into two bytes), shows it in the TX box,
' sends it through NCDLib and appends the one-byte reply. Opcode 0x30 turns a relay on, 0x2F turns
' it off, and 0x2E turns all relays off before turning the chosen one on. GetEE reads a one-byte
' register value, which GetAttachedBanks uses for the bank count, and the log format follows
' frmBASE.HelpDecimal.
Imports ConfigurationUtility

Public Class frmProXRIndividualRelaysStandard
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Captured once when the form instance is created, so later changes to frmBASE.APISupport do
    ''' not affect an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Function GetAttachedBanks()

        Dim Banks As Integer
        Banks = GetEE(10) 'The number of banks are stored in register 10
        ' GetEE turns a -1 read into 0, so a failed read and a zero register both land in the Else
        ' branch and show the message.
        If Banks > 0 Then
            GetAttachedBanks = Banks
        Else
            MsgBox("Unable to Communicate with Controller.")
            GetAttachedBanks = 0
        End If

    End Function

    Function GetEE(ByVal Addr As Integer)

        ' Command 0xFE 0x35 followed by the register address; the controller answers with one
        ' byte, which Confirm reads.
        NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, Addr})
        GetEE = Confirm()
        ' A -1 from the read is mapped to 0, so callers see only non-negative results.
        If GetEE = -1 Then
            GetEE = 0
            Exit Function
        End If

    End Function

    Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    ''' <summary>
    ''' Refresh repaints the box immediately so the number tracks the thumb while it is dragged.
    ''' </summary>
    Private Sub TurnOnSelected_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TurnOnSelected.Scroll
        TextBox1.text = CStr(TurnOnSelected.Value)
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' This fires on every value change, including those caused by scrolling, so each step of the
    ''' bar sends a command and waits for its reply byte.
    ''' </summary>
    Private Sub TurnOnSelected_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TurnOnSelected.ValueChanged
        TextBox1.Text = CStr(TurnOnSelected.Value)
        ' LSB keeps the low 8 bits of the relay number; for example, a value of 300 gives 44.
        Dim LSB As Integer = TurnOnSelected.Value And &HFF
        Dim MSB As Integer = (TurnOnSelected.Value And &HFF00) / 255
        Dim RX As Integer

        TXNew("Turn On Selected Relay: ")
        TXByte(&HFE)
        TXByte(&H30)
        TXByte(LSB)
        TXByte(MSB)

        NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {&HFE, &H30, LSB, MSB})

        RX = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        RXByte(RX)
    End Sub

    Private Sub TurnOffSelected_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TurnOffSelected.Scroll
        TextBox2.text = CStr(TurnOffSelected.Value)
        TextBox2.Refresh()
    End Sub

    Private Sub TurnOffSelected_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TurnOffSelected.ValueChanged
        TextBox2.Text = CStr(TurnOffSelected.Value)
        Dim LSB As Integer = TurnOffSelected.Value And &HFF
        Dim MSB As Integer = (TurnOffSelected.Value And &HFF00) / 255
        Dim RX As Integer

        TXNew("Turn Off  Selected Relay: ")
        TXByte(&HFE)
        TXByte(&H2F)
        TXByte(LSB)
        TXByte(MSB)

        NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {&HFE, &H2F, LSB, MSB})

        RX = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        RXByte(RX)

    End Sub

    Private Sub SBBM_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBBM.Scroll
        TextBox3.text = CStr(SBBM.Value)
        TextBox3.Refresh()
    End Sub

    Private Sub SBBM_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SBBM.ValueChanged
        TextBox3.Text = CStr(SBBM.Value)
        Dim LSB As Integer = SBBM.Value And &HFF
        Dim MSB As Integer = (SBBM.Value And &HFF00) / 255
        Dim RX As Integer

        TXNew("Turn Off All Relays, Turn On Selected Relay (Safe Break Before Make): ")
        TXByte(&HFE)
        TXByte(&H2E)
        TXByte(LSB)
        TXByte(MSB)

        NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {&HFE, &H2E, LSB, MSB})

        RX = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        RXByte(RX)
    End Sub

    ''' <summary>
    ''' Starts a new log line in TX. TXByte and RXByte append to it, so TXNew must be called first.
    ''' </summary>
    Sub TXNew(ByVal Label As String)
        TX.Text = Label + "  TX: "
    End Sub
    Sub TXLabel(ByVal Label As String)
        TX.Text = TX.Text + "  " + Label
    End Sub
    Public Sub TXByte(ByVal Label As Integer)

        If frmBASE.HelpDecimal Then
            TX.Text = TX.Text + Label.ToString + " "
        Else
            ' Pads to two hex digits: 10 shows as 0x0A and 200 as 0xC8.
            If Int(Label) > 15 Then
                TX.Text = TX.Text + "0x" + Hex(Int(Label.ToString)).ToString + " "
            Else
                TX.Text = TX.Text + "0x0" + Hex(Int(Label.ToString)).ToString + " "
            End If
        End If
    End Sub
    Sub RXByte(ByVal Label As Integer)

        If frmBASE.HelpDecimal Then
            ' The reply is appended to the same TX box, after the sent bytes.
            TX.Text = TX.Text + "  RX: " + Label.ToString
        Else
            If Int(Label) > 15 Then
                TX.Text = TX.Text + "  RX: 0x" + Hex(Int(Label.ToString)).ToString + " "
            Else
                TX.Text = TX.Text + "  RX: 0x0" + Hex(Int(Label.ToString)).ToString + " "
            End If
        End If
    End Sub


    Private Sub frmProXRIndividualRelaysStandard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Marks the title so the user can see that commands go through the API path.
        If UsingAPI Then
            Me.Text = Me.Text + " (API Mode)"
        End If
    End Sub
End Class
