' Lets the user map sixteen data-source slots to local or remote sensor readings and previews the
' push-notification packet that the chosen options would produce. On load, LoadMap fills every
' slot's source selector from a flag block. Each slot's ten-byte record, stored at 298 + 32 ×
' slot, is then turned into text by ReactorV2.CommandToText. PopulateDataSource rebuilds the
' slot's list from capability bytes, and the entry with that exact text is selected. Once every
' slot is set, LoadPushSettings restores the header bytes and option check boxes. Timer1 then
' polls sixteen 16-bit values and four relay banks on each tick and rebuilds the byte-by-byte
' packet sample. Closing the form writes the header bytes, option bits and packet length back to
' block 2680 with an 8-bit checksum.
Imports NCD
Imports ConfigurationUtility
Imports System.ComponentModel
Imports System.Text

Public Class frmSensorNode 'Push Notification Setup
#Region ":: Declaration"

    Public NCDComponent1 As NCDComponent
    ''' <summary>
    ''' Taken from frmBASE.APISupport when the form object is built, so a later change to that
    ''' setting does not reach a form that is already open. GetByte, GetWord, GetEE, Confirm and the
    ''' four relay polls pass it through. The block reads and writes, the sixteen-value sensor poll
    ''' and LoadDeviceID pass True instead, whatever this holds.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public EvaluationParametersButton As Integer
    ''' <summary>
    ''' Several methods declare a local array or Integer named B, which hides this field inside
    ''' those methods, so code there never reads or writes it.
    ''' </summary>
    Public B(12) As Byte
    Public ExtractionMethod As Integer
    Dim SetupEvaluation As New ArrayList
    ''' <summary>
    ''' Sixteen display controls, one per 16-bit value read on each tick. Each control's text holds
    ''' the last value shown, and the next tick compares against it to choose the highlight colour.
    ''' </summary>
    Dim SensorSummary As New ArrayList
    ''' <summary>
    ''' One data-source combo box per slot, indexed 0 to 15 in step with LocalRemoteArray. The
    ''' ArrayList holds Object, so members such as SelectedIndex or Items are resolved at run time,
    ''' and a misspelt member fails only when that line runs.
    ''' </summary>
    Dim DataSources As New ArrayList
    ''' <summary>
    ''' True until Load has restored every slot. LocalRemote and SensorCell return at once while it
    ''' is set, so selector changes made by Load itself do not clear and refill the lists it is
    ''' restoring.
    ''' </summary>
    Dim LoadingForm As Boolean = True
    ''' <summary>
    ''' Source selector per slot. Entry 0 is always "Read Local Sensor", because LoadMap adds it
    ''' first. Later entries are "Remote Device N" for each flagged device, so an entry's position
    ''' does not equal N, and code matches these entries by their text.
    ''' </summary>
    Dim LocalRemoteArray As New ArrayList
    Dim SensorCellArray As New ArrayList
    ''' <summary>
    ''' Written by both Timer1_Tick and StorePushSettings. Only the value that StorePushSettings
    ''' computes from the check boxes reaches the device, as data byte 6 of block 2680.
    ''' </summary>
    Public PacketSize As Integer = 0
    Dim PuaseUpdateFalg As Boolean
#End Region

#Region ":: Functions"

    ''' <summary>
    ''' Reads one byte through ReadByteAPI with the form's API flag. Because a fault becomes 0,
    ''' callers cannot tell a fault from a genuine zero reading. With no As clause, the result is
    ''' returned as Object.
    ''' </summary>
    Public Function GetByte()
        Dim B As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        If B < 0 Then B = 0 'Fault Condition Returns -1, we just read 0
        Return B
    End Function

    ''' <summary>
    ''' Reads two bytes and joins them high byte first: bytes 1 and 44 give 1 × 256 + 44 = 300. When
    ''' ReadBytesAPI returns Nothing, neither byte is used and the result is 0.
    ''' </summary>
    Public Function GetWord()
        Dim B As Integer
        Dim B1 As Integer
        Dim B2 As Integer
        Dim B3() As Byte

        B3 = ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        B = 0
        If IsNothing(B3) = False Then
            B2 = B3(0)
            B1 = B3(1)
            B = B2 * 256 + B1
        End If
        If B < 0 Then B = 0 'Fault Condition Returns -1, we just read 0
        Return B
    End Function

    ''' <summary>
    ''' Joins two byte values already in hand, high byte first, the same way GetWord does. Example:
    ''' MSB 3 and LSB 232 give 768 + 232 = 1000, and the largest pair, 255 and 255, gives 65535. The
    ''' parameters have no declared type, so the arithmetic runs on Object values at run time.
    ''' </summary>
    Public Function ConvertWord(ByVal MSB, ByVal LSB)
        Return (MSB * 256) + LSB
    End Function

