' Checks and displays the entries of the I2C test form. On load, the transmit and receive boxes
' are gathered into txArray and rxArray, and the address is seeded. After that, edits to the
' transmit boxes rerun ValidateEntries, which colours each box and enables the send button only
' when every TX1–TX20 value is a whole number from 0 to 255. The address handler shows the low
' seven bits of the address, its hex and decimal form, and the doubled value plus the A0 bit.
' TXBytes sets how many transmit boxes are visible, and I2C_OUT_FAST frames a payload and hands it
' to the library writer.
Imports System.IO.Ports
Partial Public Class frmI2C
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads, before any handler that indexes txArray or rxArray can be
    ''' useful.
    ''' </summary>
    Private Sub frmDeviceMemory_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The suffix is appended to the designer title, so the window caption shows whether the
        ' library is talking in API framing.
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        
        ' Index i of txArray holds box TXi, so loops such as TXBytes_ValueChanged can reach a box
        ' by its number instead of by name.
        txArray(0) = TX0
        txArray(1) = TX1
        txArray(2) = TX2
        txArray(3) = TX3
        txArray(4) = TX4
        txArray(5) = TX5
        txArray(6) = TX6
        txArray(7) = TX7
        txArray(8) = TX8
        txArray(9) = TX9
        txArray(10) = TX10
        txArray(11) = TX11
        txArray(12) = TX12
        txArray(13) = TX13
        txArray(14) = TX14
        txArray(15) = TX15
        txArray(16) = TX16
        txArray(17) = TX17
        txArray(18) = TX18
        txArray(19) = TX19
        txArray(20) = TX20

        ' The receive table is filled the same way, so rxArray(i) refers to box RXi.
        rxArray(0) = RX0
        rxArray(1) = RX1
        rxArray(2) = RX2
        rxArray(3) = RX3
        rxArray(4) = RX4
        rxArray(5) = RX5
        rxArray(6) = RX6
        rxArray(7) = RX7
        rxArray(8) = RX8
        rxArray(9) = RX9
        rxArray(10) = RX10
        rxArray(11) = RX11
        rxArray(12) = RX12
        rxArray(13) = RX13
        rxArray(14) = RX14
        rxArray(15) = RX15
        rxArray(16) = RX16

        ' If 40 differs from the designer value, Address_ValueChanged fires here, so the bit and
        ' hex/decimal labels are filled before the user touches anything.
        Address.Value = 40
    End Sub

    ''' <summary>
    ''' Rechecks all twenty transmit boxes on every call, not just the one that changed, so one bad
    ''' box keeps the send button disabled until it is corrected.
    ''' </summary>
    Public Sub ValidateEntries()
        ' Starts true and is only ever cleared, so a single failing box is enough to disable
        ' sending.
        Dim v As Boolean = True
        ' In Visual Basic an empty string compares equal to Nothing, so a cleared box is rewritten
        ' as "0" and then validated as a zero byte.
        If TX1.Text = Nothing Then TX1.Text = "0"
        If TX2.Text = Nothing Then TX2.Text = "0"
        If TX3.Text = Nothing Then TX3.Text = "0"
        If TX4.Text = Nothing Then TX4.Text = "0"
        If TX5.Text = Nothing Then TX5.Text = "0"
        If TX6.Text = Nothing Then TX6.Text = "0"
        If TX7.Text = Nothing Then TX7.Text = "0"
        If TX8.Text = Nothing Then TX8.Text = "0"
        If TX9.Text = Nothing Then TX9.Text = "0"
        If TX10.Text = Nothing Then TX10.Text = "0"
        If TX11.Text = Nothing Then TX11.Text = "0"
        If TX12.Text = Nothing Then TX12.Text = "0"
        If TX13.Text = Nothing Then TX13.Text = "0"
        If TX14.Text = Nothing Then TX14.Text = "0"
        If TX15.Text = Nothing Then TX15.Text = "0"
        If TX16.Text = Nothing Then TX16.Text = "0"
        If TX17.Text = Nothing Then TX17.Text = "0"
        If TX18.Text = Nothing Then TX18.Text = "0"
        If TX19.Text = Nothing Then TX19.Text = "0"
        If TX20.Text = Nothing Then TX20.Text = "0"
        ' Int converts the text and drops any fraction toward negative infinity: "12.7" passes as
        ' 12, "-0.5" becomes -1 and fails, and text that is not a number throws and is caught
        ' below.
        Try
            ' The range test uses the non-short-circuit And, so Int runs twice, but both sides see
            ' the same text.
            If Int(TX1.Text) >= 0 And Int(TX1.Text) <= 255 Then
                TX1.BackColor = Color.LightGreen
            Else
                TX1.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX1.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX2.Text) >= 0 And Int(TX2.Text) <= 255 Then
                TX2.BackColor = Color.LightGreen
            Else
                TX2.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX2.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX3.Text) >= 0 And Int(TX3.Text) <= 255 Then
                TX3.BackColor = Color.LightGreen
            Else
                TX3.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX3.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX4.Text) >= 0 And Int(TX4.Text) <= 255 Then
                TX4.BackColor = Color.LightGreen
            Else
                TX4.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX4.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX5.Text) >= 0 And Int(TX5.Text) <= 255 Then
                TX5.BackColor = Color.LightGreen
            Else
                TX5.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX5.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX6.Text) >= 0 And Int(TX6.Text) <= 255 Then
                TX6.BackColor = Color.LightGreen
            Else
                TX6.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX6.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX7.Text) >= 0 And Int(TX7.Text) <= 255 Then
                TX7.BackColor = Color.LightGreen
            Else
                TX7.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX7.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX8.Text) >= 0 And Int(TX8.Text) <= 255 Then
                TX8.BackColor = Color.LightGreen
            Else
                TX8.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX8.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX9.Text) >= 0 And Int(TX9.Text) <= 255 Then
                TX9.BackColor = Color.LightGreen
            Else
                TX9.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX9.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX10.Text) >= 0 And Int(TX10.Text) <= 255 Then
                TX10.BackColor = Color.LightGreen
            Else
                TX10.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX10.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX11.Text) >= 0 And Int(TX11.Text) <= 255 Then
                TX11.BackColor = Color.LightGreen
            Else
                TX11.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX11.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX12.Text) >= 0 And Int(TX12.Text) <= 255 Then
                TX12.BackColor = Color.LightGreen
            Else
                TX12.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX12.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX13.Text) >= 0 And Int(TX13.Text) <= 255 Then
                TX13.BackColor = Color.LightGreen
            Else
                TX13.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX13.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX14.Text) >= 0 And Int(TX14.Text) <= 255 Then
                TX14.BackColor = Color.LightGreen
            Else
                TX14.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX14.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX15.Text) >= 0 And Int(TX15.Text) <= 255 Then
                TX15.BackColor = Color.LightGreen
            Else
                TX15.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX15.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX16.Text) >= 0 And Int(TX16.Text) <= 255 Then
                TX16.BackColor = Color.LightGreen
            Else
                TX16.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX16.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX17.Text) >= 0 And Int(TX17.Text) <= 255 Then
                TX17.BackColor = Color.LightGreen
            Else
                TX17.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX17.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX18.Text) >= 0 And Int(TX18.Text) <= 255 Then
                TX18.BackColor = Color.LightGreen
            Else
                TX18.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX18.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX19.Text) >= 0 And Int(TX19.Text) <= 255 Then
                TX19.BackColor = Color.LightGreen
            Else
                TX19.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX19.BackColor = Color.HotPink
            v = False
        End Try
        Try
            If Int(TX20.Text) >= 0 And Int(TX20.Text) <= 255 Then
                TX20.BackColor = Color.LightGreen
            Else
                TX20.BackColor = Color.HotPink
                v = False
            End If
        Catch ex As Exception
            TX20.BackColor = Color.HotPink
            v = False
        End Try
        ' The send button is the only gate on I2C_COM through SendI2C_Click, so its enabled state
        ' reflects the most recent validation.
        If v = True Then
            SendI2C.Enabled = True
        Else
            SendI2C.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When OneWay is true, the receive box shows a fixed notice instead of the last receive
    ''' string. The transmit box is refreshed in every case.
    ''' </summary>
    Public Sub CMD_Data(Description As String, Component As String, OneWay As Boolean)
        CMD_Description.Text = Description
        If UsingAPI Then
            ' The note is added only to the transmit text shown on screen; it is not part of the
            ' bytes that were sent.
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        Else
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString
        End If
        If OneWay = False Then
            CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Hands the address to the operating system shell, which opens it with the default handler;
    ''' any failure to start is ignored, so a click that does nothing shows no error.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked_1(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Fusion_I2C_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' The button caption is the only state for this toggle, so renaming the caption text would
    ''' break the comparison.
    ''' </summary>
    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' Expanding sizes the window to the bottom of GroupBox23 plus the form-wide offset and
            ' a 20-pixel margin, so the lower panel is shown.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            ' Collapsing cuts the window at the bottom of GroupBox2, hiding everything below it.
            Me.Height = GroupBox2.Top + GroupBox2.Height + frmBASE.OSOffset
        End If
    End Sub

    Private Sub Address_ValueChanged(sender As System.Object, e As System.EventArgs) Handles Address.ValueChanged
        ' Labels A7 down to A1 take bits 6 down to 0, so only the low seven bits of the address
        ' are displayed.
        A7.Text = ConfigurationUtility.NCDLib.Math.GetBit(Address.Value, 6)
        A6.Text = ConfigurationUtility.NCDLib.Math.GetBit(Address.Value, 5)
        A5.Text = ConfigurationUtility.NCDLib.Math.GetBit(Address.Value, 4)
        A4.Text = ConfigurationUtility.NCDLib.Math.GetBit(Address.Value, 3)
        A3.Text = ConfigurationUtility.NCDLib.Math.GetBit(Address.Value, 2)
        A2.Text = ConfigurationUtility.NCDLib.Math.GetBit(Address.Value, 1)
        A1.Text = ConfigurationUtility.NCDLib.Math.GetBit(Address.Value, 0)
        ' Example with the load value 40: Hex gives "28", so this label reads "0x28 HEX" and the
        ' next one reads "40 DEC".
        USA.Text = "0x" & Hex(Address.Value).ToString & " HEX"
        USB.Text = Address.Value.ToString & " DEC"
        ' The shifted form is Address*2 plus the A0 label value. With 40 and A0 showing "0", it
        ' gives 80, shown as "0x50 HEX" and "80 DEC"; with A0 showing "1", it gives 0x51 and 81.
        SA.Text = "0x" & Hex(Int(Address.Value * 2) + Int(A0.Text)).ToString & " HEX"
        SB.Text = (Int(Address.Value * 2) + Int(A0.Text)).ToString & " DEC"
    End Sub

    ''' <summary>
    ''' Box i (1 to 20) is visible only when i &lt;= TXBytes.Value - 1. A value of 3 shows TX1 and
    ''' TX2 and hides TX3 to TX20. TX0 is never touched here.
    ''' </summary>
    Private Sub TXBytes_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TXBytes.ValueChanged
        ' Any exception while toggling visibility is swallowed, leaving the boxes in whatever
        ' state they reached.
        Try
            Dim i As Integer = 0
            For i = 1 To 20
                If TXBytes.Value - 1 >= i Then
                    txArray(i).Visible = True
                Else
                    txArray(i).Visible = False
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Every edit to a handled transmit box reruns the full validation, so colours and the send
    ''' button follow the text as it is typed.
    ''' </summary>
    Private Sub TX_TextChanged(sender As System.Object, e As System.EventArgs) Handles TX8.TextChanged, TX7.TextChanged, TX6.TextChanged, TX5.TextChanged, TX4.TextChanged, TX3.TextChanged, TX2.TextChanged, TX1.TextChanged, TX16.TextChanged, TX15.TextChanged, TX14.TextChanged, TX13.TextChanged, TX12.TextChanged, TX11.TextChanged, TX10.TextChanged, TX9.TextChanged
        ValidateEntries()
    End Sub

    Public Sub SendI2C_Click(sender As System.Object, e As System.EventArgs) Handles SendI2C.Click
        I2C_COM()
    End Sub

    ''' <summary>
    ''' Builds a frame of L+4 bytes: header &amp;HBC, the port byte, the payload length and the
    ''' payload. The last slot is left at zero. For example, I2CPort 0 with DAT {1, 2} gives BC, 50,
    ''' 2, 1, 2, 0.
    ''' </summary>
    Public Sub I2C_OUT_FAST(ByVal I2CPort As Byte, ByVal ParamArray DAT() As Byte)
        ' The 50 offset is added before the value is stored in a byte slot, so a port above 205
        ' does not fit in TX(1).
        Dim port As Integer = I2CPort + 50
        Dim N As Integer
        Dim L As Integer = DAT.Length
        Dim D As Integer = 0
        ' Visual Basic array bounds are inclusive, so TX(L + 3) has L+4 elements, one more than
        ' the header and payload need.
        Dim TX(L + 3) As Byte
        TX(0) = &HBC
        TX(1) = port
        ' The length byte holds DAT.Length directly, so a payload longer than 255 bytes does not
        ' fit.
        TX(2) = L
        For N = 0 To L - 1
            TX(N + 3) = DAT(N)
        Next N
        ' The framed bytes go to the library writer together with the component and the API flag,
        ' and Confirm is then called once the write call has returned.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, TX)
        Confirm()
    End Sub
    
End Class
