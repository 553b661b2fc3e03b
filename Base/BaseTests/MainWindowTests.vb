Public Class MainWindowTests

    <Fact>
    Public Sub ConnectSetsTheCapabilitiesFromTheIdentityBlock()
        OnUI(Sub()
                 Dim Main As frmBASE = Connect()
                 Assert.Equal("Connected, API mode, Fusion class, TLEE module installed.", Main.lblStatus.Text)
                 Assert.True(frmBASE.APISupport And frmBASE.APICapable And frmBASE.FusionClassController)
                 ' Port 1 configuration (EEPROM 243) names the modules the data source lists offer.
                 Assert.Equal(frmBASE.A, frmBASE.EE_config_x1)
                 Assert.Equal(frmBASE.A, frmBASE.UXPPort1Config)
                 Assert.Equal(frmBASE.C, frmBASE.NodeCapabilities4)
                 Assert.Equal(Main.Height - Main.ClientSize.Height, frmBASE.OSOffset)
             End Sub)
    End Sub

    <Fact>
    Public Sub RelayScreenTurnsARelayOnAndReadsItBack()
        OnUI(Sub()
                 Dim F = Open(Of frmProXRIndividualRelays)(Connect())
                 F.TurnOnSelected.Value = 3
                 F.ReadSelected.Value = 3
                 Assert.Equal("ON", F.TextBox5.Text)
                 F.TurnOffSelected.Value = 3
                 F.ReadSelected.Value = 4
                 F.ReadSelected.Value = 3
                 Assert.Equal("OFF", F.TextBox5.Text)
             End Sub)
    End Sub

    ''' <summary>Opens frmE3C with E3C number 23 stored, opens its discovery dialog and runs Act on it once it waits.</summary>
    Private Shared Function Discovery(ByVal Act As Action(Of frmE3CDiscovery)) As frmE3C
        Dim F = Open(Of frmE3C)(Connect())
        ConfigurationUtility.NCDLib.WriteBytesAPI(F.NCDComponent1, F.UsingAPI, 254, 255, 23) ' store E3C number 23
        Dim Run As EventHandler = Nothing
        Run = Sub()
                  Dim D = Application.OpenForms.OfType(Of frmE3CDiscovery).FirstOrDefault
                  If D Is Nothing Then Return
                  RemoveHandler Application.Idle, Run
                  Act(D)
              End Sub
        AddHandler Application.Idle, Run
        Click(F.DiscoverE3C)
        Return F
    End Function

    <Fact>
    Public Sub E3CDiscoveryListsTheControllerAndPickingItSetsItsNumber()
        OnUI(Sub()
                 Dim Found As String() = Nothing
                 Dim F = Discovery(Sub(D)
                                       Click(D.Discover2)
                                       Found = D.Devices.Items.Cast(Of String).ToArray
                                       D.Devices.SelectedIndex = 0
                                       D.Close()
                                   End Sub)
                 Assert.Equal("023   RELAY CONTROLLER", Found(0))
                 Assert.Equal(23, F.E3C.Value)
                 Assert.Equal("23", F.TextBox3.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub E3CDiscoveryStopsWhenItsDialogIsClosed()
        OnUI(Sub()
                 Dim Found As String() = Nothing
                 Discovery(Sub(D)
                               D.BeginInvoke(New Action(AddressOf D.Close)) ' closed while the search runs
                               Click(D.Discover2)
                               Found = D.Devices.Items.Cast(Of String).ToArray
                           End Sub)
                 ' The search ends at the close, before the record of device 0 is read.
                 Assert.Equal({"023   RELAY CONTROLLER"}, Found)
             End Sub)
    End Sub

    ''' <summary>Each relay-board test screen, paused until a tick has passed, steps bank 1 again once resumed.</summary>
    <Fact>
    Public Sub RelayBoardTestsGoOnSteppingAfterResume()
        OnUI(Sub()
                 Dim Main As frmBASE = Connect()
                 Dim Bank1 = Function() As Integer
                                 Threading.Thread.Sleep(30) ' a raw command of the screens ends with 20 ms of quiet
                                 Return Main.NcdComponent1.R8xPro.GetStatusOfAllRelays()
                             End Function
                 Dim Until As Date
                 For Each Name In {"frmR1xR2x_Quality", "frmR8xR4x_Quality", "frmZR1xZR2x_Quality"}
                     Dim F = Main.OpenScreen(Name)
                     F.Show()
                     Dim Pause = F.Controls.Find("Pause", True)(0)
                     Click(Pause)
                     Until = Now.AddMilliseconds(500)
                     While Now < Until
                         Application.DoEvents()
                     End While
                     Dim Paused As Integer = Bank1()
                     Click(Pause)
                     WaitFor(Function() Bank1() <> Paused)
                     Assert.NotEqual(Paused, Bank1())
                     F.Close()
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub E3CDisableAllShowsTheBytesSentAndNoReply()
        OnUI(Sub()
                 Dim F = Open(Of frmE3C)(Connect())
                 Click(F.DisableAll)
                 Assert.StartsWith("170 2 254 249 ", F.CMD_Transmit.Text)
                 Assert.Equal("No Bytes Received from This Command", F.CMD_Receive.Text)
             End Sub)
    End Sub

    ''' <summary>A sample button sends its own command only, not the one left in the boxes.</summary>
    <Fact>
    Public Sub APICodecSampleSendsOnlyItsOwnCommand()
        OnUI(Sub()
                 Dim F = Open(Of frmAPICodec)(Connect())
                 F.CommandBytes.Value = 3
                 F.Tx1.Text = "254" : F.Tx2.Text = "108" : F.Tx3.Text = "1" ' relay 1 on, typed but not sent
                 Click(F.R2On)
                 ConfigurationUtility.NCDLib.WriteBytesAPI(F.NCDComponent1, True, 254, 124, 1)
                 Assert.Equal(2, ConfigurationUtility.NCDLib.ReadByteAPI(F.NCDComponent1, True))
             End Sub)
    End Sub

    ''' <summary>In run mode the baud screen opens on the stored speed without a message, and refuses a new pick with one.</summary>
    <Fact>
    Public Sub BaudScreenInRunModeOpensQuietlyAndRefusesAPickOnce()
        OnUI(Sub()
                 Dim Messages As Integer
                 Dim Watch = CloseMessageBoxes(Sub() Messages += 1)
                 Dim F = Open(Of frmRS232Special)(Connect())
                 Assert.Equal(0, Messages)
                 F.BAUD.SelectedIndex = 0
                 Watch.Dispose()
                 Assert.Equal(1, Messages)
                 Assert.Equal("57.6K Baud", F.BAUD.SelectedItem)
             End Sub)
    End Sub

    ''' <summary>A box edited while Store writes the scratchpad changes nothing that this Store writes.</summary>
    <Fact>
    Public Sub ScratchpadStoreWritesTheValuesShownAtTheClick()
        OnUI(Sub()
                 Dim F = Open(Of frmDeviceMemory)(Connect())
                 F.PubMem8.Text = "42"
                 Dim Edit As New Timer With {.Interval = 1}
                 AddHandler Edit.Tick, Sub()
                                           Edit.Stop()
                                           F.PubMem8.Text = "x"
                                       End Sub
                 Edit.Start()
                 Click(F.btnStoreMemory)
                 Edit.Dispose()
                 Click(F.btnReadMemory)
                 Assert.Equal("42", F.PubMem8.Text)
             End Sub)
    End Sub

End Class
