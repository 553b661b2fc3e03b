' Builds an I2C command packet from the form's port, address and transmit fields, sends it through
' the NCD library, then reads the reply and either shows an error message or fills the receive
' boxes. The send button stays disabled while one exchange runs. Confirm reads one byte through
' the same component and connection.
Imports System.IO.Ports
Partial Public Class frmI2C
    Inherits System.Windows.Forms.Form

#Region "Functions"
    Sub I2C_COM()
        BinToValue()
        _ERROR.Visible = False
        SendI2C.Enabled = False
        Dim i As Integer

        ' The selected port is offset by 50 before sending, so port 1 goes out as 51.
        Dim Port1 As Integer = Port.Value + 50
        ' The address is shifted left one bit and the A0 digit is added as the low bit, so address
        ' 32 with A0 "1" gives 65.
        Dim myAdr As Integer = (Address.Value * 2) + Int(A0.Text)
        Dim TempTransmitBytes As Integer = TXBytes.Value
        Dim TempReceiveBytes As Integer = RXBytes.Value

        If TempReceiveBytes > 0 Then
            ' The packet holds TX+4 bytes, and its last slot carries the receive count. With TX=3
            ' it is 7 bytes: data sits at indexes 4 and 5, and the receive count at 6.
            Dim comm1(TempTransmitBytes + 4 - 1) As Byte
            comm1(0) = 188  'BC
            comm1(1) = Port1    'Port number
            comm1(2) = TempTransmitBytes    'Number of data bytes to send
            comm1(3) = myAdr
            comm1(TempTransmitBytes + 4 - 1) = TempReceiveBytes  'Number of data bytes to receive

            For i = 1 To TempTransmitBytes - 1
                comm1(i + 3) = CByte(Int(txArray(i).Text))
            Next
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, comm1)
        Else
            ' The length matches the receive branch, but the final byte is left at 0 as the
            ' receive count.
            Dim comm1(TempTransmitBytes + 3) As Byte
            comm1(0) = 188  'BC
            comm1(1) = Port1    'Port number
            comm1(2) = TempTransmitBytes    'Number of data bytes to send
            comm1(3) = myAdr
            For i = 1 To TempTransmitBytes - 1
                comm1(i + 3) = CByte(Int(txArray(i).Text))
            Next
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, comm1)

        End If

        _ERROR.Visible = False
        Dim temp() As Byte = ConfigurationUtility.NCDLib.ReadUnknownNumberOfBytesAPI(NCDComponent1, UsingAPI)
        If Not temp Is Nothing Then
            ' A 4-byte reply that echoes &HBC and ends in &H43 is treated as an error. Bytes 2 and
            ' 3 choose the message.
            If temp(0) = 4 AndAlso temp(1) = &HBC AndAlso temp(4) = &H43 Then
                _ERROR.Visible = True
                If temp(2) = &H5A AndAlso temp(3) = &HA5 Then
                    _ERROR.Text = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                End If
                If temp(2) = &H5B AndAlso temp(3) = &HA4 Then
                    _ERROR.Text = "ERROR: Device took Tool Long to Respond."
                End If
                If temp(2) = &H5C AndAlso temp(3) = &HA3 Then
                    _ERROR.Text = "ERROR: Count Not Set the Address of the Device."
                End If
            End If
            ' temp(0) is the count of bytes that follow. Error replies are also copied into the
            ' receive boxes.
            For i = 1 To temp(0)
                rxArray(i).Text = temp(i).ToString()
            Next

            CMD_Data("Communicate with I2C Device:", "", False)
        End If
        SendI2C.Enabled = True
    End Sub


    ''' <summary>
    ''' Returns the single byte read, unchecked.
    ''' </summary>
    Function Confirm()
        Return ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

#End Region

End Class
