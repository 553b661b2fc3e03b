Imports ConfigurationUtility

''' <summary>
''' Each test drives a timer, clock or setup screen through its own buttons and answers the modal
''' windows it opens with Dialogs. It then checks list rows, labels, files, or controller records
''' read back with ReadRecord. The last test uses FrameDataCollection directly, with no window.
''' </summary>
Public Class IxbelioTests

    ''' <summary>Acts on the next modal windows in turn (message boxes, file and edit dialogs) as a user would, once each waits for input.</summary>
    Private Shared Sub Dialogs(ParamArray Steps() As Action(Of Form))
        ' Forms already handed to a step. A form that has been answered can stay in
        ' Application.OpenForms until its modal loop unwinds, so without this list the next idle
        ' event would pick it again and spend a second step on it.
        Dim Done As New List(Of Form)
        ' Steps are consumed strictly in order, one per newly found modal form. The order passed
        ' in must therefore match the order in which the clicked code opens its dialogs.
        Dim Queue As New Queue(Of Action(Of Form))(Steps)
        ' Act is declared before it is assigned so that the lambda can name itself in
        ' RemoveHandler.
        Dim Act As EventHandler = Nothing
        Act = Sub()
                   ' The last unhandled modal form in Application.OpenForms is taken, so a dialog
                   ' opened from inside another is answered before its owner.
                   Dim D As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal AndAlso Not Done.Contains(F))
                   ' Idle events often come before the dialog exists. Returning leaves the handler
                   ' attached, so the search is repeated on the next idle event.
                   If D Is Nothing Then Return
                   Done.Add(D)
                   ' The handler is unhooked before the last step runs, not after. That step may
                   ' click buttons and pump messages, and an idle event reaching Act with an empty
                   ' queue would make Dequeue throw.
                   If Queue.Count = 1 Then RemoveHandler Application.Idle, Act
                   ' With Dialogs(OK, Yes, Accept, Yes), four distinct modal forms get one action
                   ' each, in that order, and then the handler is gone.
                   Queue.Dequeue()(D)
               End Sub
        ' Dialogs returns at once. The steps run later, during idle events inside the modal loop
        ' of the following Click. That is why every test calls Dialogs before the Click that opens
        ' the dialog.
        AddHandler Application.Idle, Act
    End Sub

    ''' <summary>
    ''' Setting DialogResult on a modal form ends its ShowDialog with that result; OK below works
    ''' the same way.
    ''' </summary>
    Private Shared ReadOnly Yes As Action(Of Form) = Sub(D) D.DialogResult = DialogResult.Yes
    Private Shared ReadOnly OK As Action(Of Form) = Sub(D) D.DialogResult = DialogResult.OK
    ''' <summary>Presses a file dialog's Save or Open button.</summary>
    Private Shared ReadOnly Accept As Action(Of Form) = Sub(D) Click(Controls(D).First(Function(C) TypeOf C Is Button AndAlso (C.Text.Contains("Save") Or C.Text.Contains("Open"))))

    ''' <summary>
    ''' Walks the tree depth first, yielding each child and then its descendants, so buttons nested
    ''' in panels are found. The control itself is not included, and a control without children
    ''' yields nothing.
    ''' </summary>
    Private Shared Function Controls(C As Control) As IEnumerable(Of Control)
        Return C.Controls.Cast(Of Control).SelectMany(Function(X) {X}.Concat(Controls(X)))
    End Function

    ''' <summary>
    ''' Gives the item texts in their displayed order, so that two lists compare element by element
    ''' with Assert.Equal.
    ''' </summary>
    Private Shared Function Rows(L As ListView) As String()
        Return L.Items.Cast(Of ListViewItem).Select(Function(I) I.Text).ToArray
    End Function

    <Fact>
    Public Sub EventListIsSavedToControllerAndFileAndReloads()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmIxbelioII)(Main)
                 Click(F.btnAddEvent)
                 F.txtEventDescription.Text = "Lamp"
                 F.chkYear.Checked = True
                 ' Setting the year makes the event's year part of its match.
                 F.cmbYear.SelectedIndex = 30
                 Click(F.btnCopyEvent)
                 Click(F.AddDST)
                 ' Row texts start with a four-digit, 1-based position, so index 43 reads 0044. A
                 ' leading "* " marks an active event, as the Fusion test shows, and two spaces
                 ' mark the others.
                 Assert.Equal(45, F.lstTimerEvent.Items.Count)
                 Assert.Equal("  0044 Lamp", F.lstTimerEvent.Items(43).Text)
                 F.lstTimerEvent.Items(0).Selected = True
                 ' The Yes answers the confirmation that btnDeleteEvent raises, so the deletion
                 ' goes ahead: 45 rows become 44.
                 Dialogs(Yes)
                 Click(F.btnDeleteEvent)
                 Assert.Equal("44 Events in List", F.labelEventCount.Text)
                 ' A fresh GUID name keeps repeated or parallel runs from sharing a file.
                 Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".rte")
                 ' The name is set beforehand so that Accept only has to press Save in the file
                 ' dialog.
                 F.SaveFileDialog1.FileName = File
                 ' These are the four dialogs that btnTimerSave opens, in order. Only the third is
                 ' answered through its Save/Open button; the others are answered through
                 ' DialogResult.
                 Dialogs(OK, Yes, Accept, Yes)
                 Click(F.btnTimerSave)
                 ' Sorted: the two 2039 events come last.
                 Dim Saved = Rows(F.lstTimerEvent)
                 ' Lamp keeps index 43 after the save's sort, while a DST row now sits at 41.
                 Assert.Equal("  0044 Lamp", Saved(43))
                 Assert.Equal("* 0042 DST Event 2030 Fall", Saved(41))

                 ' The controller holds the count in record 0 and the events from record 1.
                 Dim Header = ReadRecord(Main, 0)
                 ' The count is stored low byte first: 44 is 44 + 256 × 0.
                 Assert.Equal(44, Header(0) + 256 * Header(1))
                 ' Events start at record 1, so record 44 holds the last of the 44 events.
                 Dim Last = ReadRecord(Main, 44)
                 ' Byte 2 holds the year in the same hex-written form that the collection test
                 ' sorts on, so &H39 is one of the 2039 events that sort last.
                 Assert.Equal(&H39, Last(2))
                 Assert.Equal(2, Last(0))

                 ' The file is reloaded in another screen, frmIxbelioIIB. This shows that the file
                 ' written by frmIxbelioII is read by it.
                 F.Close()
                 Dim G = Open(Of frmIxbelioIIB)(Main)
                 G.OpenFileDialog1.FileName = File
                 Dialogs(Accept)
                 Click(G.btnTimerLoad)
                 ' The reloaded rows must match the saved ones in both text and order.
                 Assert.Equal(Saved, Rows(G.lstTimerEvent))
                 IO.File.Delete(File)
             End Sub)
    End Sub

    <Fact>
    Public Sub FusionEventIsEditedThroughTheEditDialog()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmIxbelioIIB_Fusion)(Main)
                 Click(F.btnAddEvent)
                 Dialogs(Sub(D)
                             Dim E = CType(D, frmIxbelioIIB_fusion_EDIT_EVENT)
                             E.txtEventDescription.Text = "Pump"
                             E.chkEventActive.Checked = True
                             E.cmbEvent.SelectedIndex = 1
                             ' Event index 1 must enable all three time boxes before any of them
                             ' can be set.
                             Assert.True(E.cmbHour.Enabled And E.cmbMinute.Enabled And E.cmbSecond.Enabled)
                             ' The indices 7, 30 and 15 reach the controller as &H7, &H30 and
                             ' &H15. Each decimal value is written out in hex digits.
                             E.cmbHour.SelectedIndex = 7 : E.cmbMinute.SelectedIndex = 30 : E.cmbSecond.SelectedIndex = 15
                             Click(E.OK)
                         End Sub)
                 Click(F.btnEditEvent)
                 Assert.Equal("* 0001 Pump", F.lstTimerEvent.Items(0).Text)
                 Assert.Equal("This Event is Active", F.Active.Text)

                 ' Saved to a file named in the save dialog and to the controller (record 1), then
                 ' read back from the file into an emptied list.
                 Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".rte")
                 ' Three dialogs follow the save click: a Yes, the file dialog whose name box gets
                 ' the path before Save is pressed, and a final Yes.
                 Dialogs(Yes, Sub(D)
                                  ' The exact type check skips classes derived from ComboBox.
                                  ' DropDown is the style with an editable text box, which holds
                                  ' the file name here.
                                  Controls(D).OfType(Of ComboBox).First(Function(C) C.GetType Is GetType(ComboBox) AndAlso C.DropDownStyle = ComboBoxStyle.DropDown).Text = File
                                  Accept(D)
                              End Sub, Yes)
                 Click(F.btnTimerSave)
                 ' Record 1 is the first event, because record 0 holds the count.
                 Dim Sent = ReadRecord(Main, 1)
                 Assert.Equal({&HE1, &H7, &H30, &H15}, {Sent(0), Sent(6), Sent(7), Sent(8)})
                 Dialogs(Yes)
                 ' The list is emptied, with Yes confirming, so that the edit below can only show
                 ' what the import brought back.
                 Click(F.btnClearEvents)
                 Dialogs(Accept)
                 Click(F.btnTimerImport)
                 ' The file is deleted once imported. Everything checked afterwards comes from the
                 ' list.
                 IO.File.Delete(File)
                 Dim Shown As String = ""
                 ' This step only reads the fields and closes the dialog without OK, so the event
                 ' stays as imported.
                 Dialogs(Sub(D)
                             Dim E = CType(D, frmIxbelioIIB_fusion_EDIT_EVENT)
                             Shown = String.Join(",", E.txtEventDescription.Text, E.chkHour.Checked, E.chkMinute.Checked, E.chkSecond.Checked, E.cmbHour.SelectedIndex, E.cmbMinute.SelectedIndex, E.cmbSecond.SelectedIndex)
                             D.Close()
                         End Sub)
                 Click(F.btnEditEvent)
                 ' After the round trip, the hour, minute and second boxes are checked again and
                 ' hold 7, 30 and 15.
                 Assert.Equal("Pump,True,True,True,7,30,15", Shown)
             End Sub)
    End Sub

    <Fact>
    Public Sub ReactorEventTurnedIntoARelayEventIsKept()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmIxbelioIIB_Fusion)(Main)
                 Click(F.btnAddEvent)
                 Dim Failure As Exception = Nothing
                 ' The first pass adds the row with event index 12. The second pass edits the same
                 ' row to index 1, which is the change the test name describes.
                 For Each NewEvent As Integer In {12, 1}
                     Dialogs(Sub(D)
                                 Dim E = CType(D, frmIxbelioIIB_fusion_EDIT_EVENT)
                                 E.txtEventDescription.Text = "Pump"
                                 E.chkEventActive.Checked = True
                                 E.cmbEvent.SelectedIndex = NewEvent
                                 ' An exception thrown here, inside the dialog's modal loop, would
                                 ' not reach the test. It is stored instead, and the dialog is
                                 ' closed so that ShowDialog returns.
                                 Try
                                     Click(E.OK)
                                 Catch ex As Exception
                                     Failure = ex
                                     D.Close()
                                 End Try
                             End Sub)
                     ' Row 0 is selected so the edit acts on the event created in the first pass.
                     F.lstTimerEvent.Items(0).Selected = True
                     Click(F.btnEditEvent)
                 Next
                 ' The stored failure is rethrown only after both passes, once no dialog is open
                 ' any more.
                 If Failure IsNot Nothing Then Throw Failure
                 Assert.Equal("* 0001 Pump", F.lstTimerEvent.Items(0).Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub EditTimeShowsTheChipWeekdayOnAMondayFirstLocale()
        OnUI(Sub()
                 ' en-GB is a culture whose weeks start on Monday. It is set on the UI thread that
                 ' the dialog runs on.
                 Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                 Dim Main = Connect()
                 Dim F = Open(Of frmIxbelioIIB_Fusion)(Main)
                 Dim Shown As String = ""
                 Dialogs(Sub(D)
                             Dim T = CType(D, frmIxbelioIIB_Fusion_EDIT_TIME)
                             ' Tuesday 6 May 2031.
                             T.txtYear.Text = "2031" : T.cmbSetTimeMonth.SelectedIndex = 4 : T.txtDay.Text = "6"
                             T.cmbSetTimeWeekDay.SelectedIndex = 2 : T.txtHour.Text = "7" : T.txtMinute.Text = "8" : T.txtSecond.Text = "9"
                             Click(T.btnSetTime)
                             ' The labels fill in only after the controller replies, so the
                             ' weekday is read once the year label shows 2031.
                             WaitFor(Function() T.lbSetTimeYear.Text = "2031")
                             Shown = T.lbSetTimeDayOfWeek.Text
                             D.Close()
                         End Sub)
                 Click(F.SetTime)
                 ' AbbreviatedDayNames is indexed by DayOfWeek, with Sunday as 0 whatever the
                 ' culture. Tuesday therefore selects the third name of en-GB, "Tue".
                 Assert.Equal(Globalization.CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames(DayOfWeek.Tuesday), Shown)
             End Sub)
    End Sub

    <Fact>
    Public Sub ClockIsSetAndReadBack()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmIxbelioII)(Main)
                 F.txtYear.Text = "2031" : F.cmbSetTimeMonth.SelectedIndex = 4 : F.txtDay.Text = "6"
                 F.cmbSetTimeWeekDay.SelectedIndex = 2 : F.txtHour.Text = "7" : F.txtMinute.Text = "8" : F.txtSecond.Text = "9"
                 Click(F.btnSetTime)
                 ' The read-back labels update after the reply arrives. The loop pumps messages
                 ' with 20 ms pauses for up to 3 s, and the asserts then report whatever the
                 ' labels hold.
                 Dim Until = Now.AddSeconds(3)
                 While F.lbSetTimeYear.Text <> "2031" AndAlso Now < Until
                     Application.DoEvents()
                     Threading.Thread.Sleep(20)
                 End While
                 Assert.Equal("2031", F.lbSetTimeYear.Text)
                 Assert.Equal("6", F.lbSetTimeDayOfMonth.Text)
                 Assert.Equal("7", F.lbSetTimeHour.Text)
                 ' Month index 4 is 0-based, so it is May, the fifth month; the label shows the
                 ' abbreviated name.
                 Assert.Equal(MonthName(5, True), F.lbSetTimeMonth.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CompensationAndMidnightBufferAreStoredAndReadBack()
        OnUI(Sub()
                 Dim Main = Connect()
                 Dim F = Open(Of frmIxbelioII)(Main)
                 Dialogs(Sub(D)
                             Dim C = CType(D, frmCompensation)
                             C.CheckBoxMon.Checked = True
                             C.HScrollBarTimeCompensation.Value = 20
                             Click(C.btnOK)
                         End Sub)
                 ' This click stores the settings through btnOK. The second click below opens the
                 ' dialog again and only reads what it shows.
                 Click(F.btnTimeCompensation)
                 Dim Shown As String = "", Monday As Boolean
                 Dialogs(Sub(D)
                             Dim C = CType(D, frmCompensation)
                             Shown = C.lbTimeCompensation.Text : Monday = C.CheckBoxMon.Checked
                             D.Close()
                         End Sub)
                 Click(F.btnTimeCompensation)
                 ' The scroll value 20 comes back as the label text " +5 Sec".
                 Assert.Equal(" +5 Sec", Shown)
                 Assert.True(Monday)

                 Dialogs(Sub(D)
                             Dim M = CType(D, frmMidnightBuffer)
                             M.CheckBoxR3.Checked = True
                             Click(M.btnOK)
                         End Sub)
                 Click(F.btnMidnightBackupBuffer)
                 Dim R3 As Boolean
                 Dialogs(Sub(D)
                             R3 = CType(D, frmMidnightBuffer).CheckBoxR3.Checked
                             D.Close()
                         End Sub)
                 Click(F.btnMidnightBackupBuffer)
                 Assert.True(R3)

                 ' A controller that does not answer: the holiday flag is unknown, and the box stays clear.
                 Dim G = Open(Of frmIxbelioIIB)(Main)
                 ' Port 0 gets a free port. The listener accepts no connection and never sends, so
                 ' every read by this screen waits until it times out.
                 Dim Silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
                 Silent.Start()
                 ' Only G's component is replaced, so Main and the other screens keep their own
                 ' connection.
                 G.NCDComponent1 = New NCD.NCDComponent
                 G.NCDComponent1.OpenTcp("127.0.0.1", CType(Silent.LocalEndpoint, Net.IPEndPoint).Port)
                 ' Holiday starts as True, so the assert fails unless the Shown handler ran and
                 ' found the box clear.
                 Dim Holiday As Boolean = True
                 Dim Watch = CloseMessageBoxes(Sub() Return)
                 ' The dialog's Load waits on the replies, so the box is read once the dialog shows.
                 Dim Look As EventHandler = Nothing
                 ' Look polls on each idle event until the dialog exists. It then unhooks itself
                 ' and waits for Shown, because the box is final only after Load has finished
                 ' waiting.
                 Look = Sub()
                            Dim B = Application.OpenForms.OfType(Of frmMidnightBufferB).FirstOrDefault
                            If B Is Nothing Then Return
                            RemoveHandler Application.Idle, Look
                            AddHandler B.Shown, Sub()
                                                    Holiday = B.Holiday.Checked
                                                    B.Close()
                                                End Sub
                        End Sub
                 AddHandler Application.Idle, Look
                 Click(G.btnMidnightBackupBuffer)
                 Watch.Dispose()
                 ' The listener is stopped only after the dialog has closed, so the screen sees no
                 ' reply for its whole Load.
                 Silent.Stop()
                 Assert.False(Holiday)
             End Sub)
    End Sub

    <Fact>
    Public Sub LostKeysFillsTheKeyFields()
        OnUI(Sub()
                 Dim Main = Connect()
                 ' Configuration mode for a minute, then a private and a public key stored.
                 For Each Command As Byte() In {New Byte() {254, 33, 140, 86, 60}, New Byte() {70, 85, 240, 12, 111, 3, 1, 2, 3, 4, 5, 6, 7, 8, 36}, New Byte() {70, 85, 240, 12, 111, 2, 11, 12, 13, 14, 15, 16, 17, 18, 116}}
                     ' Each command's one-byte reply is read at once. Otherwise it would stay
                     ' buffered and be taken as the answer to a later command.
                     NCDLib.WriteBytesAPI(Main.NcdComponent1, True, Command)
                     NCDLib.ReadByteAPI(Main.NcdComponent1, True)
                 Next
                 Dim Keys As String() = Nothing, Failure As Exception = Nothing
                 Dialogs(Sub(D)
                             Dim C = CType(D, frmDeviceSecurityConfiguration)
                             ' Exceptions are caught here, inside the modal loop, and the dialog
                             ' is always closed so that the outer Click returns and the failure
                             ' can be rethrown.
                             Try
                                 Click(C.btnLostKeys)
                                 Keys = {C.PriKey1.Text, C.PriKey8.Text, C.PubKey1.Text, C.PubKey8.Text, C.AuKey8.Text}
                             Catch ex As Exception
                                 Failure = ex
                             End Try
                             D.Close()
                         End Sub)
                 Click(Open(Of frmDeviceSecurity)(Main).BtnSetupSecurity)
                 If Failure IsNot Nothing Then Throw Failure
                 ' Key fields 1 and 8 show the first and last of the eight key bytes sent: 1 and 8
                 ' for the private key, 11 and 18 for the public key. AuKey8 shows 0.
                 Assert.Equal({"1", "8", "11", "18", "0"}, Keys)
             End Sub)
    End Sub

    <Fact>
    Public Sub EventCollectionStoresCopiesSortsAndRoundTripsAFile()
        Dim Events As New FrameDataCollection
        Dim E As New FrameData
        E.Init()
        For Each Year As Byte In {&H30, &H12, &H21}
            E.Frame(2) = Year
            E.Description = "Y" & Year.ToString("X2")
            ' The same FrameData is changed and inserted at 0 three times, giving Y21, Y12, Y30.
            ' GetFrame(2) can read "Y30" below only if each Insert keeps its own copy.
            Events.Insert(0, E)
        Next
        ' Frame 2 is appended as index 3. Renaming that copy must leave frame 2 unchanged.
        Events.AddFrame(Events.GetFrame(2))
        Events.GetFrame(3).Description = "copy"
        Assert.Equal("Y30", Events.GetFrame(2).Description)
        ' Sorting by Frame(2) gives &H12, &H21, &H30, &H30, with the copy after the frame it was
        ' taken from.
        Events.Sort()
        Assert.Equal({"Y12", "Y21", "Y30", "copy"}, Events.frames.Select(Function(X) X.Description))
        Dim File As String = IO.Path.GetTempFileName()
        Events.Save(File)
        Dim Loaded As New FrameDataCollection
        Loaded.Load(File)
        ' Loading a missing file must neither throw nor change the list, so the count stays at the
        ' four frames from the first load.
        Loaded.Load(File & ".missing")
        IO.File.Delete(File)
        Assert.Equal(4, Loaded.Count)
        Assert.Equal(&H21, Loaded.GetFrame(1).Frame(2))
        Assert.Equal("copy", Loaded.GetFrame(3).Description)
    End Sub

    ''' <summary>
    ''' The record index is sent low byte first: 44 is sent as 44, 0, and 300 as 44, 1. The 17-byte
    ''' reply is taken as the record.
    ''' </summary>
    Private Shared Function ReadRecord(Main As frmBASE, Index As Integer) As Byte()
        NCDLib.WriteBytesAPI(Main.NCDComponent1, True, New Byte() {0, 3, CByte(Index And 255), CByte(Index >> 8)})
        Return NCDLib.ReadBytesAPI(Main.NCDComponent1, True, 17)
    End Function

End Class
