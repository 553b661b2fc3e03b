' Queries the controller with two bytes and opens the security configuration dialog only if it
' replies with something other than none or "U". Both the configuration and test dialogs are
' handed this form's NCDComponent1 connection.
Imports NCD

Public Class frmDeviceSecurity
    Public NCDComponent1 As NCDComponent

    Private Sub BtnSetupSecurity_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSetupSecurity.Click
        ' Purging first means the single byte read below is the reply to this query, not stale
        ' input.
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(33)
        Dim response As Integer = NCDComponent1.ReadByte()
        ' A reply of -1 is treated as no reply, and an ASCII "U" blocks configuration.
        If response = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Return
        ElseIf response = Asc("U") Then
            MsgBox("AVA Security Cannot be Configured in Run Mode.  Switch to Configuration Mode and Try Again.")
            Return
        End If

        Dim newForm = New frmDeviceSecurityConfiguration()
        ' The dialog gets this form's connection before it is shown modally.
        newForm.NCDComponent1 = NCDComponent1
        newForm.ShowDialog()
    End Sub

    Private Sub BtnTestSecurityConfiguration_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnTestSecurityConfiguration.Click
        Dim newForm = New frmDeviceSecurityTest()
        newForm.NCDComponent1 = NCDComponent1
        newForm.ShowDialog()
    End Sub

    Sub LinkTo(Address As String)
        Try
            ' Any exception from starting the process is ignored silently.
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub


    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim Address As String
        Address = "http://assets.devicedocs.example/QSG/AVA_Security_Quick_Start_Guide.pdf"
        LinkTo(Address)
    End Sub

End Class
