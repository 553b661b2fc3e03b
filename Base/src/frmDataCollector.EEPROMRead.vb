Imports ConfigurationUtility

Partial Public Class frmDataCollector
    Inherits System.Windows.Forms.Form

    '   GetEE
    '   Reads a value from the internal EE.
    '   addr is the address

    Function GetEE(ByVal Addr As Integer)
        Dim writeData(2) As Byte

        writeData(0) = &HFE
        writeData(1) = 53
        ' Addr must be 0 to 255, because CType throws OverflowException outside that range.
        writeData(2) = CType(Addr, Byte)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, writeData)

        GetEE = Confirm()

        ' Confirm has already shown the error message, so a failed read returns 0 and callers
        ' cannot tell it apart from a stored 0.
        If (GetEE = -1) Then
            GetEE = 0
        End If

    End Function

    '   Confirm
    '   This function is used internally by the module to confirm that the device did
    '   respond as expected.

    Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If (Confirm = -1) Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
    End Function


    Sub JUNK()

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkTo("http://docs.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

End Class
