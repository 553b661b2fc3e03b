Public Class MainWindowTests

    <Fact>
    Public Sub ConnectReadsTheIdentityBlock()
        OnUI(Sub()
                 Dim Main As frmBASE = Connect()
                 Assert.StartsWith("Connected, API mode", Main.lblStatus.Text)
                 Assert.True(frmBASE.APISupport)
             End Sub)
    End Sub

End Class
