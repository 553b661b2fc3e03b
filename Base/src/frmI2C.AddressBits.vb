' Lets the user build an I2C address byte one bit at a time. Buttons A7 to A1 each flip their
' caption between "0" and "1" and then call BinToValue, which adds up the set bits into the 7-bit
' value in Address. A0 is the read/write bit and drives the READ/WRITE label. When A0's caption
' changes, the whole byte is shown in hex and decimal. Other handlers show the receive fields and
' label the selected port.
Partial Public Class frmI2C
    Inherits System.Windows.Forms.Form

    Private Sub RXBytes_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RXBytes.ValueChanged

        Try

            Dim i As Integer = 0

            ' Field i is shown when RXBytes is at least i, so a value of 3 shows rxArray(1) to
            ' rxArray(3) and hides 4 to 16.
            For i = 1 To 16
                If (RXBytes.Value >= i) Then
                    rxArray(i).Visible = True
                Else
                    rxArray(i).Visible = False
                End If
            Next i

        Catch

        End Try

    End Sub

    Private Sub Port_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port.ValueChanged


        ' Only the values 0 and 1 change the caption; any other value leaves the previous text.
        If (Port.Value = 0) Then
            Label3.Text = "0 = Internal I2C Port"
        End If

        If (Port.Value = 1) Then
            Label3.Text = "1 = External I2C Port 1"
        End If

    End Sub

    Private Sub A7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A7.Click


        ' The caption itself holds the bit state, and BinToValue reads it back from there.
        If (A7.Text = "0") Then
            A7.Text = "1"
        Else
            A7.Text = "0"
        End If

        BinToValue()

    End Sub

    Private Sub A6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A6.Click


        If (A6.Text = "0") Then
            A6.Text = "1"
        Else
            A6.Text = "0"
        End If

        BinToValue()

    End Sub

    Private Sub A5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A5.Click


        If (A5.Text = "0") Then
            A5.Text = "1"
        Else
            A5.Text = "0"
        End If

        BinToValue()

    End Sub

    Private Sub A4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A4.Click

        If (A4.Text = "0") Then
            A4.Text = "1"
        Else
            A4.Text = "0"
        End If

        BinToValue()

    End Sub

    Private Sub A3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A3.Click

        If (A3.Text = "0") Then
            A3.Text = "1"
        Else
            A3.Text = "0"
        End If

        BinToValue()

    End Sub

    Private Sub A2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A2.Click


        If (A2.Text = "0") Then
            A2.Text = "1"
        Else
            A2.Text = "0"
        End If

        BinToValue()


    End Sub

    Private Sub A1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A1.Click


        If (A1.Text = "0") Then
            A1.Text = "1"
        Else
            A1.Text = "0"
        End If

        BinToValue()

    End Sub

    Private Sub A0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A0.Click


        ' A0 is not part of the 7-bit address; it sets only the direction label and the low bit of
        ' the byte shown in SA and SB.
        If (A0.Text = "0") Then
            A0.Text = "1"
            Label4.Text = "READ"
            Label4.BackColor = Color.Lime
        Else
            A0.Text = "0"
            Label4.Text = "WRITE"
            Label4.BackColor = Color.Yellow
        End If

        BinToValue()

    End Sub

    Sub BinToValue()

        ' A1 has weight 1 and A7 has weight 64, so the sum lies in 0 to 127.
        Dim iAdress As Integer = 0

        If A1.Text = "1" Then
            iAdress += 1
        End If
        If A2.Text = "1" Then
            iAdress += 2
        End If
        If A3.Text = "1" Then
            iAdress += 4
        End If
        If A4.Text = "1" Then
            iAdress += 8
        End If
        If A5.Text = "1" Then
            iAdress += 16
        End If
        If A6.Text = "1" Then
            iAdress += 32
        End If
        If A7.Text = "1" Then
            iAdress += 64
        End If

        Address.Value = iAdress

        If (A0.Text = "1") Then
            Label4.Text = "READ"
            Label4.BackColor = Color.Lime
        Else
            Label4.Text = "WRITE"
            Label4.BackColor = Color.Yellow
        End If

    End Sub

    Private Sub A0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A0.TextChanged

        ' For example, with A7 and A5 set, Address is 80; with A0 = "1" the byte is 80*2+1 = 161,
        ' shown as "0xA1 HEX" and "161 DEC".
        SA.Text = "0x" + Hex(Int(Address.Value * 2) + Int(A0.Text)).ToString + " HEX"
        SB.Text = (Int(Address.Value * 2) + Int(A0.Text)).ToString + " DEC"

    End Sub

End Class
