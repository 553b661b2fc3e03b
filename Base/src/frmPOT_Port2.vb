' Drives a potentiometer board from two scrollbars: dragging the value bar sends either a
' one-channel command (channel taken from the select bar) or an all-channels command, then reads
' one reply byte. Each command is written twice: as a readable log in TX, and as real bytes
' through WriteBytesAPI. TXNew restarts the log, TXByte appends each sent byte, and RXByte appends
' the reply. frmBASE.HelpDecimal chooses decimal or hex display.
Imports ConfigurationUtility.NCDLib
Public Class frmPOT_Port2

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' The field initializer copies frmBASE.APISupport once, when the form is constructed, so later
    ''' changes there are not seen.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub PotSelect_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PotSelect.Scroll
        Dat1.Text = PotSelect.Value.ToString
    End Sub

    Private Sub PotValue_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PotValue.Scroll
        Dat2.Text = PotValue.Value.ToString
        Dim D As Integer
        ' The single-pot command includes the selected pot number, so it is one byte longer than
        ' the all-pots command.
        If SelectAll.Checked = False Then
            TXNew("Control Potentiometer:")
            TXByte(&HFE) : TXByte(&HAA) : TXByte(PotSelect.Value) : TXByte(PotValue.Value) : TXByte(2)
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HAA, CByte(PotSelect.Value), CByte(PotValue.Value), 2)
            ' The reply is read only after the write and is logged after the sent bytes.
            D = Confirm()
            RXByte(D)
        Else
            TXNew("Control All Potentiometers:")
            TXByte(&HFE) : TXByte(&HAB) : TXByte(PotValue.Value) : TXByte(2)
            WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HAB, CByte(PotValue.Value), 2)
            D = Confirm()
            RXByte(D)
        End If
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
            ' Hex values below 16 get a zero added so every byte shows two digits; 10 gives "0x0A"
            ' and 200 gives "0xC8".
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

    Function Confirm()
        Dim x As Object = ReadByteAPI(NCDComponent1, UsingAPI)
        ' DoEvents lets the form repaint after the blocking read.
        Application.DoEvents()
        Confirm = x
    End Function

    Private Sub frmPOT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If UsingAPI = True Then Me.Text &= " (API Mode)"
    End Sub

    Sub LinkTo(ByVal Address As String)
        ' If the link cannot be opened, the error is swallowed and nothing is shown.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Potentiometer_Quick_Start_Guide.pdf")
    End Sub
End Class
