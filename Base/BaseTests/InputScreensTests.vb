Imports System.Reflection

''' <summary>The AD8 limiter panels, the I2C console, the sonar screen, the AD8 and AD1216 screens, the contact-input board test and stream, and device identification.</summary>
Public Class InputScreensTests

    <Fact>
    Public Sub LimiterPanelReadsTheEightAD8Inputs()
        OnUI(Sub()
                 Dim F = Open(Of frmInputRuleMaker)(Connect())
                 Click(F.btnReadOneInput)
                 ' The stand-in's inputs are 100 ... 800 at 10 bits, 25 ... 200 at 8 bits.
                 Assert.Equal({25, 50, 75, 100, 125, 150, 175, 200}, {F.AD1.Value, F.AD2.Value, F.AD3.Value, F.AD4.Value, F.AD5.Value, F.AD6.Value, F.AD7.Value, F.AD8.Value})
                 ' The raw text starts with a space and is followed by another, so " 200 " matches
                 ' only the full 10-bit value of input 8.
                 Assert.StartsWith(" 200 ", F.ADT8.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub LimitsPROReadsInputOneFromTheEightInputRead()
        OnUI(Sub()
                 Dim F = Open(Of frmLimitsPRO)(Connect())
                 Click(F.btnRead8)
                 ' Input 1 reads 25 here as on the eight-input limiter panel, so the same
                 ' eight-input read feeds this screen.
                 Assert.Equal(25, F.AD1.Value)
                 Assert.StartsWith(" 25 ", F.ADT1.Text)
             End Sub)
    End Sub

    ''' <summary>Picks a node of the Samples tree by its text, as a click does.</summary>
    Private Shared Sub Sample(ByVal F As frmI2C, ByVal Text As String)
        ' Nodes(0) is the first root, and First throws if none of its children has that text.
        ' Setting SelectedNode raises AfterSelect as a click would.
        F.Samples.SelectedNode = F.Samples.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(N) N.Text = Text)
        ' DoEvents lets the work started by the selection finish before the next sample is picked.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub I2CConsoleWritesTheEEPROMSampleAndReadsItBack()
        OnUI(Sub()
                 Dim F = Open(Of frmI2C)(Connect())
                 Sample(F, "24LC515 Address 0")
                 Sample(F, "Write Demo 1")
                 Sample(F, "Read Demo")
                 ' Controls are found by name: RX1 to RX16 must show 1 to 16 in order, the data
                 ' that Write Demo 1 stored.
                 Assert.Equal(Enumerable.Range(1, 16).Select(Function(I) I.ToString), Enumerable.Range(1, 16).Select(Function(I) F.Controls.Find("RX" & I, True)(0).Text))
                 Assert.False(F._ERROR.Visible)
             End Sub)
    End Sub

    <Fact>
    Public Sub I2CConsoleShowsTheReplyInRawMode()
        OnUI(Sub()
                 Dim F = Open(Of frmI2C)(Connect())
                 ' With UsingAPI off, the reply comes back unframed; it must still fill the RX
                 ' boxes.
                 F.UsingAPI = False
                 Sample(F, "24LC515 Address 0")
                 Sample(F, "Write Demo 2")
                 Sample(F, "Read Demo")
                 Assert.Equal("16", F.RX1.Text)
                 ' The Write Demo 2 data reads back in reverse, from 16 in RX1 down to 1 in RX16.
                 Assert.Equal("1", F.RX16.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub I2CConsoleReportsAChipThatDoesNotAcknowledge()
        OnUI(Sub()
                 Dim F = Open(Of frmI2C)(Connect())
                 ' No device answers at address 41, so the send must show the error rather than
                 ' data.
                 F.Address.Value = 41
                 Click(F.SendI2C)
                 Assert.True(F._ERROR.Visible)
                 Assert.StartsWith("ERROR: I2C Device Did Not Acknowledge", F._ERROR.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub I2CConsoleReadsFromTheRegisterTyped()
        OnUI(Sub()
                 Dim F = Open(Of frmI2C)(Connect())
                 F.TXBytes.Value = 4
                 F.TX1.Text = "10" : F.TX2.Text = "11" : F.TX3.Text = "22"
                 ' The first send writes four TX bytes, with TX2 and TX3 holding 11 and 22.
                 Click(F.SendI2C)
                 F.TXBytes.Value = 2
                 F.RXBytes.Value = 2
                 ' The second send keeps TX1 and asks for 2 bytes, which come back as the 11 and
                 ' 22 written after it.
                 Click(F.SendI2C)
                 Assert.Equal({"11", "22"}, {F.RX1.Text, F.RX2.Text})
             End Sub)
    End Sub

    <Fact>
    Public Sub I2CConsoleRunsTheEEPROMSampleWithTheTreeScrolled()
        OnUI(Sub()
                 Dim F = Open(Of frmI2C)(Connect())
                 Sample(F, "24LC515 Address 0")
                 F.Samples.Nodes(0).Expand()
                 ' The tree is scrolled so its top node is child 3; Sample still finds nodes by
                 ' text, so the result must not depend on which nodes are in view.
                 F.Samples.TopNode = F.Samples.Nodes(0).Nodes(3)
                 Sample(F, "Write Demo 1")
                 Sample(F, "Read Demo")
                 Assert.Equal("16", F.RX16.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub I2CConsoleSendsTheLEDDriverSequenceToTheDrivers()
        OnUI(Sub()
                 Dim F = Open(Of frmI2C)(Connect())
                 F.Samples.SelectedNode = F.Samples.Nodes.Cast(Of TreeNode).First(Function(N) N.Text = "TLC59116 LED Driver").Nodes(0)
                 ' The sequence sets register 2 of the driver at address 96 on port 1 to 255.
                 F.Port.Value = 1
                 F.TXBytes.Value = 2
                 F.TX1.Text = "2"
                 F.RXBytes.Value = 1
                 Click(F.SendI2C)
                 ' Reading one byte back from register 2 must give the 255 the sequence stored.
                 Assert.Equal("255", F.RX1.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SonarSingleReadShowsAValueAbove255()
        OnUI(Sub()
                 Dim F = Open(Of frmSONAR)(Connect())
                 Click(F.Button7)
                 ' 336 does not fit in one byte, so the screen must combine two reply bytes into
                 ' the value.
                 Assert.Equal(336, F.Distance7.Value)
                 Assert.Equal(" 336", F.RAW7.Text)
             End Sub)
    End Sub

    ''' <summary>Links the main window, and so its screens, to a board that takes commands but never answers.</summary>
    Private Shared Function Silence(ByVal Main As frmBASE) As Net.Sockets.TcpListener
        ' Port 0 lets the system choose a free port. The listener never accepts, but the
        ' connection still succeeds through its backlog, and nothing is ever sent back.
        Dim Board As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Board.Start()
        ' The component is shared with every screen opened from Main, so all of them now talk to
        ' the listener.
        Main.NcdComponent1.OpenTcp("127.0.0.1", CType(Board.LocalEndpoint, Net.IPEndPoint).Port)
        ' Each unanswered read then fails after 20 ms, so several reads in a row cannot stall the
        ' UI.
        Main.NcdComponent1.ReadTimeOut = 20
        Return Board
    End Function

    ''' <summary>
    ''' Starts a read with Loop ticked and lets the user do Act while it runs; the read must then end.
    ''' Should it never end, the screen loses its link after 5 s, so that its next command throws.
    ''' </summary>
    Private Shared Sub ReadInALoopAnd(ByVal Act As Action, ByVal F As Form, ByVal LoopBox As CheckBox, ByVal Read As Button)
        LoopBox.Checked = True
        ' BeginInvoke queues Act to run when the read loop next pumps messages, so it happens
        ' while the read is under way.
        F.BeginInvoke(Act)
        Dim Guard As New Threading.Thread(Sub()
                                              Threading.Thread.Sleep(5000)
                                              ' This runs on a background thread and needs a
                                              ' field, not a property, named NCDComponent1 on the
                                              ' screen.
                                              F.GetType().GetField("NCDComponent1").SetValue(F, Nothing)
                                          End Sub)
        ' As a background thread, the guard does not keep the process alive once the test ends.
        Guard.IsBackground = True
        Guard.Start()
        Click(Read)
        ' Click returned, so the loop ended, and it must have cleared its Loop box on the way out.
        Assert.False(LoopBox.Checked)
    End Sub

    <Fact>
    Public Sub AnalogScreensShowZeroWhenTheBoardDoesNotAnswer()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim AD8 = Open(Of frmAD8)(Main), AD8Port2 = Open(Of frmAD8_Port2)(Main)
                 Dim AD1216 = Open(Of frmAD1216)(Main), AD1216Port2 = Open(Of frmAD1216_Port2)(Main), Quality = Open(Of frmAD1216_Quality)(Main)
                 Click(AD8.btnReadOneInput)
                 ' A read while the controller answers gives 25, so the later zeros come only from
                 ' the silence.
                 Assert.Equal(25, AD8.AD1.Value)
                 Dim Board = Silence(Main)
                 ' AD8: 8 bits one channel at a time; AD1216: 12 bits one channel at a time.
                 Click(AD8.btnReadOneInput)
                 Click(AD8Port2.btnReadOneInput)
                 Click(AD1216.BIT12A)
                 Click(AD1216Port2.BIT12A)
                 Click(Quality.BIT12A)
                 ' Each unanswered read must show 0 rather than keep the earlier value or throw.
                 Assert.Equal({0, 0, 0, 0, 0}, {AD8.AD1.Value, AD8Port2.AD8.Value, AD1216.AD1.Value, AD1216Port2.AD16.Value, Quality.AD1.Value})
                 ' Every read button is enabled again, so no screen is left mid-read.
                 Assert.True(AD8.btnReadOneInput.Enabled AndAlso AD8Port2.btnReadOneInput.Enabled AndAlso AD1216.BIT12A.Enabled AndAlso AD1216Port2.BIT12A.Enabled AndAlso Quality.BIT12A.Enabled)
                 ' Stopping the listener releases its port before OnUI closes the forms.
                 Board.Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub AnalogReadLoopsEndWhenLoopIsUntickedWhileTheBoardIsSilent()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim AD1216 = Open(Of frmAD1216)(Main), AD1216Port2 = Open(Of frmAD1216_Port2)(Main), Quality = Open(Of frmAD1216_Quality)(Main)
                 Dim Board = Silence(Main)
                 ' Each screen is run with its own loop box and read button, one after another.
                 ReadInALoopAnd(Sub() AD1216.chkLoop.Checked = False, AD1216, AD1216.chkLoop, AD1216.BIT8C)
                 ReadInALoopAnd(Sub() AD1216Port2.chkLoop.Checked = False, AD1216Port2, AD1216Port2.chkLoop, AD1216Port2.BIT8B)
                 ReadInALoopAnd(Sub() Quality.chkLoop.Checked = False, Quality, Quality.chkLoop, Quality.BIT8B)
                 Board.Stop()
             End Sub)
    End Sub

    <Fact>
    Public Sub ClosingAnAnalogScreenEndsItsReadLoop()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim AD8Port2 = Open(Of frmAD8_Port2)(Main), AD1216 = Open(Of frmAD1216)(Main)
                 ' Close is passed as the action, so the screen closes during its own read loop.
                 ReadInALoopAnd(AddressOf AD8Port2.Close, AD8Port2, AD8Port2.chkLoop, AD8Port2.btnRead8)
                 ReadInALoopAnd(AddressOf AD1216.Close, AD1216, AD1216.chkLoop, AD1216.BIT8C)
                 ' Closing a modeless form disposes it, so both screens must be fully gone after
                 ' their loops ended.
                 Assert.True(AD8Port2.IsDisposed AndAlso AD1216.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub InputBoardTestPassesTheInputsTheControllerCloses()
        OnUI(Sub()
                 Dim F = Open(Of frmSCAN_Quality)(Connect())
                 ' Two banks: the stand-in closes input 1 of bank 1 and input 2 of bank 2.
                 F.Relay16.Checked = True
                 ' WaitFor pumps messages for up to 10 s. With eight inputs per bank, bank 2's
                 ' input 2 is result 10 (8 + 2).
                 Assert.True(WaitFor(Function() F.R1.Text = "PASS" AndAlso F.R10.Text = "PASS"))
                 ' Inputs that the controller left open show their own number instead of PASS, as
                 ' R2 and R9 do.
                 Assert.Equal("2", F.R2.Text)
                 Assert.Equal("9", F.R9.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub InputStreamSendsTheSavedPacketUntilTheWindowCloses()
        OnUI(Sub()
                 Dim Main = Connect()
                 ' Each tick that gets no byte waits the read timeout; a short one keeps the UI turning
                 ' should the stream stay silent.
                 Main.NcdComponent1.ReadTimeOut = 200
                 Dim F = Open(Of frmSCANSpon)(Main)
                 F.CheckBox2.Checked = True
                 ' The packet options are saved before the stream is switched on, so the stream
                 ' sends the saved packet.
                 Click(F.SaveSCANSet)
                 Click(F.SponOn)
                 ' Header, length, bank 1 (input 1 closed) and the sum, read one byte a second.
                 Assert.True(WaitFor(Function() F.rxPacket.Text.Contains("170 4 1 175 ")))
                 ' Closing turns the stream off: once what came before the Off (a packet, its 85) is dropped,
                 ' nothing more comes.
                 F.Close()
                 ' The pause lets the Off command and the bytes sent before it arrive, so Purge
                 ' drops them.
                 Threading.Thread.Sleep(300)
                 Main.NcdComponent1.Purge()
                 ' -1 means nothing arrived within the 200 ms read timeout set above.
                 Assert.Equal(-1, Main.NcdComponent1.ReadByte)
             End Sub)
    End Sub

    <Fact>
    Public Sub DeviceIdentificationShowsTheIdentityBlockAndClosesItsProgressWindow()
        OnUI(Sub()
                 Dim F = Open(Of frmDeviceIdentification)(Connect())
                 ' progressForm is a private field, so it is read by reflection and cast to
                 ' frmProgress.
                 Dim P = CType(GetType(frmDeviceIdentification).GetField("progressForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F), frmProgress)
                 ' Both the full bar and the hidden window must hold before the identity fields
                 ' are checked.
                 Assert.True(WaitFor(Function() P.ProgressBar1.Value = P.ProgressBar1.Maximum AndAlso Not P.Visible))
                 Assert.Equal("1000", F.Invoice.Text)
                 Assert.Equal("June, 15, 2012", F.ActivationDate.Text)
                 Assert.Equal("42103045", F.SerialNumber.Text)
                 Assert.Equal("4.3.2", F.FirmwareVersion.Text)
                 Assert.Equal("120V AC 60Hz ", F.Electrical.Text)
                 Assert.Contains("AD8 8-Channel Analog to Digital Conversion Command Set", F.Commands.Items.Cast(Of String))
                 ' LC1 shows 1234, read from the controller along with the identity block.
                 Assert.Equal("1234", F.LC1.Text)
             End Sub)
    End Sub

End Class
