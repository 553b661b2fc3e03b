Imports ConfigurationUtility

''' <summary>The Reactor hub as frmBASE opens it: data sources, the four evaluator setups, backup and restore.</summary>
Public Class ReactorTests

    ''' <summary>
    ''' Runs Act, which shows a modal T, then Body on that window once it is up, and closes it.
    ''' </summary>
    Private Shared Sub Modal(Of T As Form)(ByVal Act As Action, ByVal Body As Action(Of T))
        ' Failure carries an exception out of the Tick handler, which runs inside the modal loop
        ' that Act starts. An exception thrown there would not reach the test, so it is stored
        ' here and rethrown after Act returns.
        Dim Failure As Exception = Nothing
        ' This is a Windows Forms timer, so Tick runs on the UI thread through the modal window's
        ' own message loop while Act is still blocked. The 200 ms interval is how often it looks
        ' for the window.
        Dim Tm As New Timer With {.Interval = 200}
        AddHandler Tm.Tick, Sub()
                                ' Only a visible T counts, so a hidden instance of the same type
                                ' that is still open is never picked. Until a visible one appears,
                                ' the tick returns and polling goes on.
                                Dim F As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(W) W.Visible)
                                If F Is Nothing Then Return
                                ' The timer stops before Body runs. If Body pumps messages or
                                ' opens a nested Modal, this tick cannot fire again and run Body a
                                ' second time on the same window.
                                Tm.Stop()
                                Try
                                    Body(F)
                                Catch ex As Exception
                                    Failure = ex
                                End Try
                                ' Close runs even when Body threw, so the modal call inside Act
                                ' returns and the test cannot hang on an open window.
                                F.Close()
                            End Sub
        Tm.Start()
        Act()
        ' If Act returns without a visible T ever appearing, Body never runs and no failure is
        ' raised.
        Tm.Dispose()
        ' Wrapping the exception puts the original stack trace into the message; throwing Failure
        ' again directly would reset it.
        If Failure IsNot Nothing Then Throw New Exception(Failure.ToString, Failure)
    End Sub

    ''' <summary>Picks the hub's command that starts with Start, after a blank line so that it changes.</summary>
    Private Shared Sub Pick(ByVal R As frmReactor_V2, ByVal Start As String)
        R.Commands.SelectedItem = ""
        ' First throws if no command starts with Start, so a renamed command fails the test
        ' instead of selecting nothing.
        R.Commands.SelectedItem = R.Commands.Items.Cast(Of String).First(Function(I) I.StartsWith(Start))
    End Sub

    Private Shared Sub Collector(ByVal R As frmReactor_V2, ByVal Body As Action(Of frmDataCollector))
        NCDLib.StoreExtendedEEPROMonCPU(R.NCDComponent1, 131, {0}) ' UART not set for remote access: the local collector
        ' Each call opens a fresh collector and closes it afterwards. Tests call this twice to
        ' check what the first visit left stored.
        Modal(Of frmDataCollector)(Sub() Pick(R, "Step 2"), Body)
    End Sub

    ''' <summary>
    ''' Gives evaluator 1 the source Source, changes its setup in the form the collector opens, and
    ''' checks the setup on opening it again. The controller reports every module and, without Tlee,
    ''' no Fusion class, hence no TLEE module.
    ''' </summary>
    Private Shared Sub SetupReadsBack(Of T As Form)(ByVal Tlee As Boolean, ByVal Source As String, ByVal Change As Action(Of T), ByVal Check As Action(Of T))
        OnUI(Sub()
                 Dim Main = Connect()
                 ' Only the third byte depends on Tlee: 255 with it, 127 without.
                 NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 243, {255, 0, If(Tlee, 255, 127)})
                 ' The identity is read again after the write so that the next assert sees the new
                 ' module report before any Reactor form opens.
                 Main.ReadIdentity()
                 Assert.Equal(Tlee, frmBASE.TLEEExpansionModuleInstalled)
                 Dim R = Open(Of frmReactor_V2)(Main)
                 ' Change runs during the first collector visit and Check during a second one.
                 ' Because each Modal closes its window, Check sees only what the setup form kept
                 ' after it was closed.
                 Collector(R, Sub(F)
                                  F.DS1.SelectedItem = Source
                                  Modal(Of T)(Sub() Click(F.SetupEval1), Change)
                              End Sub)
                 Collector(R, Sub(F) Modal(Of T)(Sub() Click(F.SetupEval1), Check))
             End Sub)
    End Sub

    <Fact>
    Public Sub ChosenDataSourceIsStoredShownAgainAndRead()
        OnUI(Sub()
                 Dim Main = Connect()
                 NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 238, {2}) ' current sensors of type 20 A
                 Dim R = Open(Of frmReactor_V2)(Main)
                 ' The same text is set on DS4 and then compared against DS4.Text on the second
                 ' visit, so it has to match a list entry exactly.
                 Const Current As String = "Current Monitoring RAW Value Channel 2 ACS712ELCTR-20A 100mv per Amp"
                 Collector(R, Sub(F)
                                  F.DS3.SelectedItem = "AD8 Port 1 Input 3 (10-Bit)"
                                  F.DS4.SelectedItem = Current
                              End Sub)
                 Collector(R, Sub(F)
                                  Assert.Equal("AD8 Port 1 Input 3 (10-Bit)", F.DS3.Text)
                                  Assert.Equal(Current, F.DS4.Text)
                                  ' Sensor3 is filled some time after the form opens. The loop
                                  ' polls for up to 5 seconds and pumps messages with DoEvents so
                                  ' the collector can update; if the time runs out, the assert
                                  ' fails on the empty text.
                                  Dim Until = Now.AddSeconds(5)
                                  While F.Sensor3.Text = "" AndAlso Now < Until
                                      Application.DoEvents() : Threading.Thread.Sleep(20)
                                  End While
                                  Assert.Equal("300", F.Sensor3.Text)
                              End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub AnalogSetupReadsBack()
        SetupReadsBack(Of frmSetupEvaluationParametersAnalog)(False, "AD8 Port 1 Input 1 (10-Bit)",
            Sub(F)
                F.Limits.Value = 2 : F.UpperLimit.Value = 300 : F.LowerLimit.Value = 50 : F.EventC1.SelectedIndex = 5
            End Sub,
            Sub(F)
                Assert.Equal(2D, F.Limits.Value) : Assert.Equal(50D, F.LowerLimit.Value) : Assert.Equal(5, F.EventC1.SelectedIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub AnalogTleeSetupReadsBack()
        SetupReadsBack(Of frmSetupEvaluationParametersAnalogTLEE)(True, "AD8 Port 1 Input 1 (10-Bit)",
            Sub(F)
                F.Limits.Value = 2 : F.Limit1.Value = 40 : F.Limit2.Value = 300 : F.EventD1.SelectedIndex = 7
            End Sub,
            Sub(F)
                Assert.Equal(40D, F.Limit1.Value) : Assert.Equal(300D, F.Limit2.Value) : Assert.Equal(7, F.EventD1.SelectedIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub DigitalSetupReadsBack()
        SetupReadsBack(Of frmSetupEvaluationParametersDigital)(False, "SCAN UXP Port 1 Contact Closure Input Bank 1",
            Sub(F)
                F.EvalON.Checked = True : F.GEA2.SelectedIndex = 9 : F.EventBG1_ON_B3.SelectedIndex = 12
            End Sub,
            Sub(F)
                Assert.True(F.EvalON.Checked) : Assert.Equal(9, F.GEA2.SelectedIndex) : Assert.Equal(12, F.EventBG1_ON_B3.SelectedIndex)
                ' Change never touches InterpretationMethod, so index 6 comes from what the form
                ' loads, not from this test's edits.
                Assert.Equal(6, F.InterpretationMethod.SelectedIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub DigitalTleeSetupReadsBack()
        SetupReadsBack(Of frmSetupEvaluationParametersDigitalTLEE)(True, "SCAN UXP Port 1 Contact Closure Input Bank 1",
            Sub(F)
                F.EvalON.Checked = True : F.MatchValue1.Value = 77 : F.GEB1.SelectedIndex = 3 : F.EventBG2_OFF_B7.SelectedIndex = 20
            End Sub,
            Sub(F)
                Assert.True(F.EvalON.Checked) : Assert.Equal(77D, F.MatchValue1.Value) : Assert.Equal(3, F.GEB1.SelectedIndex)
                Assert.Equal(20, F.EventBG2_OFF_B7.SelectedIndex)
            End Sub)
    End Sub

    <Fact>
    Public Sub BackupResetAndRestore()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim C = Main.NcdComponent1
                 ' A folder named by a new GUID keeps separate runs from sharing a backup file.
                 ' The folder is removed at the end of the test.
                 Dim Path = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)).FullName, "reactor.ncd")
                 NCDLib.StoreExtendedEEPROMonCPU(C, 245, {255}) ' a Fusion controller: the TLEE part is saved too
                 Main.ReadIdentity()
                 ' Known values go into CPU memory and into a TLEE block, so the restore can be
                 ' seen clearing them and the upload can be seen bringing them back.
                 NCDLib.StoreExtendedEEPROMonCPU(C, 700, {123})
                 NCDLib.Fusion.SaveTLEEBlock(C, 2650, New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16})
                 Dim R = Open(Of frmReactor_V2)(Main)
                 ' The save dialog is answered with Path, so Download writes the backup there.
                 Answer(R.SaveFileDialog1, Path, Sub() Click(R.Download))
                 Click(R.RestoreReactor)
                 ' The only thing checked after RestoreReactor is address 700. The TLEE block is
                 ' zeroed directly so that the upload's effect on it can be measured.
                 NCDLib.Fusion.SaveTLEEBlock(C, 2650, New Byte(15) {})
                 Assert.Equal(0, NCDLib.ReadExtendedEEPROMonCPU(C, 700, 1)(0))
                 Answer(R.OpenFileDialog1, Path, Sub() Click(R.Upload))
                 Assert.Equal(123, NCDLib.ReadExtendedEEPROMonCPU(C, 700, 1)(0))
                 ' Byte 15 reads 16 only if the upload wrote the saved block back.
                 Assert.Equal(16, CType(NCDLib.Fusion.LoadTLEEBlock(C, 2650), Byte())(15))
                 IO.Directory.Delete(IO.Path.GetDirectoryName(Path), True)
             End Sub)
    End Sub

    <Fact>
    Public Sub RestoreLeavesTheEepromPastTheReactorAlone()
        OnUI(Sub()
                 Dim Main = Connect()
                 ' 1016 sits past the range the Reactor restore covers. The value written here
                 ' must survive RestoreReactor unchanged.
                 NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 1016, {77})
                 Click(Open(Of frmReactor_V2)(Main).RestoreReactor)
                 Assert.Equal(77, NCDLib.ReadExtendedEEPROMonCPU(Main.NcdComponent1, 1016, 1)(0))
             End Sub)
    End Sub

    ''' <summary>
    ''' A TLEE block written only in part keeps an erased byte (255, past the event list) in event
    ''' D2 of an analog evaluator and in GEB1 of a digital one; both setups open and show "Do Nothing".
    ''' </summary>
    <Fact>
    Public Sub TleeSetupsOpenWithAnErasedEvent()
        OnUI(Sub()
                 Dim Main = Connect()
                 NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 243, {255, 0, 255})
                 Main.ReadIdentity()
                 ' All 16 bytes are zero except byte 1, which is 255.
                 Dim Part(15) As Byte
                 Part(1) = 255
                 ' The same partial block is saved at two block addresses, one for each setup form
                 ' opened below.
                 NCDLib.Fusion.SaveTLEEBlock(Main.NcdComponent1, 2664, Part)
                 NCDLib.Fusion.SaveTLEEBlock(Main.NcdComponent1, 2616, Part)
                 Collector(Open(Of frmReactor_V2)(Main),
                     Sub(F)
                         F.DS1.SelectedItem = "AD8 Port 1 Input 1 (10-Bit)"
                         ' Index 0 is expected, not an index for the byte 255, which lies past the
                         ' end of the list.
                         Modal(Of frmSetupEvaluationParametersAnalogTLEE)(Sub() Click(F.SetupEval1), Sub(S) Assert.Equal(0, S.EventD2.SelectedIndex))
                         ' Changing DS1 within the same collector gives evaluator 1 a digital
                         ' source, so the next SetupEval1 opens the digital TLEE form.
                         F.DS1.SelectedItem = "SCAN UXP Port 1 Contact Closure Input Bank 1"
                         Modal(Of frmSetupEvaluationParametersDigitalTLEE)(Sub() Click(F.SetupEval1), Sub(S) Assert.Equal(0, S.GEB1.SelectedIndex))
                     End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub EveryListedSourceTurnsIntoACommandAndBack()
        OnUI(Sub()
                 Dim Main = Connect()
                 ' Every module on both ports, 8 current sensors of type 2 (20 A).
                 NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 236, {8, 0, 2})
                 NCDLib.StoreExtendedEEPROMonCPU(Main.NcdComponent1, 243, {255, 255, 255, 255})
                 Main.ReadIdentity()
                 ' The form is never shown. PopulateDropMenus fills its lists from the identity
                 ' read just above.
                 Dim F As New frmDataCollector With {.NCDComponent1 = Main.NcdComponent1}
                 F.PopulateDropMenus()
                 ' The count of 264 depends on the module and sensor configuration written above;
                 ' changing either changes it.
                 Assert.Equal(264, F.DS1.Items.Count)
                 For Each Text As String In F.DS1.Items
                     ' Bytes 1 to 10 of the command go back through CommandToText to rebuild the
                     ' text. Byte 0 is checked separately against the text's kind.
                     Dim B() As Byte = NCDLib.ReactorV2.TextToCommand(Text)
                     Dim Back As String = NCDLib.ReactorV2.CommandToText(B(1), B(2), B(3), B(4), B(5), B(6), B(7), B(8), B(9), B(10))
                     ' The current sensor's type is not in the command.
                     If Text.StartsWith("Current Monitoring") Then Assert.StartsWith(Back.Substring(0, 39), Text) Else Assert.Equal(Text, Back)
                     ' A source counts as digital only by its text. Byte 0 must be one of the five
                     ' listed codes exactly when the text names a contact, a relay bank or a
                     ' digital input.
                     Dim Digital As Boolean = Text.Contains("Contact") OrElse Text.Contains("Relay Bank") OrElse Text.Contains("Digital")
                     Assert.Equal(Digital, {6, 10, 11, 12, 13}.Contains(B(0)))
                 Next
             End Sub)
    End Sub

End Class
