' Drives the data collector window: buttons 2 to 8 each read one analog channel at 8 or 10 bits,
' once or in a loop, with the read buttons disabled meanwhile. On load the form gathers its
' sixteen data-source lists, sensor boxes and setup buttons into indexed collections and restores
' each list's choice from extended EEPROM on the controller. It then starts Timer1, whose ticks
' poll sixteen 16-bit values into the sensor boxes. Changing a list writes its command bytes back
' to EEPROM, and a setup button opens an analog or digital parameter dialog chosen from a stored
' byte. LoadingForm and Timer1 keep loading and dialogs from triggering EEPROM writes or polling.
Imports ConfigurationUtility
Imports NCD

Partial Public Class frmDataCollector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads channel 2. The 8-bit path sends 254,151 and reads one byte with GetByte, and the
    ''' 10-bit path sends 254,159 and reads a word with GetWord. Each pass shows the value in AD2
    ''' and the exchanged bytes through CMD_Data. The buttons stay disabled until the loop ends, so
    ''' a second read cannot start in the middle of one.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Disable Interface
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                ' The chkLoop test comes after the read, so the channel is read at least once even
                ' when looping is off, and again on each pass while it stays checked.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 151}) : AD2.Value = GetByte() : CMD_Data("Read 8-Bit Channel 2:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 159}) : AD2.Value = GetWord() : CMD_Data("Read 10-Bit Channel 2:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        End If
        'Enable Interface
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Same pattern as Button2_Click, for channel 3 into AD3. The second command byte rises by one
    ''' per channel, so this channel uses 152 for 8-bit and 160 for 10-bit.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Disable Interface
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 152}) : AD3.Value = GetByte() : CMD_Data("Read 8-Bit Channel 3:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 160}) : AD3.Value = GetWord() : CMD_Data("Read 10-Bit Channel 3:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        End If
        'Enable Interface
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 4 into AD4, with command bytes 153 for 8-bit and 161 for 10-bit.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Disable Interface
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 153}) : AD4.Value = GetByte() : CMD_Data("Read 8-Bit Channel 4:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 161}) : AD4.Value = GetWord() : CMD_Data("Read 10-Bit Channel 4:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        End If
        'Enable Interface
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 5 into AD5, with command bytes 154 for 8-bit and 162 for 10-bit.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Disable Interface
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 154}) : AD5.Value = GetByte() : CMD_Data("Read 8-Bit Channel 5:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 162}) : AD5.Value = GetWord() : CMD_Data("Read 10-Bit Channel 5:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        End If
        'Enable Interface
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 6 into AD6, with command bytes 155 for 8-bit and 163 for 10-bit.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Disable Interface
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 155}) : AD6.Value = GetByte() : CMD_Data("Read 8-Bit Channel 6:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 163}) : AD6.Value = GetWord() : CMD_Data("Read 10-Bit Channel 6:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        End If
        'Enable Interface
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 7 into AD7, with command bytes 156 for 8-bit and 164 for 10-bit.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Disable Interface
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 156}) : AD7.Value = GetByte() : CMD_Data("Read 8-Bit Channel 7:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 164}) : AD7.Value = GetWord() : CMD_Data("Read 10-Bit Channel 7:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        End If
        'Enable Interface
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Channel 8 into AD8, the last in the series, with command bytes 157 for 8-bit and 165 for
    ''' 10-bit.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'Disable Interface
        DisableInterface()
        If BIT8.Checked = True Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 157}) : AD8.Value = GetByte() : CMD_Data("Read 8-Bit Channel 8:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 165}) : AD8.Value = GetWord() : CMD_Data("Read 10-Bit Channel 8:", "", False) : RefreshText() : If chkLoop.Checked = False Then Exit Do
            Loop
        End If
        'Enable Interface
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Widens all eight channel displays to the 10-bit range 0 to 1023, the largest value a word
    ''' read can give for these channels.
    ''' </summary>
    Private Sub BIT10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT10.CheckedChanged
        AD1.Maximum = 1023 : AD2.Maximum = 1023 : AD3.Maximum = 1023 : AD4.Maximum = 1023
        AD5.Maximum = 1023 : AD6.Maximum = 1023 : AD7.Maximum = 1023 : AD8.Maximum = 1023
    End Sub

    ''' <summary>
    ''' Narrows all eight displays to the single-byte range 0 to 255 that GetByte returns in 8-bit
    ''' mode.
    ''' </summary>
    Private Sub BIT8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8.CheckedChanged
        AD1.Maximum = 255 : AD2.Maximum = 255 : AD3.Maximum = 255 : AD4.Maximum = 255
        AD5.Maximum = 255 : AD6.Maximum = 255 : AD7.Maximum = 255 : AD8.Maximum = 255
    End Sub

    ''' <summary>
    ''' While looping is on, the resolution choice is locked so the mode cannot change under a
    ''' running read. Turning looping off unlocks it and re-enables the read buttons.
    ''' </summary>
    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
        If chkLoop.Checked = True Then
            BIT8.Enabled = False : BIT10.Enabled = False
        Else
            BIT8.Enabled = True : BIT10.Enabled = True : EnableInterface()
        End If
    End Sub

    ''' <summary>
    ''' Turns off all channel read buttons, plus btnReadOneInput and btnRead8, so no second read can
    ''' start during a read. EnableInterface is its exact inverse.
    ''' </summary>
    Sub DisableInterface()
        'Disable Interface
        Button1.Enabled = False : Button2.Enabled = False : Button3.Enabled = False : Button4.Enabled = False
        Button5.Enabled = False : Button6.Enabled = False : Button7.Enabled = False : Button8.Enabled = False
        btnReadOneInput.Enabled = False : btnRead8.Enabled = False
    End Sub

    Sub EnableInterface()
        'Enable Interface
        Button1.Enabled = True : Button2.Enabled = True : Button3.Enabled = True : Button4.Enabled = True
        Button5.Enabled = True : Button6.Enabled = True : Button7.Enabled = True : Button8.Enabled = True
        btnReadOneInput.Enabled = True : btnRead8.Enabled = True
    End Sub
    ''' <summary>
    ''' Joins two bytes, high first, into one value. For example, MSB 3 and LSB 255 give 3*256+255 =
    ''' 1023. The untyped parameters and result are handled as Object, late-bound.
    ''' </summary>
    Public Function ConvertWord(ByVal MSB, ByVal LSB)
        ConvertWord = (MSB * 256) + LSB
    End Function

    ''' <summary>
    ''' Cancels the background worker and stops Timer1, so no poll tick runs against the component
    ''' while the form closes.
    ''' </summary>
    Private Sub frmDataCollector_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'STOP READING DATA SOURCE (SEE ALSO TIMER1)
        BackgroundWorker1.CancelAsync()
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Order matters here: the collections must be filled before the EEPROM loop indexes them, and
    ''' LoadingForm is cleared only after every list is set, so selections made during load do not
    ''' write back through ChangeDataSource.
    ''' </summary>
    Private Sub frmDataCollector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Populate Data Sources List
        PopulateDropMenus()
        'Add Data Source Descriptions to Data Source Drop Boxes
        If UsingAPI = True Then Text = Text & " (API Mode)"
        ' The controls are added in number order, so collection index n holds control n+1. The
        ' EEPROM loop and the tick handler rely on this mapping.
        SetupEvaluation.Add(SetupEval1) : SetupEvaluation.Add(SetupEval2)
        SetupEvaluation.Add(SetupEval3) : SetupEvaluation.Add(SetupEval4)
        SetupEvaluation.Add(SetupEval5) : SetupEvaluation.Add(SetupEval6)
        SetupEvaluation.Add(SetupEval7) : SetupEvaluation.Add(SetupEval8)
        SetupEvaluation.Add(SetupEval9) : SetupEvaluation.Add(SetupEval10)
        SetupEvaluation.Add(SetupEval11) : SetupEvaluation.Add(SetupEval12)
        SetupEvaluation.Add(SetupEval13) : SetupEvaluation.Add(SetupEval14)
        SetupEvaluation.Add(SetupEval15) : SetupEvaluation.Add(SetupEval16)
        SensorSummary.Add(Sensor1) : SensorSummary.Add(Sensor2) : SensorSummary.Add(Sensor3)
        SensorSummary.Add(Sensor4) : SensorSummary.Add(Sensor5) : SensorSummary.Add(Sensor6)
        SensorSummary.Add(Sensor7) : SensorSummary.Add(Sensor8) : SensorSummary.Add(Sensor9)
        SensorSummary.Add(Sensor10) : SensorSummary.Add(Sensor11) : SensorSummary.Add(Sensor12)
        SensorSummary.Add(Sensor13) : SensorSummary.Add(Sensor14) : SensorSummary.Add(Sensor15)
        SensorSummary.Add(Sensor16)
        DataSources.Add(DS1) : DataSources.Add(DS2) : DataSources.Add(DS3) : DataSources.Add(DS4)
        DataSources.Add(DS5) : DataSources.Add(DS6) : DataSources.Add(DS7) : DataSources.Add(DS8)
        DataSources.Add(DS9) : DataSources.Add(DS10) : DataSources.Add(DS11) : DataSources.Add(DS12)
        DataSources.Add(DS13) : DataSources.Add(DS14) : DataSources.Add(DS15) : DataSources.Add(DS16)
        Dim TextLocation As Integer
        Dim ErrorThrown As Boolean = False
        Dim ErrorText As String = ""
        Dim CMD(5) As Byte
        For DS_Counter As Integer = 0 To 15 Step 1
            ' Each source has a 32-byte slot, with its 10-byte command text starting at 298. For
            ' example, source index 3 (DS4) reads from 298+96 = 394.
            TextLocation = 298 + (DS_Counter * 32)
            CMD = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, TextLocation, 10)
            ' A failed read counts as an empty record. The Dim CMD(5) size is replaced by the
            ' returned array.
            If CMD Is Nothing Then CMD = New Byte(9) {}
            ' Turns the 10 stored bytes into the text shown in the drop lists.
            Dim Temp As String = NCDLib.ReactorV2.CommandToText(CMD(0), CMD(1), CMD(2), CMD(3), CMD(4), CMD(5), CMD(6), CMD(7), CMD(8), CMD(9))
            'Place User Description of Component into Drop Menus
            Try
                ' Selection is done by matching text. If the text is not an item in the list,
                ' SelectedIndex stays negative, and the checks below test for that.
                DataSources(DS_Counter).SelectedItem = Temp
                ' The list names the current sensor type (EEPROM 238) after the channel; the record does not.
                If DataSources(DS_Counter).SelectedIndex < 0 And Temp.StartsWith("Current Monitoring") Then DataSources(DS_Counter).SelectedIndex = DataSources(DS_Counter).FindString(Temp.Substring(0, 39))
                ' Throwing sends an unmatched source to the Catch block, so a failed match and any
                ' other error are handled the same way.
                If DataSources(DS_Counter).SelectedIndex < 0 Then Throw New ArgumentException(Temp)
            Catch ex As Exception
                ' Builds a space-separated list of 1-based source numbers. For example, if sources
                ' 3 and 7 fail, ErrorText becomes "3 7 ".
                ErrorText = ErrorText & (DS_Counter + 1).ToString & " "
                ErrorThrown = True
                ' Index 0 is the entry that SetupEval1_Click treats as no data source chosen.
                DataSources(DS_Counter).SelectedIndex = 0
            End Try
        Next
        ' One message covers all unmatched sources, shown after the loop instead of once per
        ' source.
        If ErrorThrown = True Then MsgBox("Data Sources " & ErrorText & "are not available on the controller you are using.  These data sources have been disable.")
        LoadingForm = False
        'LAUNCH SUB THAT READS DATA SOURCES
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills the command readout panel: a description, tagged when the data is in API format, the
    ''' last transmitted bytes, the last received bytes and the component name. With OneWay set, the
    ''' transmit box shows a fixed notice instead of the transmit string.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "  Data Shown in API Format"
        End If

        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Opens the address with the system's default handler. Any exception from Process.Start is
    ''' caught and ignored, so a failure to open does nothing.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            'Start the web page.
            Call Process.Start(Address)
        Catch exc As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    End Sub

    ''' <summary>
    ''' The button's own caption holds the state: MORE expands the form to 449 pixels high and LESS
    ''' collapses it to 319.
    ''' </summary>
    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = 449
        Else
            MORE.Text = "MORE"
            Me.Height = 319
        End If
    End Sub

    ''' <summary>
    ''' Shared handler for all sixteen setup buttons. Each button's Tag is its 0-based index, which
    ''' selects the matching list and EEPROM slot. Timer1 is stopped while the dialog runs and
    ''' restarted on every exit path, so polling does not use the component at the same time.
    ''' </summary>
    Private Sub SetupEval1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetupEval1.Click, SetupEval2.Click, SetupEval3.Click, SetupEval4.Click, SetupEval5.Click, SetupEval6.Click, SetupEval7.Click, SetupEval8.Click, SetupEval9.Click, SetupEval10.Click, SetupEval11.Click, SetupEval12.Click, SetupEval13.Click, SetupEval14.Click, SetupEval15.Click, SetupEval16.Click
        Timer1.Enabled = False
        ' A selection index of 0 counts as no source chosen, which is also where the load falls
        ' back on an unmatched source.
        If DataSourceSelection(Int(sender.tag)) = 0 Then
            MsgBox("Please Choose a Data Source, then Setup the Evaluation Parameters for the Selected Data Source.")
            Timer1.Enabled = True
            Exit Sub
        End If
        Dim CMD As Byte()
        ' Reads the single byte just before the source's command text, at 297+Tag*32. For example,
        ' Tag 2 reads address 361. If the read fails, the handler restarts Timer1 and exits
        ' without opening a dialog.
        CMD = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 297 + (Int(sender.tag) * 32), 1)
        If CMD Is Nothing Then
            Timer1.Enabled = True
            Exit Sub
        End If
        ' B is a byte array shared at form level, also filled by ChangeDataSource. Its first
        ' element carries the stored byte into the dialog as ExtractionMethod.
        B(0) = CMD(0)
        ' Stored values 6, 10, 11, 12 and 13 open the digital dialogs, and every other value opens
        ' the analog ones. When a TLEE expansion module is installed, the TLEE variant is used,
        ' which takes the index through Evaluator instead of EvaluationParametersButton.
        If B(0) <> 6 And B(0) <> 10 And B(0) <> 11 And B(0) <> 12 And B(0) <> 13 Then
            If frmBASE.TLEEExpansionModuleInstalled = False Then
                ' ShowDialog blocks until the dialog closes, so Timer1 stays stopped for the whole
                ' edit. Me.Refresh then repaints this form.
                Dim Temp As New frmSetupEvaluationParametersAnalog
                Temp.NCDComponent1 = NCDComponent1
                Temp.EvaluationParametersButton = Int(sender.tag)
                Temp.ExtractionMethod = B(0)
                Temp.DataSource = DataSourceSelection(Int(sender.tag))
                Temp.DataSourceDescription = DataSourceDescription(Int(sender.tag))
                Temp.ShowDialog() : Me.Refresh()
            Else
                Dim Temp As New frmSetupEvaluationParametersAnalogTLEE
                Temp.NCDComponent1 = NCDComponent1
                Temp.Evaluator = Int(sender.tag)
                Temp.ExtractionMethod = B(0)
                Temp.DataSource = DataSourceSelection(Int(sender.tag))
                Temp.DataSourceDescription = DataSourceDescription(Int(sender.tag))
                Temp.ShowDialog() : Me.Refresh()
            End If
        Else
            If frmBASE.TLEEExpansionModuleInstalled = False Then
                Dim Temp As New frmSetupEvaluationParametersDigital
                Temp.NCDComponent1 = NCDComponent1
                Temp.EvaluationParametersButton = Int(sender.tag)
                Temp.ExtractionMethod = B(0)
                Temp.DataSource = DataSourceSelection(Int(sender.tag))
                Temp.DataSourceDescription = DataSourceDescription(Int(sender.tag))
                Temp.ShowDialog() : Me.Refresh()
            Else
                Dim Temp As New frmSetupEvaluationParametersDigitalTLEE
                Temp.NCDComponent1 = NCDComponent1
                Temp.Evaluator = Int(sender.tag)
                Temp.ExtractionMethod = B(0)
                Temp.DataSource = DataSourceSelection(Int(sender.tag))
                Temp.DataSourceDescription = DataSourceDescription(Int(sender.tag))
                Temp.ShowDialog() : Me.Refresh()
            End If
        End If
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Maps a 0-based index to that list's SelectedIndex. Any index outside 0 to 15 returns 0, the
    ''' same value as no source chosen.
    ''' </summary>
    Function DataSourceSelection(ByVal Index As Integer)
        DataSourceSelection = 0
        Select Case Index
            Case 0 : DataSourceSelection = DS1.SelectedIndex
            Case 1 : DataSourceSelection = DS2.SelectedIndex
            Case 2 : DataSourceSelection = DS3.SelectedIndex
            Case 3 : DataSourceSelection = DS4.SelectedIndex
            Case 4 : DataSourceSelection = DS5.SelectedIndex
            Case 5 : DataSourceSelection = DS6.SelectedIndex
            Case 6 : DataSourceSelection = DS7.SelectedIndex
            Case 7 : DataSourceSelection = DS8.SelectedIndex
            Case 8 : DataSourceSelection = DS9.SelectedIndex
            Case 9 : DataSourceSelection = DS10.SelectedIndex
            Case 10 : DataSourceSelection = DS11.SelectedIndex
            Case 11 : DataSourceSelection = DS12.SelectedIndex
            Case 12 : DataSourceSelection = DS13.SelectedIndex
            Case 13 : DataSourceSelection = DS14.SelectedIndex
            Case 14 : DataSourceSelection = DS15.SelectedIndex
            Case 15 : DataSourceSelection = DS16.SelectedIndex
        End Select
    End Function

    ''' <summary>
    ''' Maps a 0-based index to that list's displayed text. Any index outside 0 to 15 returns an
    ''' empty string.
    ''' </summary>
    Function DataSourceDescription(ByVal Index As Integer)
        DataSourceDescription = ""
        Select Case Index
            Case 0 : DataSourceDescription = DS1.Text
            Case 1 : DataSourceDescription = DS2.Text
            Case 2 : DataSourceDescription = DS3.Text
            Case 3 : DataSourceDescription = DS4.Text
            Case 4 : DataSourceDescription = DS5.Text
            Case 5 : DataSourceDescription = DS6.Text
            Case 6 : DataSourceDescription = DS7.Text
            Case 7 : DataSourceDescription = DS8.Text
            Case 8 : DataSourceDescription = DS9.Text
            Case 9 : DataSourceDescription = DS10.Text
            Case 10 : DataSourceDescription = DS11.Text
            Case 11 : DataSourceDescription = DS12.Text
            Case 12 : DataSourceDescription = DS13.Text
            Case 13 : DataSourceDescription = DS14.Text
            Case 14 : DataSourceDescription = DS15.Text
            Case 15 : DataSourceDescription = DS16.Text
        End Select
    End Function

    ''' <summary>
    ''' Each tick sends 233,100 and expects 32 bytes back. It reads them as sixteen high-low byte
    ''' pairs, one per sensor box. If the read returns Nothing, the boxes are left as they are.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        NCDLib.WriteBytesAPI(NCDComponent1, True, {233, 100})
        Dim DataReadB8 As Byte()
        DataReadB8 = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)
        If DataReadB8 IsNot Nothing Then
            ' This local B is an Integer and hides the form-level byte array B inside this
            ' handler.
            Dim B0, B1, B As Integer : Dim Counter As Integer = 0
            For ByteIndex As Integer = 0 To 31 Step 2
                B0 = DataReadB8(ByteIndex) : B1 = DataReadB8(ByteIndex + 1)
                ' For example, bytes 1 and 44 give 1*256+44 = 300 for that sensor.
                B = ConvertWord(B0, B1)
                ' A changed value turns its box yellow and updates the text. An unchanged value
                ' turns it back to white, so the highlight lasts only until the next tick that
                ' reads the same value.
                If B.ToString <> SensorSummary(Counter).text Then
                    SensorSummary(Counter).BackColor = Color.Yellow : SensorSummary(Counter).text = B.ToString
                Else
                    SensorSummary(Counter).BackColor = Color.White
                End If
                Counter = Counter + 1
            Next
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
    End Sub

    ''' <summary>
    ''' Shared handler for all sixteen lists. It writes the newly chosen source back to the
    ''' controller's EEPROM slot given by the list's Tag.
    ''' </summary>
    Sub ChangeDataSource(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DS1.SelectedIndexChanged, DS2.SelectedIndexChanged, DS3.SelectedIndexChanged, DS4.SelectedIndexChanged, DS5.SelectedIndexChanged, DS6.SelectedIndexChanged, DS7.SelectedIndexChanged, DS8.SelectedIndexChanged, DS9.SelectedIndexChanged, DS10.SelectedIndexChanged, DS11.SelectedIndexChanged, DS12.SelectedIndexChanged, DS13.SelectedIndexChanged, DS14.SelectedIndexChanged, DS15.SelectedIndexChanged, DS16.SelectedIndexChanged
        ' Skipped during form load, so restoring the lists from EEPROM does not write the same
        ' data straight back.
        If LoadingForm = True Then Exit Sub
        Dim Counter, Temp As Integer
        ' Converts the list's displayed text into command bytes in the shared array B.
        Counter = Int(sender.tag) : Temp = sender.SelectedIndex : B = NCDLib.ReactorV2.TextToCommand(sender.text)
        ' Writes 11 bytes starting at 297+Tag*32. For example, Tag 0 covers 297 to 307. B(0) lands
        ' on the byte that SetupEval1_Click reads as the extraction method, and B(1) to B(10) fill
        ' the 10-byte text that the form load reads from 298.
        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, 297 + Counter * 32, {B(0), B(1), B(2), B(3), B(4), B(5), B(6), B(7), B(8), B(9), B(10)})
    End Sub

End Class
