Public Class ResourceTests

    ''' <summary>
    ''' The eleven screens whose designers read label texts from their .resx open as their openers
    ''' open them (frmBASE's list, or New from the screen that owns them), raise nothing on Load, and
    ''' show every text they ask for.
    ''' </summary>
    <Fact>
    Public Sub ScreensWithResourceStringsOpen()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim Failures As New List(Of String)
                 AddHandler Application.ThreadException, Sub(o, a) Failures.Add(a.Exception.ToString)
                 Dim Config = Open(Of frmProXRStandardConfig)(Main)
                 Dim Security As New frmDeviceSecurityTest With {.NCDComponent1 = Main.NcdComponent1}
                 Dim Counter As New frmFusionLifetimeCounter With {.NCDComponent1 = Main.NcdComponent1}
                 Dim Flashers As New frmProXRRelayFlashers With {.NCDComponent1 = Main.NcdComponent1}
                 Dim Grouping As New frmRelayGrouping With {.NCDComponent1 = Main.NcdComponent1}
                 Dim Remote As New frmRemoteDevicesB With {.NCDComponent1 = Main.NcdComponent1}
                 For Each F As Form In {Security, Counter, Flashers, Grouping, Remote}
                     F.Show()
                 Next
                 Application.DoEvents()
                 Dim Timers = Open(Of frmTimerSamples)(Main)
                 ' frmRS232Special's Load asks for the Program/Run jumper (a message box) in run mode.
                 ConfigurationUtility.NCDLib.WriteBytesAPI(Main.NcdComponent1, frmBASE.APISupport, 254, 33, 140, 86, 60)
                 ConfigurationUtility.NCDLib.ReadByteAPI(Main.NcdComponent1, frmBASE.APISupport)
                 Dim Texts = {Security.Label2, Security.Label3, Counter.Label1,
                              Flashers.Label4, Config.Label1, Config.Label3, Config.Label4, Config.Label7, Config.Label11,
                              Config.Label13, Config.Label15, Open(Of frmR8X)(Main).Label1, Open(Of frmRS232Special)(Main).Label1,
                              Grouping.Label8, Remote.Label1, Timers.Label1, Timers.Label2, Open(Of frmZR1xZR2x_Quality)(Main).Label13,
                              Open(Of frmAD1216_Quality)(Main).Label51}
                 Assert.Empty(Failures)
                 Assert.DoesNotContain(Texts, Function(L) L.Text = "")
             End Sub)
    End Sub

End Class
