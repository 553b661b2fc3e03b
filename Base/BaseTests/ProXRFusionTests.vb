''' <summary>frmProXRFusion, the Fusion relay hub, and the screens its buttons open.</summary>
Public Class ProXRFusionTests

    ''' <summary>
    ''' Opens the hub on a Fusion controller with the TLEE module and Banks attached relay banks, all
    ''' relays given to ProXR.
    ''' </summary>
    Private Function Fusion(Optional ByVal Banks As Byte = 32) As frmProXRFusion
        Dim Main = Connect()
        ' The one-byte reply to this command is read at once, so it does not stay buffered as the
        ' answer to the hub's first request.
        ConfigurationUtility.NCDLib.WriteBytesAPI(Main.NcdComponent1, True, 254, 54, 10, Banks)
        ConfigurationUtility.NCDLib.ReadByteAPI(Main.NcdComponent1, True)
        Dim F = Open(Of frmProXRFusion)(Main)
        ' Every relay starts under ProXR control, so the colour and status checks in the tests
        ' have a known base.
        F.GiveAllRelaysToProXRToolStripMenuItem.PerformClick()
        Return F
    End Function

    ''' <summary>Lets the 1 s status timers tick.</summary>
    Private Sub Wait(ByVal Ms As Integer)
        ' Messages are pumped in 10 ms steps. Tests wait 1300 ms so that a 1 s status timer has
        ' ticked at least once.
        Dim Until As Date = Now.AddMilliseconds(Ms)
        While Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Clicks a button that opens a modal T, runs Check on it once shown, then closes it.</summary>
    Private Sub Dialog(Of T As Form)(ByVal Button As Control, ByVal Check As Action(Of T))
        Dim Failure As Exception = Nothing, Seen As Boolean = False
        ' The timer ticks on the UI thread inside the modal loop that Click enters, and checks
        ' every 200 ms whether T is open.
        Dim Tm As New Timer With {.Interval = 200}
        AddHandler Tm.Tick, Sub()
                                Dim D As T = Application.OpenForms.OfType(Of T).FirstOrDefault
                                ' Seen is set before Check runs. Check can pump messages itself,
                                ' through Wait or a nested Dialog, and must receive the same form
                                ' only once.
                                If D Is Nothing OrElse Seen Then Return
                                Seen = True
                                Tm.Stop()
                                ' A failure inside a tick would not reach the test. It is stored,
                                ' and the form is closed in any case so that Click returns.
                                Try
                                    Check(D)
                                Catch ex As Exception
                                    Failure = ex
                                End Try
                                D.Close()
                            End Sub
        Tm.Start()
        Click(Button)
        Tm.Dispose()
        ' The original exception's text, including its stack trace, becomes the new message.
        If Failure IsNot Nothing Then Throw New Exception(Failure.ToString, Failure)
        ' If the button never opened a T, the test fails here instead of passing without checking
        ' anything.
        Assert.True(Seen)
    End Sub

    <Fact> Public Sub RelaySwitchesAndTheMapFollows()
        OnUI(Sub()
                 Dim F = Fusion()
                 Click(F.Button3)
                 Wait(1300)
                 ' The button text changes at once, but the map digit changes only once the status
                 ' timer has read the relay.
                 Assert.Equal("ON", F.Button3.Text)
                 Assert.Equal("1", F.Relay3.Text)
                 Click(F.Button3)
                 Wait(1300)
                 Assert.Equal("0", F.Relay3.Text)
             End Sub)
    End Sub

    <Fact> Public Sub AllOnAndAllOffSwitchTheBank()
        OnUI(Sub()
                 Dim F = Fusion()
                 Click(F.btnAllOn)
                 Assert.Equal("ON", F.Button8.Text)
                 Wait(1300)
                 Assert.Equal("1", F.Relay8.Text)
                 Click(F.btnAllOff)
                 ' The button shows OFF as soon as the click returns, with no wait for the status
                 ' timer.
                 Assert.Equal("OFF", F.Button8.Text)
             End Sub)
    End Sub

    <Fact> Public Sub MenuGivesOneRelayToReactor()
        OnUI(Sub()
                 Dim F = Fusion()
                 ' An LParam of -1 marks a context menu raised from the keyboard, so no mouse
                 ' position is needed.
                 Dim M = Message.Create(F.Relay10.Handle, &H7B, F.Relay10.Handle, New IntPtr(-1)) ' WM_CONTEXTMENU, as a right-click sends
                 ' WndProc is protected, so it is called through reflection to make Relay10 handle
                 ' the message as a real one before the menu item is clicked.
                 GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F.Relay10, {M})
                 F.GiveControlOfThisRelayToReactorToolStripMenuItem.PerformClick()
                 Wait(1300)
                 ' Relay10 takes the Reactor legend colour, and its neighbour Relay9 keeps the
                 ' ProXR colour, so only the one relay changed hands.
                 Assert.Equal(F.ReactorControlled.BackColor, F.Relay10.BackColor)
                 Assert.Equal(F.ProXRControlled.BackColor, F.Relay9.BackColor)
             End Sub)
    End Sub

    <Fact> Public Sub MemoryCellStoresRecallsAndShows()
        OnUI(Sub()
                 Dim F = Fusion()
                 F.SelectCell.Value = 7
                 Click(F.btnAllOn)
                 Click(F.StoreCell)
                 Click(F.btnAllOff)
                 ' Cell 7 was stored while all relays were on. Recalling it after All Off turns
                 ' them all on again: 255 is all eight bits set.
                 Click(F.RecallCell)
                 Click(F.ReadAll8)
                 Assert.Equal("255 = 11111111", F.TextBox10.Text)
                 Dialog(Of frmProXRCellView)(F.ViewCell, Sub(D) Assert.Equal(255, CInt(D.DataTable.Item(1, 0).Value)))
             End Sub)
    End Sub

    <Fact> Public Sub UploadRestoresBothBlocksOfACell()
        OnUI(Sub()
                 Dim F = Fusion()
                 ' A new directory is made for each run so that it can be deleted whole, together
                 ' with the file, at the end.
                 Dim Path = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)).FullName, "cells.ncd")
                 ' Memory cell 0 is blocks 3000 (erased) and 3001.
                 ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(F.NCDComponent1, 3001, New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16})
                 Answer(F.SaveFileDialog1, Path, Sub() Click(F.Download))
                 ' Block 3001 is overwritten with 16 zeros, so that a 16 in its last byte after
                 ' the upload can only come from the file.
                 ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(F.NCDComponent1, 3001, New Byte(15) {})
                 Answer(F.OpenFileDialog1, Path, Sub() Click(F.Upload))
                 Assert.Equal(16, CType(ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(F.NCDComponent1, 3001), Byte())(15))
                 ' A file too short to read is reported, and the screen stays open.
                 IO.File.WriteAllBytes(Path, {1, 2, 3})
                 Dim Message As Boolean
                 Dim Watch = CloseMessageBoxes(Sub() Message = True)
                 Answer(F.OpenFileDialog1, Path, Sub() Click(F.Upload))
                 Watch.Dispose()
                 Assert.True(Message)
                 IO.Directory.Delete(IO.Path.GetDirectoryName(Path), True)
             End Sub)
    End Sub

    <Fact> Public Sub DetailMapAndOverrideControllerShowTheRelays()
        OnUI(Sub()
                 Dim F = Fusion()
                 Click(F.Button1)
                 Dialog(Of frmRelayStatusMap)(F.DetailMap,
                     Sub(D)
                         Wait(1300)
                         Assert.Equal("1", D.Relay1.Text)
                         ' The override dialog is opened from inside the map dialog's check. It
                         ' reports relay 1 as on and, after the menu click in Fusion, as ProXR
                         ' controlled.
                         Dialog(Of frmOverrideController_fusion)(D.OverrideController,
                             Sub(O)
                                 Assert.Equal("On", O.lbProXRLiteStatusR1.Text)
                                 Assert.Equal("ProXR Computer Controlled", O.lbProXRLiteControlR1.Text)
                             End Sub)
                     End Sub)
             End Sub)
    End Sub

    <Fact> Public Sub StatusMapAndIndividualRelaysReadTheBanks()
        OnUI(Sub()
                 Dim F = Fusion()
                 Click(F.Button1)
                 Dialog(Of frmProXRRelayStatusMapEnhanced)(F.btnDisplayRelayStatusMap,
                     Sub(D)
                         Click(D.btnReadFast)
                         Assert.Equal(1, CInt(D.DataTable.Item(1, 0).Value))
                     End Sub)
                 Dialog(Of frmProXRIndividualRelaysFusion)(F.btnIndividualRelays,
                     Sub(D)
                         ' Relay 2 on this screen is the hub's Relay3, so its numbering starts one
                         ' lower.
                         D.TurnOnSelected.Value = 2
                         D.ReadSelected.Value = 2
                         Assert.Equal("ON", D.TextBox5.Text)
                     End Sub)
                 Wait(1300)
                 Assert.Equal("1", F.Relay3.Text)
             End Sub)
    End Sub

    <Fact> Public Sub HubOpensAndSwitchesWhenTheControllerReportsNoBanks()
        OnUI(Sub()
                 Dim Message As Boolean
                 Dim Watch = CloseMessageBoxes(Sub() Message = True)
                 ' With 0 banks reported, a message is expected; the hub must still open and
                 ' switch relay 1.
                 Dim F = Fusion(0)
                 Watch.Dispose()
                 Assert.True(Message, "no message that the controller did not answer")
                 Click(F.Button1)
                 Wait(1300)
                 Assert.Equal("1", F.Relay1.Text)
             End Sub)
    End Sub

    <Fact> Public Sub StatusMapReadsFewerThan32BanksAtOnce()
        OnUI(Sub()
                 Dim F = Fusion(20)
                 Click(F.Button1)
                 Dialog(Of frmProXRRelayStatusMapEnhanced)(F.btnDisplayRelayStatusMap,
                     Sub(D)
                         Click(D.btnReadFast)
                         Assert.Equal(1, CInt(D.DataTable.Item(1, 0).Value))
                         Click(D.btnReadPowerupStatusFast)
                         ' With 20 banks the grid rows run from 0 to 19, so row 19 is the last
                         ' bank and must be filled.
                         Assert.NotNull(D.DataTable.Item(1, 19).Value)
                     End Sub)
             End Sub)
    End Sub

    <Fact> Public Sub MacroScreenNumbersBanks97To128WithMoreThan128Banks()
        OnUI(Sub()
                 Dim Main = Connect()
                 ConfigurationUtility.NCDLib.WriteBytesAPI(Main.NcdComponent1, True, 254, 54, 10, 140)
                 ConfigurationUtility.NCDLib.ReadByteAPI(Main.NcdComponent1, True)
                 Dim D = Open(Of frmProXRMacro)(Main)
                 ' With 140 banks reported, row 0 of grid column 9 shows bank 97.
                 Assert.Equal(97, CInt(D.DataTable.Item(9, 0).Value))
             End Sub)
    End Sub

    <Fact> Public Sub GroupingSwitchesTheGroupOnFusion()
        OnUI(Sub()
                 Dim F = Fusion()
                 Dialog(Of frmRelayGrouping)(F.btnRelayGrouping,
                     Sub(D)
                         D.Group2.SelectedIndex = 1
                         Click(D.Button2)
                         Assert.Equal("ON", D.Button3.Text)
                     End Sub)
                 Wait(1300)
                 Assert.Equal("1", F.Relay3.Text)
             End Sub)
    End Sub

    <Fact> Public Sub FlashersAndRelayTimersAreAcknowledged()
        OnUI(Sub()
                 Dim F = Fusion()
                 Dialog(Of frmProXRRelayFlashers)(F.btnRelayFlashers,
                     Sub(D)
                         Click(D.Timer1)
                         ' A framed reply is 170, a length, the data and a checksum that is the
                         ' sum of all earlier bytes mod 256: 170 + 1 + 85 = 256 gives 0.
                         Assert.Equal("170 1 85 0 ", D.CMD_Receive.Text)
                     End Sub)
                 Dialog(Of frmTimerSamples)(F.btnRelayTimers,
                     Sub(D)
                         Click(D.Test3A)
                         ' 0x55 is the same acknowledgement byte, 85, shown in hex.
                         Assert.EndsWith("RX: 0x55 ", D.TX.Text)
                     End Sub)
                 Wait(1300)
                 Assert.Equal("1", F.Relay1.Text)
             End Sub)
    End Sub

End Class
