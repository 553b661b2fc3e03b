''' <summary>The Reactor hub's steps and the Fusion-class panels, opened as the program opens them.</summary>
Public Class FusionPanelsTests

    ''' <summary>Opens a screen as frmReactor_V2's Commands list does: new form, component set, shown.</summary>
    Private Shared Function Show(Of T As {Form, New})(ByVal Main As frmBASE) As T
        ' The New constraint lets the form be built directly, unlike Open, which goes through
        ' frmBASE.OpenScreen.
        Dim F As New T
        ' CallByName sets the member late-bound because T is known only as a Form; it throws at
        ' run time on a screen without a settable NCDComponent1. The screen then talks through the
        ' main window's connection.
        CallByName(F, "NCDComponent1", CallType.Set, Main.NcdComponent1)
        F.Show()
        ' DoEvents lets Load and the screen's first reads finish before the test touches its
        ' controls.
        Application.DoEvents()
        Return F
    End Function

    <Fact>
    Public Sub OverviewShowsSensorsCountersTimersAndRelays()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmoverview)(Main)
                 ' One TestUp from zero must show 1 both in the raw counter and in B0_3.
                 Click(F.TestUp3)
                 Assert.Equal("1", F.CounterRaw3.Text)
                 Assert.Equal("1", F.B0_3.Text)
                 Click(F.TriggerTimer2)
                 ' The forced tick updates the display straight away, so the triggered timer 2 no
                 ' longer reads all zeros.
                 Tick(F, F.Timer1)
                 Assert.NotEqual("00:00:00", F.CurrentTime2.Text)
                 Assert.Equal("0", F.Relay1.Text)
                 ' Relay 1 at 0 and sensor 1 at 25 come from the controller's data file, not from
                 ' anything this test set.
                 Assert.Equal("25", F.Sensor1.Text)
                 ' This click only has to complete; OnUI turns any exception it raises into a test
                 ' failure.
                 Click(F.TriggerAgain)
             End Sub)
    End Sub

    <Fact>
    Public Sub OverviewTriggerWithNoEventSelectedSendsNothing()
        OnUI(Sub()
                 Dim F = Show(Of frmoverview)(Connect())
                 ' An index of -1 clears the selection, which is the case TriggerAgain must
                 ' tolerate.
                 F.TriggerEvent.SelectedIndex = -1
                 Click(F.TriggerAgain)
                 ' The click must leave the empty selection as it was.
                 Assert.Equal("", F.TriggerEvent.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CountersStepAndTheirSettingsReadBack()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmFusionCounters)(Main)
                 Click(F.TestUp1)
                 Assert.Equal("1", F.CounterRaw1.Text)
                 ' Up then Down returns counter 1 to 0, so both directions reach the controller.
                 Click(F.TestDown1)
                 Assert.Equal("0", F.CounterRaw1.Text)
                 F.Max2.Value = 9
                 F.CounterType2.SelectedIndex = 5
                 ' No store button is clicked: the new Max2 and counter type must already be saved
                 ' when the control values change, since the reopened screen reads them back.
                 F.Close()
                 F = Show(Of frmFusionCounters)(Main)
                 Assert.Equal(9D, F.Max2.Value)
                 Assert.Equal(5, F.CounterType2.SelectedIndex)
                 ' Max1 was not touched and reads 255.
                 Assert.Equal(255D, F.Max1.Value)
                 Click(F.TestDown2)
                 ' Counter 2 is at 0, so stepping down wraps to its stored maximum of 9.
                 Assert.Equal("9", F.CounterRaw2.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CounterPowerUpIsStoredWithinItsLimits()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmFusionCounters)(Main)
                 F.Min1.Value = 5
                 ' PowerUp1 is below the minimum of 5 just set, so the screen raises it to 5.
                 F.PowerUp1.Value = 2
                 Assert.Equal(5D, F.PowerUp1.Value)
                 ' The byte at 808 is 5, so the clamped value was stored, not the 2 that was
                 ' typed.
                 Assert.Equal(5, ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(Main.NcdComponent1, 808, 1)(0))
             End Sub)
    End Sub

    <Fact>
    Public Sub PushSettingsAreStoredAndSampled()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmPush)(Main)
                 F.PubMem1.Value = 7
                 F.IncludeHeader.Checked = True
                 F.IncludeRelayStatus.Checked = True
                 F.PushPort2.Checked = True
                 ' The tick is run by hand so PacketSample and PacketSize reflect the options just
                 ' set.
                 Tick(F, F.Timer1)
                 Assert.Contains("Byte 4        7       Custom Header Byte 1", F.PacketSample.Text)
                 ' PacketSize must be 8 for these options.
                 Assert.Equal(8, F.PacketSize)
                 F.Close()
                 F = Show(Of frmPush)(Main)
                 Assert.Equal(7D, F.PubMem1.Value)
                 Assert.True(F.IncludeHeader.Checked And F.IncludeRelayStatus.Checked And F.PushPort2.Checked)
                 Assert.False(F.IncludeSensor1.Checked)
                 F.Close() ' before any tick: the stored length still follows the options
                 ' LoadTLEEBlock's result needs a CType to Byte(); byte 6 of block 2680 must match
                 ' the PacketSize of 8 seen above.
                 Assert.Equal(8, CType(ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(Main.NcdComponent1, 2680), Byte())(6))
             End Sub)
    End Sub

    <Fact>
    Public Sub SensorNodeShowsLiveValuesAndStoresPushSettings()
        OnUI(Sub()
                 Dim Main = Connect()
                 ' This screen is opened through OpenScreen, not through the Show helper.
                 Dim F = Open(Of frmSensorNode)(Main)
                 F.PubMem2.Value = 9
                 F.IncludeSensor1.Checked = True
                 Tick(F, F.Timer1)
                 ' The Controls indexer looks only at the group box's direct children by name; a
                 ' missing Sensor1 gives Nothing, and reading Text then throws.
                 Assert.Equal("25", F.GroupBox1.Controls("Sensor1").Text)
                 Assert.Equal("Data Set = 2", F.Label5.Text)
                 F.Close()
                 F = Open(Of frmSensorNode)(Main)
                 ' The reopened screen reads 9 back, so PubMem2 was stored when its value changed.
                 Assert.Equal(9D, F.PubMem2.Value)
                 Assert.True(F.IncludeSensor1.Checked)
                 F.IncludeRelayStatus.Checked = True
                 F.Close() ' before any tick: the stored length follows the options, 4 + 4
                 Assert.Equal(8, CType(ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(Main.NcdComponent1, 2680), Byte())(6))
             End Sub)
    End Sub

    <Fact>
    Public Sub SensorNodeRowListsItsSourcesAndShowsTheStoredOne()
        OnUI(Sub()
                 Dim F = Open(Of frmSensorNode)(Connect())
                 ' Evaluator 2 of the stand-in's data reads AD8 input 2 at 10 bits.
                 Dim DS2 = CType(F.GroupBox1.Controls("DS2"), ComboBox)
                 ' Assert.Contains checks the item list, so this input must be offered even though
                 ' it is not the one selected.
                 Assert.Contains("AD8 Port 1 Input 8 (8-Bit)", DS2.Items.Cast(Of String))
                 Assert.Equal("AD8 Port 1 Input 2 (10-Bit)", DS2.Text)
             End Sub)
    End Sub

    ''' <summary>Runs one Timer1 tick of the form now.</summary>
    Private Shared Sub Tick(ByVal F As Form, ByVal Timer1 As Timer)
        ' The real timer is stopped so that later DoEvents calls cannot run more ticks and change
        ' the displayed values between assertions.
        Timer1.Stop()
        ' Timer1_Tick is a non-public instance method; GetMethod returns Nothing for a form
        ' without one, and Invoke then throws NullReferenceException. The sender passed is
        ' Nothing.
        F.GetType().GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F, {Nothing, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub TimersStartCountDownAndCancel()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmFusionTimers)(Main)
                 F.Minutes1.Value = 2
                 F.EndEvent1.SelectedIndex = 5
                 Click(F.TriggerTimer1)
                 Tick(F, F.Timer1)
                 ' Time may pass before the tick, so a 2-minute timer can read 00:02:00 or, for
                 ' example, 00:01:59; the pattern accepts either minute.
                 Assert.Matches("00:0[12]:[0-9][0-9]", F.CurrentTime1.Text)
                 Click(F.CancelTimer1)
                 Tick(F, F.Timer1)
                 ' After Cancel, the next tick must show the timer at zero.
                 Assert.Equal("00:00:00", F.CurrentTime1.Text)
                 F.Close()
                 F = Show(Of frmFusionTimers)(Main)
                 ' The reopened screen reads the duration and end event back, so both were stored
                 ' when changed.
                 Assert.Equal(2D, F.Minutes1.Value)
                 Assert.Equal(5, F.EndEvent1.SelectedIndex)
             End Sub)
    End Sub

    <Fact>
    Public Sub TleeTimersAndTheirEventsReadBack()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmFusionTimersTLEE)(Main)
                 F.Hours2.Value = 1
                 Click(F.TriggerTimer2)
                 Tick(F, F.Timer1)
                 ' A one-hour timer may show 01:00:00 or 00:59:xx by the time of the tick, so
                 ' either hour digit is accepted. The next line rules out a timer that never
                 ' started.
                 Assert.Matches("0[01]:[0-9][0-9]:[0-9][0-9]", F.CurrentTime2.Text)
                 Assert.NotEqual("00:00:00", F.CurrentTime2.Text)
                 ' The configuration form is built directly, with DataSource 2 choosing timer 2,
                 ' as the TimerSelection text checked below confirms.
                 Dim C As New frmFusionTimersConfiguration With {.NCDComponent1 = Main.NcdComponent1, .DataSource = 2}
                 C.Show()
                 C.Event3.SelectedIndex = 7
                 C.Close()
                 C = New frmFusionTimersConfiguration With {.NCDComponent1 = Main.NcdComponent1, .DataSource = 2}
                 C.Show()
                 ' The fresh form reads event 3 back as 7, so the selection was stored when it
                 ' changed.
                 Assert.Equal(7, C.Event3.SelectedIndex)
                 Assert.Equal("Timer 2 Events.", C.TimerSelection.Text)
                 F.Close()
                 F = Show(Of frmFusionTimersTLEE)(Main)
                 Assert.Equal(1D, F.Hours2.Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub RelayConnectorChoiceIsStored()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmConnector)(Main)
                 ' The index is set through SelectedIndex, as a user's pick would be, so the
                 ' stored value comes from the screen's own change handling.
                 F.Primary1.SelectedIndex = 34
                 F.Secondary1.SelectedIndex = 3
                 F.Close()
                 F = Show(Of frmConnector)(Main)
                 Assert.Equal(34, F.Primary1.SelectedIndex)
                 Assert.Equal(3, F.Secondary1.SelectedIndex)
                 ' Relay 1's secondary list shows after its primary choice; relay 2's, left
                 ' unchanged, stays hidden.
                 Assert.True(F.Secondary1.Visible)
                 Assert.False(F.Secondary2.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub ScreensLoadOverErasedMenuSettings()
        OnUI(Sub()
                 Dim Main = Connect()
                 ' Erased bytes (255) lie past every menu: timer 1's constant event, counter 1's
                 ' mode, relay 1's connector choice and counter bit.
                 ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 920, 255, 7)
                 ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 856, 255, 5)
                 ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 952, 255, 34)
                 ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 968, 255, 3)
                 ' Each screen must load over the erased bytes without throwing and show the
                 ' asserted index.
                 Assert.Equal(7, Show(Of frmFusionTimers)(Main).ConstantEvent2.SelectedIndex)
                 Assert.Equal(5, Show(Of frmFusionCounters)(Main).CounterType2.SelectedIndex)
                 Dim C = Show(Of frmConnector)(Main)
                 Assert.Equal(34, C.Primary2.SelectedIndex)
                 Assert.Equal(3, C.Secondary2.SelectedIndex)
             End Sub)
    End Sub

    <Fact>
    Public Sub LifetimeCounterIncrementsAndResets()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmFusionLifetimeCounter)(Main)
                 ' 200 is the starting value in the controller's data file.
                 Assert.Equal("200", F.LC2.Text)
                 Click(F.IncreaseLC2)
                 Assert.Equal("201", F.LC2.Text)
                 Click(F.ResetLC2)
                 Assert.Equal("0", F.LC2.Text)
                 ' Lime on the mode button is the colour this screen shows for the controller's
                 ' current mode.
                 Assert.Equal(Drawing.Color.Lime, F.btnChangeMode.BackColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub RemoteDeviceInRangeIsAddedAndTunnelReachesItsOwnState()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Show(Of frmRemoteDevicesB)(Main)
                 F.SN3.Text = "0013A2F0"
                 ' This serial reaches no device, so no tunnel is built.
                 Click(F.TestDevice3)
                 Assert.Equal("Remote Device Not Accessible.", F.Status3.Text)
                 F.SN3.Text = "40A1B2C3"
                 Click(F.TestDevice3)
                 ' With a reachable serial, the device is added as remote device 3's entry.
                 Assert.Equal("Tunnel Built!", F.Status3.Text)
                 F.Close()
                 Dim T = Open(Of frmTunnel)(Main)
                 ' The tunnel list holds exactly one entry, the device added above.
                 Assert.Equal({"Remote Device 2"}, T.LocalRemote1.Items.Cast(Of String).ToArray)
                 T.LocalRemote1.SelectedIndex = 0
                 ' The button names the action it would take, so "Off" means relay 1 is on in the
                 ' remote device's own state.
                 Assert.Equal("Turn Relay 1 Off", T.btnProXRLiteTurnRelay1.Text)
                 Click(T.btnProXRLiteTurnRelay4)
                 ' After relay 4 is switched on, its button offers the opposite action.
                 Assert.Equal("Turn Relay 4 Off", T.btnProXRLiteTurnRelay4.Text)
                 ConfigurationUtility.NCDLib.WriteBytesAPI(Main.NcdComponent1, True, New Byte() {254, 124, 1})
                 ' The API read must return exactly 0 for the bytes just written.
                 Assert.Equal(0, ConfigurationUtility.NCDLib.ReadByteAPI(Main.NcdComponent1, True))
                 ' The main window over the tunnel reads the remote device's identity (serial 77).
                 Dim Serial = -1
                 ' EnterTunnel opens a second main window; this timer finds it, reads its identity
                 ' byte and closes it so that Click can return.
                 Dim Tm As New Timer With {.Interval = 200}
                 AddHandler Tm.Tick, Sub()
                                         ' Main is excluded by reference, and only a visible
                                         ' window counts, so the timer waits until the new window
                                         ' has been shown.
                                         Dim W = Application.OpenForms.OfType(Of frmBASE).FirstOrDefault(Function(B) B IsNot Main AndAlso B.Visible)
                                         If W Is Nothing Then Return
                                         Tm.Stop()
                                         Dim EE = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(W.NcdComponent1, 233, 1)
                                         ' The read can return Nothing; Serial then stays -1 and
                                         ' the assertion below fails.
                                         If EE IsNot Nothing Then Serial = EE(0)
                                         W.Close()
                                     End Sub
                 Tm.Start()
                 Click(T.EnterTunnel)
                 Assert.Equal(77, Serial)
                 ' Main's own byte at 233 is still 42, unlike the 77 read through the tunnel
                 ' window, so the two windows used different connections.
                 Assert.Equal(42, ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(Main.NcdComponent1, 233, 1)(0))
             End Sub)
    End Sub

    <Fact>
    Public Sub MasterControlSwitchesProcessing()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmFusionMasterControl)(Main)
                 ' The defaults read on first opening are the Ixbelio and Reactor on and RDC off.
                 Assert.True(F.IxbelioOn.Checked And F.ReactorOn.Checked And F.RDC_Off.Checked)
                 F.ReactorOff.Checked = True
                 F.RDC_On.Checked = True
                 F.Close()
                 F = Open(Of frmFusionMasterControl)(Main)
                 Assert.True(F.ReactorOff.Checked And F.RDC_On.Checked And F.IxbelioOn.Checked)
                 ' TrapTime was never changed and reads 10.
                 Assert.Equal(10D, F.TrapTime.Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub MasterControlUploadAllRestoresBothBlocksOfACellAndNoEepromPastItsSection()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim C = Main.NcdComponent1
                 ' A new folder with a GUID name keeps each run's file apart and gives Answer an
                 ' empty folder to open in.
                 Dim Path = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)).FullName, "all.ncd")
                 ' Memory cell 0 is blocks 3000 (erased) and 3001; EEPROM 192 lies just past the device section.
                 ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(C, 3001, New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16})
                 ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(C, 192, {77})
                 Dim F = Open(Of frmFusionMasterControl)(Main)
                 Answer(F.SaveFileDialog1, Path, Sub() Click(F.DownloadAll))
                 ' New Byte(15) is 16 zero bytes, which wipes block 3001 so that only the upload
                 ' can restore it.
                 ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(C, 3001, New Byte(15) {})
                 Answer(F.OpenFileDialog1, Path, Sub() Click(F.UploadAll))
                 ' The block's last byte is 16 again, so all 16 bytes came back from the file.
                 Assert.Equal(16, CType(ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(C, 3001), Byte())(15))
                 ' The byte at 192 is unchanged at 77.
                 Assert.Equal(77, ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(C, 192, 1)(0))
                 ' A file too short to read is reported, and the screen stays open.
                 IO.File.WriteAllBytes(Path, {1, 2, 3})
                 Dim Message As Boolean
                 Dim Watch = CloseMessageBoxes(Sub() Message = True)
                 ' The three-byte file must raise a message box, which the watch timer closes,
                 ' rather than throw out of Click.
                 Answer(F.OpenFileDialog1, Path, Sub() Click(F.UploadAll))
                 Watch.Dispose()
                 Assert.True(Message)
                 ' The folder is deleted recursively, together with the file written into it.
                 IO.Directory.Delete(IO.Path.GetDirectoryName(Path), True)
             End Sub)
    End Sub

    <Fact>
    Public Sub TimerCalibrationIsReadAndStored()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmTimerCalibration)(Main)
                 ' 1000 is the calibration value the screen reads from the controller on opening.
                 Assert.Equal(1000, F.TimeCalSlider.Value)
                 F.TimeCalSlider.Value = 1500
                 Click(F.StoreCal)
                 F.TimeCalSlider.Value = 100
                 ' ReadCal replaces the slider's 100 with the stored 1500, so StoreCal reached the
                 ' controller.
                 Click(F.ReadCal)
                 Assert.Equal(1500, F.TimeCalSlider.Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub OneTimerTestEndsWithItsDuration()
        OnUI(Sub()
                 Dim F = Open(Of frmTimerCalibration)(Connect())
                 ' Clicking TestCal1 does not return until the test ends. After 15 s this timer
                 ' sets CancelTestClick so the click returns and the assertion reports the
                 ' failure.
                 Dim GiveUp As New Timer With {.Interval = 15000}
                 AddHandler GiveUp.Tick, Sub()
                                             GiveUp.Stop()
                                             F.CancelTestClick = True
                                         End Sub
                 GiveUp.Start()
                 Click(F.TestCal1)
                 GiveUp.Dispose()
                 ' The duration text must read exactly "Duration: 5".
                 Assert.Equal("Duration: 5", F.TextBox1.Text)
             End Sub)
    End Sub

End Class