#End Region

    ''' <summary>
    ''' Every close writes the current header values, option bits and the PacketSize for those bits
    ''' to block 2680, whether or not anything was changed. The timer is stopped first, so no further
    ''' tick polls the device after the store.
    ''' </summary>
    Private Sub frmDataCollector_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' CancelAsync only requests cancellation and returns at once; it does not wait for the
        ' worker to stop.
        BackgroundWorker1.CancelAsync()
        Timer1.Enabled = False
        ' StorePushSettings reads the header controls and check boxes, and they are still alive
        ' during FormClosing. The result of its write is not checked, so the form closes whether
        ' or not the device took the block.
        StorePushSettings()
    End Sub

    ''' <summary>
    ''' Runs with the form disabled and the progress bar stepping through slots 0 to 15. LoadMap
    ''' must run before the loop, because the loop selects "Remote Device N" entries by text and
    ''' those entries exist only after LoadMap has added them. LocalRemoteArray and DataSources must
    ''' hold sixteen entries by then. A failed slot does not stop the loop: its number is collected,
    ''' and one message lists all failed slots at the end.
    ''' </summary>
    Private Sub frmDataCollector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Block As Integer
        Dim Data(15) As Byte
        Dim Value As String = ""
        Dim IgnoreAllRemaining As Boolean = False
        Dim ComboBoxesFailingToSetup As String = ""
        ProgressBar1.Visible = True
        Me.Enabled = False 'Just In case they try to Tinker
        If UsingAPI = True Then Text = Text + " (API Mode)"
        AddRows()
        LoadMap()
        For i = 0 To 15
            ProgressBar1.Value = i
            ' Slot records are 32 bytes apart starting at 298: slot 0 is at 298, slot 1 at 330 and
            ' slot 15 at 298 + 480 = 778. Only the first ten bytes of each record are read.
            Block = 298 + (32 * i)
            Data = ReadExtendedEEPROMonCPU(NCDComponent1, Block, 10)
            ' A failed read becomes ten zero bytes. Byte 1 is then 0, so the slot takes the local
            ' path below, with every argument to CommandToText being 0.
            If Data Is Nothing Then Data = New Byte(9) {}
            ' Byte 1 equal to 15 marks a remote record, and byte 2 then picks the device. A local
            ' record passes all ten bytes to CommandToText unchanged. A remote record passes byte
            ' 0 minus 2, then bytes 3 to 9 in the places of bytes 1 to 7, then two zeros.
            If Data(1) <> 15 Then
                ' Entry 0 is "Read Local Sensor", added first by LoadMap, so this makes
                ' PopulateDataSource build the slot's list from the local capability bytes.
                LocalRemoteArray(i).selectedIndex = 0
                ' Value is matched against the list entries by exact text further down. Any entry
                ' added in PopulateEachDropMenu can be restored from a stored record only if it
                ' reads exactly as CommandToText produces it.
                Value = ReactorV2.CommandToText(Data(0), Data(1), Data(2), Data(3), Data(4), Data(5), Data(6), Data(7), Data(8), Data(9))
            Else
                ' Device numbers above 15 match no case and leave the source selection as it was.
                ' An exception anywhere in this block shows the message and leaves Value empty.
                Try
                    ' SelectedItem selects by text, so the wanted remote entry has to be one that
                    ' LoadMap added for a device flagged in block 2032. The entry's position in
                    ' the selector depends on which devices are flagged.
                    Select Case Data(2)
                        Case 0
                            LocalRemoteArray(i).selectedItem = "Remote Device 0"
                        Case 1
                            LocalRemoteArray(i).selectedItem = "Remote Device 1"
                        Case 2
                            LocalRemoteArray(i).selectedItem = "Remote Device 2"
                        Case 3
                            LocalRemoteArray(i).selectedItem = "Remote Device 3"
                        Case 4
                            LocalRemoteArray(i).selectedItem = "Remote Device 4"
                        Case 5
                            LocalRemoteArray(i).selectedItem = "Remote Device 5"
                        Case 6
                            LocalRemoteArray(i).selectedItem = "Remote Device 6"
                        Case 7
                            LocalRemoteArray(i).selectedItem = "Remote Device 7"
                        Case 8
                            LocalRemoteArray(i).selectedItem = "Remote Device 8"
                        Case 9
                            LocalRemoteArray(i).selectedItem = "Remote Device 9"
                        Case 10
                            LocalRemoteArray(i).selectedItem = "Remote Device 10"
                        Case 11
                            LocalRemoteArray(i).selectedItem = "Remote Device 11"
                        Case 12
                            LocalRemoteArray(i).selectedItem = "Remote Device 12"
                        Case 13
                            LocalRemoteArray(i).selectedItem = "Remote Device 13"
                        Case 14
                            LocalRemoteArray(i).selectedItem = "Remote Device 14"
                        Case 15
                            LocalRemoteArray(i).selectedItem = "Remote Device 15"
                    End Select
                    ' Example: the record 7, 15, 3, 20, 21, 22, 23, 24, 25, 26 selects Remote
                    ' Device 3 and is described from 5, 20, 21, 22, 23, 24, 25, 26, 0, 0.
                    Value = ReactorV2.CommandToText(Data(0) - 2, Data(3), Data(4), Data(5), Data(6), Data(7), Data(8), Data(9), 0, 0)
                Catch
                    Value = ""
                    ' The message is shown once for each remote slot that throws, so several
                    ' failing slots produce several message boxes during one load.
                    MsgBox("Remote Device is No-Longer Available.  You will need to reconfigure Remote data sources.")
                End Try
            End If
            ' The list is rebuilt only after the source selector has been set, because
            ' PopulateDataSource reads the selector to choose between the local capability bytes
            ' and the chosen remote device's bytes.
            PopulateDataSource(i)
            Try
                ' The stored text is matched against whatever list the current capabilities
                ' produce. The list was just cleared and refilled, so a source that is no longer
                ' offered leaves SelectedIndex at -1, and the next lines treat that as a failure.
                DataSources(i).SelectedItem = Value
                ' The list names the current sensor type (EEPROM 238) after the channel; the record does not.
                If DataSources(i).SelectedIndex < 0 And Value.StartsWith("Current Monitoring") Then DataSources(i).SelectedIndex = DataSources(i).FindString(Value.Substring(0, 39))
                ' Throwing here sends a no-match through the same Catch as a real error, so every
                ' slot left unselected is reported and reset the same way.
                If DataSources(i).SelectedIndex < 0 Then Throw New ArgumentException(Value)
            Catch ex As Exception
                ' Slot numbers in the message are 1-based. Failures at loop indexes 2 and 6 build
                ' the text "3 7 ", which sits before "are not available" in the message below.
                ComboBoxesFailingToSetup = ComboBoxesFailingToSetup + (i + 1).ToString + " "
                IgnoreAllRemaining = True
                ' The slot falls back to entry 0, "No Data Source Defined". A list left empty by
                ' an all-255 device keeps no selection, since index 0 does not exist.
                If DataSources(i).Items.Count > 0 Then DataSources(i).SelectedIndex = 0
            End Try
        Next
        If IgnoreAllRemaining = True Then
            MsgBox("Data Sources " + ComboBoxesFailingToSetup + "are not available on the controller you are using.  These data sources have been disabled.")
        End If
        ' Cleared only after every slot has been restored, so any selector change events raised
        ' during the loop are ignored by LocalRemote rather than resetting the slot lists.
        LoadingForm = False
        ' Polling is enabled before the stored packet options are read. LoadPushSettings then sets
        ' the header values and check boxes that later ticks preview.
        Timer1.Enabled = True
        Me.Enabled = True
        LoadPushSettings()
        ProgressBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Hands the address to Process.Start and swallows any exception, so a failure to open it shows
    ''' nothing to the user.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LinkTo("http://docs.example/QSG/AD8_Quick_Start_Guide.pdf")
    End Sub

    Function DataSourceSelection(ByVal Index As Integer)
        Dim Selection As Integer = 0
        Dim i = Index
        Return Selection
    End Function

    Function DataSourceDescription(ByVal Index As Integer)
        Dim Description As String = ""
        Dim i = Index
        Return Description
    End Function

    ''' <summary>
    ''' Each tick reads sixteen 16-bit values into SensorSummary, polls four relay banks, and then
    ''' rebuilds the packet sample from the check boxes and header controls. If the 32-byte read
    ''' returns Nothing, the tick does nothing more. If any relay poll faults, the tick ends before
    ''' the sample is rebuilt, so PacketSample keeps its previous text.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Bank(1) As Byte
        ' The two-byte request 233, 100 is sent and its reply read with the API flag forced to
        ' True. The reply is expected to be 32 bytes, two per value, high byte first.
        Bank(0) = 233
        Bank(1) = 100
        WriteBytesAPI(NCDComponent1, True, Bank)

        Dim B() As Byte
        Dim iCount As Integer
        Dim rSensor As Integer
        Dim lSensor As Integer
        Dim iSensor As Integer

        B = ReadBytesAPI(NCDComponent1, True, 32)
        If IsNothing(B) = False Then
            iCount = 0
            ' i walks 0, 2, ... 30 while iCount walks 0 to 15, so bytes i and i + 1 form value
            ' iCount. For example, bytes 4 and 5 holding 2 and 16 give value 2 = 2 × 256 + 16 =
            ' 528.
            For i = 0 To 31 Step 2
                rSensor = B(i)
                lSensor = B(i + 1)
                iSensor = ConvertWord(rSensor, lSensor)
                ' A cell turns yellow on the tick its value changes and back to white on the next
                ' tick that reads the same number. On the first tick after load, every cell whose
                ' text differs from the reading turns yellow.
                If iSensor.ToString <> (SensorSummary(iCount).text) Then
                    SensorSummary(iCount).BackColor = System.Drawing.Color.Yellow
                    SensorSummary(iCount).text = iSensor.ToString
                Else
                    SensorSummary(iCount).BackColor = System.Drawing.Color.White
                End If
                iCount += 1
            Next

            ' The four polls run strictly in order, and each one-byte reply is read before the
            ' next command is sent. B1 to B4 here are Integers that hold those replies, separate
            ' from the byte array B above.
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, 1, 1}) 'Force Relay Bank 1 Poll
            Dim B1 As Integer = ReadByteAPI(NCDComponent1, UsingAPI) 'Returns -1 for fault
            ' A fault ends the tick here. Label5, PacketSample and PacketSize keep whatever the
            ' last complete tick left in them.
            If B1 = -1 Then Exit Sub

            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, 2, 1}) 'Force Relay Bank 2 Poll
            Dim B2 As Integer = ReadByteAPI(NCDComponent1, UsingAPI) 'Returns -1 for fault
            If B2 = -1 Then Exit Sub

            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, 3, 1}) 'Force Relay Bank 3 Poll
            Dim B3 As Integer = ReadByteAPI(NCDComponent1, UsingAPI) 'Returns -1 for fault
            If B3 = -1 Then Exit Sub

            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, 4, 1}) 'Force Relay Bank 4 Poll
            Dim B4 As Integer = ReadByteAPI(NCDComponent1, UsingAPI) 'Returns -1 for fault
            If B4 = -1 Then Exit Sub

            ' ByteCounter starts at 1 and goes up after each of the three fixed bytes, so the
            ' first optional byte is numbered 4. PacketByteSum collects every listed value for the
            ' final checksum line.
            Dim ByteCounter As Integer = 1 'How Many Bytes Will Be Sent
            Dim PacketByteSum As Integer = 0
            Dim DataSet As Integer = 0
            Dim DataLength As Integer = 0

            Dim MyText As New StringBuilder

            ' These six option weights are the same bits that StorePushSettings writes to slot 5
            ' and LoadPushSettings tests, and StorePushSettings adds up the same lengths for slot
            ' 6, so a change to one table must be made in all three.
            ' DataLength counts two bytes per sensor: sensors 1-2 and 3-4 add 4 each, sensors 5-8
            ' add 8, and sensors 9-16 add 16. Example: header plus relay status gives DataSet 1 +
            ' 32 = 33 and DataLength 4 + 4 = 8. All six together give 63 and 40.
            If IncludeHeader.Checked = True Then DataSet = DataSet + 1 : DataLength = DataLength + 4 'Option 1
            If IncludeSensor1.Checked = True Then DataSet = DataSet + 2 : DataLength = DataLength + 4 'Option 2
            If IncludeSensor2.Checked = True Then DataSet = DataSet + 4 : DataLength = DataLength + 4 'Option 4
            If IncludeSensor3.Checked = True Then DataSet = DataSet + 8 : DataLength = DataLength + 8 'Option 8
            If IncludeSensor4.Checked = True Then DataSet = DataSet + 16 : DataLength = DataLength + 16 'Option 16
            If IncludeRelayStatus.Checked = True Then DataSet = DataSet + 32 : DataLength = DataLength + 4 'Option 32
            ' Label5 shows the option sum even when it is 0 and the sample is replaced by the
            ' disabled text below.
            Label5.Text = "Data Set = " + DataSet.ToString

            ' With no option checked, the sample shows only the disabled text and PacketSize keeps
            ' its previous value.
            If DataSet = 0 Then
                PacketSample.Text = "Push Notifications Disabled."
                Exit Sub
            End If

            ' Byte 1 is always 180, and it is counted into the checksum like every other listed
            ' byte.
            MyText.AppendLine("Byte 1        180   Packet Header Byte")
            ByteCounter += 1
            PacketByteSum += 180

            ' Bytes 2 and 3 repeat the option sum and length computed above. For header plus relay
            ' status they read 33 and 8, followed by eight optional bytes and the checksum.
            MyText.AppendLine("Byte 2        " + Eq(DataSet) + "   Data Set (Changes Depending on Data Included in Packet)")
            ByteCounter += 1
            PacketByteSum += DataSet

            MyText.AppendLine("Byte 3        " + Eq(DataLength) + "   Number of Data Bytes to Expect (Not Including Checksum)")
            ByteCounter += 1
            PacketByteSum += DataLength
            ' PacketSize follows DataLength only on ticks that get this far. A failed relay poll,
            ' or a DataSet of 0, returns earlier and leaves the previous value in place;
            ' StorePushSettings computes its own from the check boxes before writing slot 6.
            PacketSize = DataLength

            ' The sample line shows each header control's Value, but the sum adds that control's
            ' Text parsed with Val. The two agree while the text shows the value as plain digits.
            If IncludeHeader.Checked = True Then
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(PubMem1.Value) + "   Custom Header Byte 1")
                ByteCounter += 1
                PacketByteSum += Val(PubMem1.Text)
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(PubMem2.Value) + "   Custom Header Byte 2")
                ByteCounter += 1
                PacketByteSum += Val(PubMem2.Text)
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(PubMem3.Value) + "   Custom Header Byte 3")
                ByteCounter += 1
                PacketByteSum += Val(PubMem3.Text)
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(PubMem4.Value) + "   Custom Header Byte 4")
                ByteCounter += 1
                PacketByteSum += Val(PubMem4.Text)
            End If

            ' The relay bytes are the replies B1 to B4 from this tick's polls, so the sample shows
            ' the live relay state each time.
            If IncludeRelayStatus.Checked = True Then
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(B1) + "   Actual State of Relay Bank 1")
                ByteCounter += 1
                PacketByteSum += B1
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(B2) + "   Actual State of Relay Bank 2")
                ByteCounter += 1
                PacketByteSum += B2
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(B3) + "   Actual State of Relay Bank 3")
                ByteCounter += 1
                PacketByteSum += B3
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(B4) + "   Actual State of Relay Bank 4")
                ByteCounter += 1
                PacketByteSum += B4
            End If

            ' Example with header and relay status checked, header bytes 10, 20, 30, 40 and relay
            ' replies 1, 0, 0, 0: 180 + 33 + 8 = 221, plus 100 and 1 gives 322, and 322 And 255 =
            ' 66. The last line therefore reads Byte 12 with value 66.
            MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq((PacketByteSum) And &HFF) + "   Checksum (8-Bit Sum of All Byte Values Listed Above)")
            PacketSample.Text = MyText.ToString
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' Adds to DataSources(Menu) the sources offered by a device whose capability bytes are A to E,
    ''' in a fixed group order: "No Data Source Defined" first, then groups switched on by single
    ''' bits. The caller clears the list first; this method only adds to it. D and E matter only in
    ''' the all-255 test. At most 263 entries can be built (1 + 16 + 16 + 8 + 8 + 8 + 2 + 8 + 4 + 96
    ''' + 96), well inside the 1001-slot Item array.
    ''' </summary>
    Sub PopulateEachDropMenu(ByVal Menu As Integer, ByVal A As Integer, ByVal B As Integer, ByVal C As Integer, ByVal D As Integer, ByVal E As Integer)
        ' When all five bytes are 255, nothing is added, not even entry 0, so the caller's list
        ' stays empty. Load then reports that slot, and LocalRemote's attempt to select index 0
        ' throws and is swallowed.
        If A = 255 And B = 255 And C = 255 And D = 255 And E = 255 Then Exit Sub
        Dim Item(1000) As String
        Dim Select1D As Integer
        Dim IgnoreSensors As Boolean = False
        Dim AllowSonar As Boolean = False

        ' Select1D always points at the last filled slot, so the final loop adds Item(0) through
        ' Item(Select1D) inclusive.
        Select1D = 0
        Item(Select1D) = "No Data Source Defined"

        'Port One 8-Bit Inputs
        If (A And &H2) = &H2 Then
            ' Bit 0x02 of A adds sixteen port 1 entries: inputs 1 to 8 at 8 bits, then the same
            ' eight inputs at 10 bits. Bit 0x02 of C adds the port 2 set below in the same shape.
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 1 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 2 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 3 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 4 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 5 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 6 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 7 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 8 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 1 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 2 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 3 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 4 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 5 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 6 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 7 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 8 (10-Bit)"
        End If
        'Port Two 8-Bit Inputs
        If (C And &H2) = &H2 Then
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 1 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 2 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 3 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 4 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 5 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 6 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 7 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 8 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 1 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 2 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 3 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 4 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 5 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 6 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 7 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 8 (10-Bit)"
        End If

        'Port 1 Reactor Inputs
        If (A And &H4) = &H4 Then
            ' Bit 0x04 of A (port 1) and bit 0x04 of C (port 2) each add eight contact-closure
            ' bank entries, banks 1 to 8.
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 1"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 2"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 3"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 4"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 5"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 6"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 7"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 8"
        End If
        'Port 2 Reactor Inputs
        If (C And &H4) = &H4 Then
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 1"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 2"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 3"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 4"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 5"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 6"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 7"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 8"
        End If

        'The type of current sensor is read from the device so it can be shown with each channel
        If (A And &H80) = &H80 Then
            ' GetEE sends a device command, so every list built with this bit set costs one EEPROM
            ' read; Load can make up to sixteen. The result is turned to a string, converted to
            ' Byte and compared with "0" to "3". Any other value, or a fault that GetEE reports as
            ' 0, leaves the suffix empty.
            Dim CurrentSensorVal As Byte = GetEE(238).ToString
            Dim MyText As String = ""
            If CurrentSensorVal = "0" Then MyText = ""
            If CurrentSensorVal = "1" Then MyText = "ACS712ELCTR-05B 185mv per Amp"
            If CurrentSensorVal = "2" Then MyText = "ACS712ELCTR-20A 100mv per Amp"
            If CurrentSensorVal = "3" Then MyText = "ACS712ELCTR-30A 66mv per Amp"
            ' The number of channel entries comes from frmBASE.CMR_Channels for every list, local
            ' or remote, not from the capability bytes. A count above 8 still gives eight entries,
            ' and 0 or less gives none.
            If frmBASE.CMR_Channels >= 1 Then
                Select1D += 1
                ' Each entry keeps a space before the suffix, so with an empty suffix the text
                ' still ends in a space. Load relies on the first 39 characters of this text, up
                ' to and including that space, to find the entry.
                Item(Select1D) = "Current Monitoring RAW Value Channel 1 " + MyText
            End If
            If frmBASE.CMR_Channels >= 2 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 2 " + MyText
            End If
            If frmBASE.CMR_Channels >= 3 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 3 " + MyText
            End If
            If frmBASE.CMR_Channels >= 4 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 4 " + MyText
            End If
            If frmBASE.CMR_Channels >= 5 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 5 " + MyText
            End If
            If frmBASE.CMR_Channels >= 6 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 6 " + MyText
            End If

            If frmBASE.CMR_Channels >= 7 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 7 " + MyText
            End If

            If frmBASE.CMR_Channels >= 8 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 8 " + MyText
            End If
        End If

        ' Bits 0x10 and 0x20 of B each add one digital-input entry, for port 1 and port 2
        ' respectively.
        If ((B And &H10) = &H10) Then
            Select1D += 1
            Item(Select1D) = "AD8/UXP Port 1 8-Bit Digital Input (KeyFob)"
        End If
        If ((B And &H20) = &H20) Then
            Select1D += 1
            Item(Select1D) = "AD8/UXP Port 2 8-Bit Digital Input (KeyFob)"
        End If

        'Check for Sonar Sensors
        If (C And &H20) = &H20 Then IgnoreSensors = True
        'Check for Sonar extended Sensors
        If (C And &H40) = &H40 Then AllowSonar = True : IgnoreSensors = False

        'System should only allow one type of sensor to be assigned per bank
        If IgnoreSensors = True Then
            ' With bit 0x20 of C alone, only the four port 1 channels are offered. Bit 0x40 clears
            ' that flag and offers all eight channels over both ports, so C = 0x60 gives eight
            ' entries and C = 0x20 gives four.
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 1"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 2"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 3"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 4"
        ElseIf AllowSonar = True Then
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 1"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 2"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 3"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 4"
            Select1D += 1
            Item(Select1D) = "Sonar Port 2 Channel 1"
            Select1D += 1
            Item(Select1D) = "Sonar Port 2 Channel 2"
            Select1D += 1
            Item(Select1D) = "Sonar Port 2 Channel 3"
            Select1D += 1
            Item(Select1D) = "Sonar Port 2 Channel 4"
        End If

        ' Bit 0x01 of A adds the four relay bank entries. With A = 0x01 and B and C zero, these
        ' are the only entries after "No Data Source Defined".
        If ((A And &H1) = &H1) Then
            Select1D += 1
            Item(Select1D) = "Current State of Relay Bank 1"
            Select1D += 1
            Item(Select1D) = "Current State of Relay Bank 2"
            Select1D += 1
            Item(Select1D) = "Current State of Relay Bank 3"
            Select1D += 1
            Item(Select1D) = "Current State of Relay Bank 4"
        End If
        If ((A And &H10) = &H10) Then
            ' Bit 0x10 of A adds 96 port 1 entries: sixteen channels for each of devices 0, 1 and
            ' 2 at 8 bits, then the same 48 at 12 bits. Bit 0x10 of C adds the port 2 set below in
            ' the same order.
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 0"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 1"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 2"

            ' The 12-bit entries follow all three devices' 8-bit entries, so a 0-based position
            ' within the group is resolution × 48 + device × 16 + (channel − 1). For example,
            ' 12-bit channel 5 of device 1 sits at 48 + 16 + 4 = 68.
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 0"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 1"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 2"
        End If
        ' Port 2 gets the same 96 entries, laid out as for port 1, and they are placed after the
        ' port 1 group whenever both bits are set.
        If ((C And &H10) = &H10) Then

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 0"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 1"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 2"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 0"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 1"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 2"

        End If

        Dim i As Integer

        ' Entries are added in build order. With A = 0x01 and B and C zero, the list reads "No
        ' Data Source Defined" followed by the four relay banks, at indexes 0 to 4.
        For i = 0 To Select1D
            DataSources(Menu).Items.Add(Item(i))
        Next

    End Sub

    ''' <summary>
    ''' Builds the same list, with the same groups and order, as PopulateEachDropMenu. It reads
    ''' frmBASE.A to E directly, skips the all-255 test and builds only into a local array. With bit
    ''' 0x80 of A set, it still reads EEPROM 238 through GetEE.
    ''' </summary>
    Sub PopulateDropMenus()

        Dim Item(1000) As String
        Dim Select1D As Integer = 0
        Item(Select1D) = "No Data Source Defined"

        Dim A As Integer = frmBASE.A
        Dim B As Integer = frmBASE.B
        Dim C As Integer = frmBASE.C
        Dim D As Integer = frmBASE.D
        Dim E As Integer = frmBASE.E

        Dim IgnoreSensors As Boolean = False
        Dim AllowSonar As Boolean = False

        'Port One 8-Bit Inputs
        If (A And &H2) = &H2 Then
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 1 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 2 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 3 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 4 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 5 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 6 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 7 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 8 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 1 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 2 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 3 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 4 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 5 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 6 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 7 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 1 Input 8 (10-Bit)"
        End If
        'Port Two 8-Bit Inputs
        If (C And &H2) = &H2 Then
            ' Port 2 inputs, added in the same sixteen-entry shape as port 1 above and only when
            ' bit 0x02 of C is set.
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 1 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 2 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 3 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 4 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 5 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 6 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 7 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 8 (8-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 1 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 2 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 3 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 4 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 5 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 6 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 7 (10-Bit)"
            Select1D += 1
            Item(Select1D) = "AD8 Port 2 Input 8 (10-Bit)"
        End If

        'Port 1 Reactor Inputs
        If (A And &H4) = &H4 Then
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 1"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 2"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 3"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 4"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 5"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 6"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 7"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 1 Contact Closure Input Bank 8"
        End If
        'Port 2 Reactor Inputs
        If (C And &H4) = &H4 Then
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 1"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 2"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 3"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 4"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 5"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 6"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 7"
            Select1D += 1
            Item(Select1D) = "SCAN UXP Port 2 Contact Closure Input Bank 8"
        End If

        'The type of current sensor is read from the device so it can be shown with each channel
        If (A And &H80) = &H80 Then
            ' This reads EEPROM cell 238 the same way as PopulateEachDropMenu, so a fault here
            ' also shows Confirm's communications message.
            Dim CurrentSensorVal As Byte = GetEE(238).ToString
            Dim MyText As String = ""
            If CurrentSensorVal = "0" Then MyText = ""
            If CurrentSensorVal = "1" Then MyText = "ACS712ELCTR-05B 185mv per Amp"
            If CurrentSensorVal = "2" Then MyText = "ACS712ELCTR-20A 100mv per Amp"
            If CurrentSensorVal = "3" Then MyText = "ACS712ELCTR-30A 66mv per Amp"
            If frmBASE.CMR_Channels >= 1 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 1 " + MyText
            End If
            If frmBASE.CMR_Channels >= 2 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 2 " + MyText
            End If
            If frmBASE.CMR_Channels >= 3 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 3 " + MyText
            End If
            If frmBASE.CMR_Channels >= 4 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 4 " + MyText
            End If
            If frmBASE.CMR_Channels >= 5 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 5 " + MyText
            End If
            If frmBASE.CMR_Channels >= 6 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 6 " + MyText
            End If

            If frmBASE.CMR_Channels >= 7 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 7 " + MyText
            End If

            If frmBASE.CMR_Channels >= 8 Then
                Select1D += 1
                Item(Select1D) = "Current Monitoring RAW Value Channel 8 " + MyText
            End If
        End If

        If ((B And &H10) = &H10) Then
            Select1D += 1
            Item(Select1D) = "AD8/UXP Port 1 8-Bit Digital Input (KeyFob)"
        End If
        If ((B And &H20) = &H20) Then
            Select1D += 1
            Item(Select1D) = "AD8/UXP Port 2 8-Bit Digital Input (KeyFob)"
        End If

        'Check for Sonar Sensors
        If (C And &H20) = &H20 Then IgnoreSensors = True
        'Check for Sonar extended Sensors
        If (C And &H40) = &H40 Then AllowSonar = True : IgnoreSensors = False

        'System should only allow one type of sensor to be assigned per bank
        If IgnoreSensors = True Then
            ' Same rule as the per-slot builder: bit 0x20 of C alone gives four port 1 channels,
            ' and bit 0x40 gives all eight.
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 1"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 2"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 3"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 4"
        ElseIf AllowSonar = True Then
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 1"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 2"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 3"
            Select1D += 1
            Item(Select1D) = "Sonar Port 1 Channel 4"
            Select1D += 1
            Item(Select1D) = "Sonar Port 2 Channel 1"
            Select1D += 1
            Item(Select1D) = "Sonar Port 2 Channel 2"
            Select1D += 1
            Item(Select1D) = "Sonar Port 2 Channel 3"
            Select1D += 1
            Item(Select1D) = "Sonar Port 2 Channel 4"
        End If

        If ((A And &H1) = &H1) Then
            Select1D += 1
            Item(Select1D) = "Current State of Relay Bank 1"
            Select1D += 1
            Item(Select1D) = "Current State of Relay Bank 2"
            Select1D += 1
            Item(Select1D) = "Current State of Relay Bank 3"
            Select1D += 1
            Item(Select1D) = "Current State of Relay Bank 4"
        End If
        If ((A And &H10) = &H10) Then
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 0"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 1"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 2"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 0"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 1"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 2"
        End If
        If ((C And &H10) = &H10) Then

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 0"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 1"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 2"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 0"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 0"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 1"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 1"

            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 2"
            Select1D += 1
            Item(Select1D) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 2"

        End If

        Dim i As Integer

        For i = 0 To Select1D
        Next

    End Sub

    ''' <summary>
    ''' Sends the three-byte read request for one cell and returns the reply through Confirm. A
    ''' fault first shows Confirm's message and then returns 0, so callers see the same 0 for a
    ''' fault and for a stored zero. 238 is the only address read in this form.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)
        WriteBytesAPI(NCDComponent1, UsingAPI, {254, 53, Addr}) 'Read EEPROM Cell
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0 'A fault is returned as zero
    End Function

    ''' <summary>
    ''' Reads one byte with the form's API flag. A -1 from ReadByteAPI raises a modal message that
    ''' blocks until dismissed, and -1 is still returned, so repeated calls on a dead link show one
    ''' box each.
    ''' </summary>
    Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
        If CInt(Confirm) = -1 Then 'The caller still receives -1 so it can deal with the fault.
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
    End Function

    ''' <summary>
    ''' The sender's Tag holds the 1-based slot number, so Tag "3" means slot index 2. The slot's
    ''' list is rebuilt for the new source and reset to entry 0, "No Data Source Defined", so an
    ''' earlier choice is not kept across a source change.
    ''' </summary>
    Private Sub LocalRemote(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If LoadingForm Then Exit Sub 'Don't run this until the form is popluated
        Dim Element As Integer = Int(sender.tag) - 1
        Dim Selection As Integer = sender.SelectedIndex
        PopulateDataSource(Element)
        Try
            ' On an empty list, which an all-255 device produces, selecting index 0 throws. The
            ' empty Catch then leaves the slot with nothing selected.
            DataSources(Element).selectedindex = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Selector index 0 means local, and the list is built from frmBASE's capability bytes. Any
    ''' other selection is matched by its text to a device number 0 to 15, and bytes 0 to 4 from
    ''' LoadDeviceID for that device become A to E. A selection whose text matches no case, or no
    ''' selection at all, leaves the list empty after the Clear.
    ''' </summary>
    Sub PopulateDataSource(ByVal Element As Integer)
        DataSources(Element).Items.clear()
        If LocalRemoteArray(Element).SelectedIndex = 0 Then
            PopulateEachDropMenu(Element, frmBASE.A, frmBASE.B, frmBASE.C, frmBASE.D, frmBASE.E)
        Else
            ' Example: "Remote Device 4" reads block 2048 + 9 = 2057, and bytes 0 to 4 of its
            ' reply become A to E.
            Select Case LocalRemoteArray(Element).SelectedItem
                Case "Remote Device 0"
                    Dim B() As Byte = LoadDeviceID(0)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 1"
                    Dim B() As Byte = LoadDeviceID(1)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 2"
                    Dim B() As Byte = LoadDeviceID(2)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 3"
                    Dim B() As Byte = LoadDeviceID(3)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 4"
                    Dim B() As Byte = LoadDeviceID(4)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 5"
                    Dim B() As Byte = LoadDeviceID(5)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 6"
                    Dim B() As Byte = LoadDeviceID(6)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 7"
                    Dim B() As Byte = LoadDeviceID(7)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 8"
                    Dim B() As Byte = LoadDeviceID(8)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 9"
                    Dim B() As Byte = LoadDeviceID(9)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 10"
                    Dim B() As Byte = LoadDeviceID(10)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 11"
                    Dim B() As Byte = LoadDeviceID(11)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 12"
                    Dim B() As Byte = LoadDeviceID(12)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 13"
                    Dim B() As Byte = LoadDeviceID(13)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 14"
                    Dim B() As Byte = LoadDeviceID(14)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 15"
                    Dim B() As Byte = LoadDeviceID(15)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
            End Select
        End If
        DataSources(Element).refresh()
    End Sub

    ''' <summary>
    ''' Turns a device number N into the block address 2048 + 2N + 1, so devices 0 and 15 map to
    ''' 2049 and 2079. It sends 0, 3 and that address split by NCDLib.Math.GetLSB and GetMSB, then
    ''' reads 17 bytes. Callers use only bytes 0 to 4. On a failed read it returns 17 zero bytes, so
    ''' the device offers nothing beyond "No Data Source Defined".
    ''' </summary>
    Function LoadDeviceID(ByVal Block As Integer)

        Dim DeviceNameB(16) As Byte
        Block = &H800 + (Block * 2 + 1)

        WriteBytesAPI(NCDComponent1, True, {0, 3, NCDLib.Math.GetLSB(Block), NCDLib.Math.GetMSB(Block)})
        DeviceNameB = ReadBytesAPI(NCDComponent1, True, 17)
        If IsNothing(DeviceNameB) = False Then
            Return DeviceNameB
        End If

        ' ReDim makes a fresh zero-filled array; the five assignments below set to zero the bytes
        ' that callers read.
        ReDim DeviceNameB(16)
        DeviceNameB(0) = 0
        DeviceNameB(1) = 0
        DeviceNameB(2) = 0
        DeviceNameB(3) = 0
        DeviceNameB(4) = 0
        Return DeviceNameB

    End Function

    Private Sub SensorCell(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If LoadingForm Then Exit Sub 'Don't run this until the form is popluated
        Dim Element As Integer = Int(sender.tag) - 1
        Dim Selection As Integer = sender.SelectedIndex
    End Sub

    ''' <summary>
    ''' Shows and repaints the form first, so it appears while the slower device reads run. Items
    ''' are only ever added, so a second call would duplicate every entry. A failed block read
    ''' leaves each selector with just the local entry.
    ''' </summary>
    Sub LoadMap()
        Me.Visible = True
        Me.Refresh()
        For i = 0 To 15
            LocalRemoteArray(i).Items.Add("Read Local Sensor")
        Next
        Dim Block As Integer
        Block = 0
        Dim Data(16) As Byte
        ' The flag block is the fixed address 2032. Of the 17 bytes read, only bytes 0 to 15 are
        ' checked, one per device number.
        Block = 2032 + Block
        WriteBytesAPI(NCDComponent1, True, {0, 3, NCDLib.Math.GetLSB(Block), NCDLib.Math.GetMSB(Block)})
        Data = ReadBytesAPI(NCDComponent1, True, 17)
        If IsNothing(Data) = False Then
            Dim UID As Integer
            Dim ByteSelected As Integer
            ' All sixteen selectors receive the same remote list. Example: flags equal to 1 at
            ' bytes 2 and 5 give Read Local Sensor, Remote Device 2 and Remote Device 5 in every
            ' selector.
            For UID = 0 To 15
                For ByteSelected = 0 To 15
                    ' Only a flag value of exactly 1 lists the device; 0, 2, 255 and every other
                    ' value leave it out.
                    If Data(ByteSelected) = 1 Then
                        LocalRemoteArray(UID).Items.Add("Remote Device " + ByteSelected.ToString())
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads block 2680, the block StorePushSettings writes. It sets the four header controls from
    ''' bytes 0 to 3 and the six check boxes from the bits of byte 5. Byte 6, the stored length, is
    ''' not read back, because Timer1_Tick and StorePushSettings both compute the length from the
    ''' check boxes. A failed read changes nothing.
    ''' </summary>
    Public Sub LoadPushSettings()
        Dim Block As Integer
        Block = 2680
        Dim B() As Byte
        WriteBytesAPI(NCDComponent1, True, {0, 3, NCDLib.Math.GetLSB(Block), NCDLib.Math.GetMSB(Block)})
        B = ReadBytesAPI(NCDComponent1, True, 17)
        If IsNothing(B) = False Then
            ' Byte 16 equal to 0xF0 together with byte 15 equal to 0xFF leaves every control as it
            ' was. StorePushSettings sends 0 as data byte 15, so a block it wrote does not meet
            ' this test.
            If B(16) = &HF0 Then
                If B(15) = &HFF Then Exit Sub
            End If
            PubMem1.Value = NCDLib.Safe.Limit_8BIT(B(0))
            PubMem2.Value = NCDLib.Safe.Limit_8BIT(B(1))
            PubMem3.Value = NCDLib.Safe.Limit_8BIT(B(2))
            PubMem4.Value = NCDLib.Safe.Limit_8BIT(B(3))

            ' Example: byte 5 = 33 (0x21) checks the header and relay status boxes and unchecks
            ' the other four. Each box is set either way, so none keeps its earlier state.
            If (B(5) And &H1&) = &H1& Then
                IncludeHeader.Checked = True
            Else
                IncludeHeader.Checked = False
            End If
            If (B(5) And &H2&) = &H2& Then
                IncludeSensor1.Checked = True
            Else
                IncludeSensor1.Checked = False
            End If
            If (B(5) And &H4&) = &H4& Then
                IncludeSensor2.Checked = True
            Else
                IncludeSensor2.Checked = False
            End If
            If (B(5) And &H8&) = &H8& Then
                IncludeSensor3.Checked = True
            Else
                IncludeSensor3.Checked = False
            End If
            If (B(5) And &H10&) = &H10& Then
                IncludeSensor4.Checked = True
            Else
                IncludeSensor4.Checked = False
            End If
            If (B(5) And &H20&) = &H20& Then
                IncludeRelayStatus.Checked = True
            Else
                IncludeRelayStatus.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the sixteen data bytes of block 2680: bytes 0 to 3 from the header controls, byte 5
    ''' the option bits, byte 6 the packet length and every other byte 0. It then sends them in one
    ''' write with an 8-bit sum. PacketSize is reset and recomputed here, so the stored length does
    ''' not depend on whether a tick ever completed.
    ''' </summary>
    Sub StorePushSettings()
        ' Values are held and summed as Integers and converted only when the write array is built.
        ' Data(4) is never assigned, so it stays 0.
        Dim Data(16) As Integer

        Data(0) = System.Convert.ToInt32(PubMem1.Value)
        Data(1) = System.Convert.ToInt32(PubMem2.Value)
        Data(2) = System.Convert.ToInt32(PubMem3.Value)
        Data(3) = System.Convert.ToInt32(PubMem4.Value)

        Dim Bits As Integer = 0
        PacketSize = 0

        If IncludeHeader.Checked = True Then Bits = Bits + 1 : PacketSize = PacketSize + 4 'Option 1
        If IncludeSensor1.Checked = True Then Bits = Bits + 2 : PacketSize = PacketSize + 4 'Option 2
        If IncludeSensor2.Checked = True Then Bits = Bits + 4 : PacketSize = PacketSize + 4 'Option 4
        If IncludeSensor3.Checked = True Then Bits = Bits + 8 : PacketSize = PacketSize + 8 'Option 8
        If IncludeSensor4.Checked = True Then Bits = Bits + 16 : PacketSize = PacketSize + 16 'Option 16
        If IncludeRelayStatus.Checked = True Then Bits = Bits + 32 : PacketSize = PacketSize + 4 'Option 32

        ' Example: sensor 1 and sensor 3 checked alone give Bits 2 + 8 = 10 and PacketSize 4 + 8 =
        ' 12.
        Data(5) = Bits
        ' PacketSize is the DataLength that Timer1_Tick builds for these same options, 0 to 40.
        Data(6) = PacketSize

        Data(7) = 0
        Data(8) = 0
        Data(9) = 0
        Data(10) = 0
        Data(11) = 0
        Data(12) = 0
        Data(13) = 0
        Data(14) = 0
        Data(15) = 0

        ' Values are only clamped from below. Staying within 255 depends on the header controls'
        ' Maximum, the option bits (at most 63) and the PacketSize computed above (at most 40).
        For k = 0 To 15
            If Data(k) < 0 Then Data(k) = 0
        Next

        Dim Checksum As Integer = 0
        Dim iCount As Integer
        ' Only the sixteen data bytes are summed, not the 0, 4 prefix or the address. Example:
        ' header bytes 200, 200, 0, 0, all six options (63) and length 40 sum to 503, and 503 And
        ' 255 = 247.
        For iCount = 0 To 15
            Checksum = Checksum + Data(iCount)
        Next
        Checksum = Checksum And &HFF

        Dim Block As Integer
        Block = 2680 'Master Block

        ' The write carries 21 values: 0, 4, the two address bytes from GetLSB and GetMSB of 2680,
        ' the sixteen data bytes and the checksum. The API flag is True whatever UsingAPI holds.
        WriteBytesAPI(NCDComponent1, True, {0, 4, NCDLib.Math.GetLSB(Block), NCDLib.Math.GetMSB(Block), Data(0), Data(1), Data(2), Data(3), Data(4), Data(5), Data(6), Data(7), Data(8), Data(9), Data(10), Data(11), Data(12), Data(13), Data(14), Data(15), Checksum})

    End Sub

    ''' <summary>
    ''' Pads a number with trailing spaces: one character gets four, two characters get two, and
    ''' three or more get none. So 5 becomes "5    ", 33 becomes "33  " and 180 stays "180". A minus
    ''' sign counts as a character, so -1 gets two spaces. With no As clause, the result is returned
    ''' as Object.
    ''' </summary>
    Function Eq(ByVal Value As Integer)
        Eq = Value.ToString
        If Len(Value.ToString) = 1 Then
            Eq = Eq + "    "
        End If
        If Len(Value.ToString) = 2 Then
            Eq = Eq + "  "
        End If
    End Function

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Sensor1A.SelectedIndexChanged
    End Sub
End Class
