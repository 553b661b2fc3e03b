Imports System.Reflection

Public Class DimmerTests

    ''' <summary>Drags a channel slider to V, as a user's scroll ends.</summary>
    Private Shared Sub Drag(ByVal S As MySlider, ByVal V As Integer)
        ' MySlider exposes its inner scroll bar as PWMM_0; the reflective call on the next line
        ' only works if that member is a ScrollBar. Value is set first so that whatever handles
        ' the Scroll event reads the new position.
        S.PWMM_0.Value = V
        ' OnScroll is protected, so it is reached through reflection. EndScroll carrying V matches
        ' the event a real drag raises when the thumb is released.
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(S.PWMM_0, {New ScrollEventArgs(ScrollEventType.EndScroll, V)})
    End Sub

    ''' <summary>Clicks Opener, runs Act on the dialog of type T it shows, then closes the dialog.</summary>
    Private Shared Sub InDialog(Of T As Form)(ByVal Opener As Control, ByVal Act As Action(Of T))
        ' Failure keeps the exception from either Act or the UI thread's unhandled-exception
        ' event. It is rethrown only after Click has returned and the dialog has closed.
        Dim Failure As Exception = Nothing
        Dim Handler As Threading.ThreadExceptionEventHandler = Sub(s, e) Failure = e.Exception
        ' When the opener shows its dialog modally, Click does not return until the dialog closes.
        ' The dialog is therefore reached from this timer, whose ticks are pumped by the dialog's
        ' own message loop.
        Dim Tick As New Timer With {.Interval = 100}
        AddHandler Application.ThreadException, Handler
        AddHandler Tick.Tick, Sub()
                                  ' ToArray takes a snapshot because D.Close removes the form from
                                  ' OpenForms while the loop is still running.
                                  For Each D As T In Application.OpenForms.OfType(Of T).ToArray
                                      ' The timer is stopped before Act because Act may pump
                                      ' messages, as the mode-dialog test does with DoEvents, and
                                      ' a further tick would otherwise re-enter this handler.
                                      Tick.Stop()
                                      Try
                                          Act(D)
                                      Catch ex As Exception
                                          Failure = ex
                                      End Try
                                      ' Close runs even when Act failed, so the modal loop ends
                                      ' and Click returns instead of leaving the test waiting.
                                      D.Close()
                                  Next
                              End Sub
        Tick.Start()
        Click(Opener)
        ' Disposing the timer and removing the handler returns the thread to its earlier state, so
        ' a later InDialog call in the same test starts clean.
        Tick.Dispose()
        RemoveHandler Application.ThreadException, Handler
        ' The message carries Failure.ToString so the original stack trace shows in the test
        ' output.
        If Failure IsNot Nothing Then Throw New Exception(Failure.ToString, Failure)
    End Sub

    <Fact> Public Sub EveryChannelScreenOpensFromTheListAndReadsTheMode()
        OnUI(Sub()
                 Dim Main = Connect()
                 ' Cast(Of String) requires every item in the Screens list to be a string. Ten
                 ' entries must end in "Channel".
                 Dim Names = Main.Screens.Items.Cast(Of String).Where(Function(N) N.EndsWith("Channel")).ToArray
                 Assert.Equal(10, Names.Length)
                 For Each Name In Names
                     Dim F = Main.OpenScreen(Name)
                     F.Show()
                     ' Find with True also searches nested containers; indexing (0) throws if no
                     ' control has that name.
                     Assert.Equal("Run Mode", F.Controls.Find("btnChangeMode", True)(0).Text)
                     F.Close()
                 Next
             End Sub)
    End Sub

    <Fact> Public Sub SliderSetsTheBufferLevelAndTheBufferReadsItBack()
        OnUI(Sub()
                 Dim F = Open(Of frm04Channel)(Connect())
                 Drag(F.PWMM_3, 120)
                 ' The drag went into the buffer that SliderData2 selects, as the readback on the
                 ' next lines shows. Showing buffer 1 therefore gives 0 for channel 3.
                 F.SliderData1.Checked = True
                 Assert.Equal(0, F.PWMM_3.Value)
                 F.SliderData2.Checked = True
                 Assert.Equal(120, F.PWMM_3.Value)
                 ' PWMM_2 was never dragged, so its 0 shows the drag changed only its own channel.
                 Assert.Equal(0, F.PWMM_2.Value)
             End Sub)
    End Sub

    <Fact> Public Sub OneChannelStoresAndLoadsABuffer()
        OnUI(Sub()
                 Dim F = Open(Of frm01Channel)(Connect())
                 Drag(F.PWMM_1, 77)
                 ' Store2 saves the live value 77. The later drag to 5 changes only the live
                 ' value, so Load2 must bring back 77.
                 Click(F.Store2)
                 Drag(F.PWMM_1, 5)
                 Click(F.Load2)
                 Assert.Equal(77, F.PWMM_1.Value)
                 Assert.True(F.Store2.Enabled)
                 Assert.Equal("Run Mode", F.btnChangeMode.Text)
             End Sub)
    End Sub

    <Fact> Public Sub RebootShowsTheSentBytesAndNoReply()
        OnUI(Sub()
                 Dim F = Open(Of frm01Channel)(Connect())
                 Click(F.Button1)
                 ' The transmitted text is decimal bytes, each followed by a space, so the
                 ' trailing space pins the last byte of the sequence.
                 Assert.Contains("254 33 140 99 ", F.CMD_Transmit.Text)
                 Assert.Equal("No Bytes Received from This Command", F.CMD_Receive.Text)
             End Sub)
    End Sub

    <Fact> Public Sub AllOnAndAllOffSetEveryChannel()
        OnUI(Sub()
                 Dim F = Open(Of frm02Channel)(Connect())
                 Click(F.AllOn)
                 ' Selecting buffer 1 makes the sliders show that buffer, into which AllOn wrote
                 ' 254 on both channels.
                 F.SliderData1.Checked = True
                 Assert.Equal({254, 254}, {F.PWMM_1.Value, F.PWMM_2.Value})
                 Click(F.AllOff)
                 ' Setting Checked to True on a radio button that is already checked raises no
                 ' CheckedChanged. Switching to buffer 2 and back forces the sliders to reload
                 ' buffer 1 after AllOff.
                 F.SliderData2.Checked = True
                 F.SliderData1.Checked = True
                 Assert.Equal({0, 0}, {F.PWMM_1.Value, F.PWMM_2.Value})
             End Sub)
    End Sub

    <Fact> Public Sub ModeDialogStartsRemoteConfiguration()
        OnUI(Sub()
                 Dim F = Open(Of frm06Channel)(Connect())
                 InDialog(Of frmDeviceMode)(F.btnChangeMode, Sub(D)
                                                                ' This runs inside the dialog's tick. RemoteConfig
                                                                ' can start disabled, so the loop pumps messages for
                                                                ' up to 5 s until it is enabled.
                                                                Dim Until = Now.AddSeconds(5)
                                                                While Not D.RemoteConfig.Enabled AndAlso Now < Until
                                                                    Application.DoEvents()
                                                                End While
                                                                ' The click is made even after the wait times out;
                                                                ' the assertion below then catches a mode that did
                                                                ' not change.
                                                                Click(D.RemoteConfig)
                                                            End Sub)
                 ' The dialog is closed by now, and the channel screen's mode button must show the
                 ' new mode.
                 Assert.Equal("Configuration Mode", F.btnChangeMode.Text)
             End Sub)
    End Sub

    <Fact> Public Sub DeviceParametersStoreTheChannelCountThatFastFXReads()
        OnUI(Sub()
                 Dim F = Open(Of frm03Channel)(Connect())
                 InDialog(Of frmFastFX)(F.FastFX, Sub(D)
                                                      Click(D.ChaseFX)
                                                      ' This first run happens before any channel count is
                                                      ' stored; its command is compared with the one at
                                                      ' the end of the test.
                                                      Assert.Contains("253 151 115 17 ", D.CMD_Transmit.Text)
                                                      Assert.EndsWith("85 0 ", D.CMD_Receive.Text)
                                                  End Sub)
                 InDialog(Of frmACTuning)(F.Button8, Sub(D)
                                                         ' Channels is a NumericUpDown, so the readback in
                                                         ' the next dialog compares it as the Decimal 12D.
                                                         D.Channels.Value = 12
                                                         Click(D.Store)
                                                     End Sub)
                 InDialog(Of frmACTuning)(F.Button8, Sub(D) Assert.Equal(12D, D.Channels.Value))
                 InDialog(Of frmFastFX)(F.FastFX, Sub(D)
                                                      ' With 12 channels stored, the scroll bar's maximum
                                                      ' is 11 (12 − 1).
                                                      Assert.Equal(11, D.HScrollBar1.Maximum)
                                                      Click(D.ChaseFX)
                                                      ' The bytes now differ from the first run's, so the
                                                      ' stored count reached the FastFX command.
                                                      Assert.Contains("253 151 31 1 ", D.CMD_Transmit.Text)
                                                  End Sub)
             End Sub)
    End Sub

    <Fact> Public Sub LinearLimitsAreStoredWhileTheScreenPollsAndReadBackOnReopening()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmLINEAR)(Main)
                 Dim Message As Boolean
                 ' Any message box that opens while the limits are set is closed at once and marks
                 ' Message, so a failed store cannot block the test.
                 Dim Watch = CloseMessageBoxes(Sub() Message = True)
                 F.Begin1.Value = 700
                 F.End2.Value = 650
                 ' Disposing the watch timer ends the closing of message boxes; later boxes would
                 ' stay open.
                 Watch.Dispose()
                 Assert.False(Message, "a message box came up")
                 F.Close()
                 ' A fresh screen from OpenScreen has no values left in memory, so 700 and 650 can
                 ' only come from the controller.
                 F = Open(Of frmLINEAR)(Main)
                 Assert.Equal({700D, 650D}, {F.Begin1.Value, F.End2.Value})
             End Sub)
    End Sub

    <Fact> Public Sub LinearScreensOpenOnAnErasedLimitMemory()
        OnUI(Sub()
                 Dim Main = Connect()
                 ' Twenty-four bytes of 255 from address 160 reproduce erased limit memory before
                 ' either linear screen loads.
                 ConfigurationUtility.NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 160, Enumerable.Repeat(CByte(255), 24).ToArray)
                 ' Each Open must load without throwing on erased bytes; the asserted End1 and
                 ' speed text are what the screens show then.
                 Assert.Equal(1023D, Open(Of frmLINEAR)(Main).End1.Value)
                 Assert.Equal("0.00 Inches", Open(Of frmLINEAR_SPEED)(Main).Actual_UNIT1.Text)
             End Sub)
    End Sub

End Class
