' Runs the form that maps sixteen sensor slots to local or remote data sources and shows their
' live readings. On load it gathers the numbered controls into parallel lists, reads each slot's
' record from controller EEPROM and selects the matching combo-box entries. It then enables
' Timer1, which polls all sixteen readings. The Setup buttons pause that polling and open an
' analog or digital parameter dialog, chosen from a per-slot EEPROM byte and the TLEE flag.
' DataSourceSelection and DataSourceDescription turn a slot index into the DS control's selection
' or text.
Imports ConfigurationUtility

Partial Public Class frmDataCollector_Remote
    Inherits System.Windows.Forms.Form

    Function GetByte()
        Dim B As Object
        ' Any negative read result is clamped to 0, so callers always get a value of 0 or more.
        B = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If B < 0 Then B = 0
        GetByte = B

    End Function
    Function GetWord()
        Dim MSB, LSB As Integer
        Dim result As Object
        Dim W() As Byte
        ' Reads two bytes and combines them high byte first. For example, bytes 3 and 232 give
        ' 3*256+232 = 1000. If nothing is returned, the result stays 0.
        W = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        result = 0
        If W IsNot Nothing Then
            MSB = W(0)
            LSB = W(1)
            result = MSB * 256 + LSB
        End If
        If result < 0 Then result = 0
        GetWord = result
    End Function
    Function ConvertWord(ByVal MSB, ByVal LSB)
        ' Big-endian combination of two bytes, as in GetWord. For example, MSB 1 and LSB 44 give
        ' 300.
        ConvertWord = MSB * 256 + LSB
    End Function
    Private Sub frmDataCollector_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops polling so that no tick reaches the device or the labels while the form closes.
        Timer1.Enabled = False
    End Sub
    Private Sub frmDataCollector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form stays disabled and the progress bar stays visible until every slot has been
        ' read. Both are reversed at the end of this handler.
        ProgressBar1.Visible = True
        Me.Enabled = False
        If UsingAPI = True Then Me.Text = Me.Text + " (API Mode)"
        ' The lists are filled in control order, so list index x always refers to the control
        ' numbered x+1. DataSourceSelection, DataSourceDescription and the Setup buttons' tags
        ' depend on this mapping.
        LocalRemoteArray.Add(LocalRemote1)
        LocalRemoteArray.Add(LocalRemote2)
        LocalRemoteArray.Add(LocalRemote3)
        LocalRemoteArray.Add(LocalRemote4)
        LocalRemoteArray.Add(LocalRemote5)
        LocalRemoteArray.Add(LocalRemote6)
        LocalRemoteArray.Add(LocalRemote7)
        LocalRemoteArray.Add(LocalRemote8)
        LocalRemoteArray.Add(LocalRemote9)
        LocalRemoteArray.Add(LocalRemote10)
        LocalRemoteArray.Add(LocalRemote11)
        LocalRemoteArray.Add(LocalRemote12)
        LocalRemoteArray.Add(LocalRemote13)
        LocalRemoteArray.Add(LocalRemote14)
        LocalRemoteArray.Add(LocalRemote15)
        LocalRemoteArray.Add(LocalRemote16)
        SetupEvaluation.Add(SetupEval1)
        SetupEvaluation.Add(SetupEval2)
        SetupEvaluation.Add(SetupEval3)
        SetupEvaluation.Add(SetupEval4)
        SetupEvaluation.Add(SetupEval5)
        SetupEvaluation.Add(SetupEval6)
        SetupEvaluation.Add(SetupEval7)
        SetupEvaluation.Add(SetupEval8)
        SetupEvaluation.Add(SetupEval9)
        SetupEvaluation.Add(SetupEval10)
        SetupEvaluation.Add(SetupEval11)
        SetupEvaluation.Add(SetupEval12)
        SetupEvaluation.Add(SetupEval13)
        SetupEvaluation.Add(SetupEval14)
        SetupEvaluation.Add(SetupEval15)
        SetupEvaluation.Add(SetupEval16)
        SensorSummary.Add(Sensor1)
        SensorSummary.Add(Sensor2)
        SensorSummary.Add(Sensor3)
        SensorSummary.Add(Sensor4)
        SensorSummary.Add(Sensor5)
        SensorSummary.Add(Sensor6)
        SensorSummary.Add(Sensor7)
        SensorSummary.Add(Sensor8)
        SensorSummary.Add(Sensor9)
        SensorSummary.Add(Sensor10)
        SensorSummary.Add(Sensor11)
        SensorSummary.Add(Sensor12)
        SensorSummary.Add(Sensor13)
        SensorSummary.Add(Sensor14)
        SensorSummary.Add(Sensor15)
        SensorSummary.Add(Sensor16)
        DataSources.Add(DS1)
        DataSources.Add(DS2)
        DataSources.Add(DS3)
        DataSources.Add(DS4)
        DataSources.Add(DS5)
        DataSources.Add(DS6)
        DataSources.Add(DS7)
        DataSources.Add(DS8)
        DataSources.Add(DS9)
        DataSources.Add(DS10)
        DataSources.Add(DS11)
        DataSources.Add(DS12)
        DataSources.Add(DS13)
        DataSources.Add(DS14)
        DataSources.Add(DS15)
        DataSources.Add(DS16)
        RemoteSensorTimeoutArray.Add(SensorTimeout1)
        RemoteSensorTimeoutArray.Add(SensorTimeout2)
        RemoteSensorTimeoutArray.Add(SensorTimeout3)
        RemoteSensorTimeoutArray.Add(SensorTimeout4)
        RemoteSensorTimeoutArray.Add(SensorTimeout5)
        RemoteSensorTimeoutArray.Add(SensorTimeout6)
        RemoteSensorTimeoutArray.Add(SensorTimeout7)
        RemoteSensorTimeoutArray.Add(SensorTimeout8)
        RemoteSensorTimeoutArray.Add(SensorTimeout9)
        RemoteSensorTimeoutArray.Add(SensorTimeout10)
        RemoteSensorTimeoutArray.Add(SensorTimeout11)
        RemoteSensorTimeoutArray.Add(SensorTimeout12)
        RemoteSensorTimeoutArray.Add(SensorTimeout13)
        RemoteSensorTimeoutArray.Add(SensorTimeout14)
        RemoteSensorTimeoutArray.Add(SensorTimeout15)
        RemoteSensorTimeoutArray.Add(SensorTimeout16)

        LoadMap()
        Dim x As Integer
        Dim cmd1() As Byte
        Dim temp3 As String
        Dim temp4 As Integer
        Dim DataSourceNotAvailablePreviousMessage As Boolean
        Dim DataSourceMessage As String

        ' Before the loop, the command buffer, the error list and the flag are set empty.
        ReDim cmd1(15)
        temp3 = ""
        DataSourceNotAvailablePreviousMessage = False
        DataSourceMessage = ""

        For x = 0 To 15 'remote
            ProgressBar1.Value = x
            ' Each slot has a 32-byte stride in extended EEPROM. For example, slot 2 reads 10
            ' bytes starting at 298+64 = 362.
            temp4 = 298 + (32 * x) 'address for sensor
            cmd1 = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, temp4, 10)
            ' A failed read becomes ten zero bytes. Because byte 1 is then 0, the slot falls into
            ' the local branch.
            If cmd1 Is Nothing Then cmd1 = New Byte(9) {}
            ' If byte 1 is not 15, the slot is local: the first entry is selected and all ten
            ' bytes describe the data source.
            If cmd1(1) <> 15 Then

                LocalRemoteArray(x).selectedIndex = 0
                temp3 = NCDLib.ReactorV2.CommandToText(cmd1(0), cmd1(1), cmd1(2), cmd1(3), cmd1(4), cmd1(5), cmd1(6), cmd1(7), cmd1(8), cmd1(9))


            Else

                Try
                    ' In a remote record, byte 2 selects the device entry. A value above 15
                    ' matches no case and leaves the selection unchanged.
                    Select Case cmd1(2)
                        Case 0
                            LocalRemoteArray(x).selectedItem = "Remote Device 0"

                        Case 1
                            LocalRemoteArray(x).selectedItem = "Remote Device 1"

                        Case 2
                            LocalRemoteArray(x).selectedItem = "Remote Device 2"

                        Case 3
                            LocalRemoteArray(x).selectedItem = "Remote Device 3"

                        Case 4
                            LocalRemoteArray(x).selectedItem = "Remote Device 4"

                        Case 5
                            LocalRemoteArray(x).selectedItem = "Remote Device 5"

                        Case 6
                            LocalRemoteArray(x).selectedItem = "Remote Device 6"

                        Case 7
                            LocalRemoteArray(x).selectedItem = "Remote Device 7"

                        Case 8
                            LocalRemoteArray(x).selectedItem = "Remote Device 8"

                        Case 9
                            LocalRemoteArray(x).selectedItem = "Remote Device 9"

                        Case 10
                            LocalRemoteArray(x).selectedItem = "Remote Device 10"

                        Case 11
                            LocalRemoteArray(x).selectedItem = "Remote Device 11"

                        Case 12
                            LocalRemoteArray(x).selectedItem = "Remote Device 12"

                        Case 13
                            LocalRemoteArray(x).selectedItem = "Remote Device 13"

                        Case 14
                            LocalRemoteArray(x).selectedItem = "Remote Device 14"

                        Case 15
                            LocalRemoteArray(x).selectedItem = "Remote Device 15"
                    End Select

                    ' For a remote record, the description is built from byte 0 minus 2 and bytes
                    ' 3 to 9, padded with two zero bytes. This shifts the fields by the two bytes
                    ' that the remote header uses.
                    temp3 = NCDLib.ReactorV2.CommandToText(cmd1(0) - 2, cmd1(3), cmd1(4), cmd1(5), cmd1(6), cmd1(7), cmd1(8), cmd1(9), 0, 0)
                Catch ex As Exception
                    temp3 = ""
                    ' Any exception while decoding a remote record clears the text, so the slot
                    ' later fails to match and is handled as unavailable.
                    MsgBox("Remote Device is No-Longer Available.  You will need to reconfigure Remote data sources.")
                End Try

            End If
            ' The DS list is filled before it is matched against temp3, since the selection needs
            ' the items to be present.
            PopulateDataSource(x)
            Try
                ' An exact text match is tried first.
                DataSources(x).SelectedItem = temp3
                ' The list names the current sensor type (EEPROM 238) after the channel; the record does not.
                If DataSources(x).SelectedIndex < 0 And temp3.StartsWith("Current Monitoring") Then DataSources(x).SelectedIndex = DataSources(x).FindString(temp3.Substring(0, 39))
                ' If no entry matched, this forces the catch path. A Substring call on text
                ' shorter than 39 characters also throws and ends up in the same handler.
                If DataSources(x).SelectedIndex < 0 Then Throw New ArgumentException(temp3)
            Catch ex As Exception
                ' Collects 1-based slot numbers. For example, slots at x=2 and x=6 give "3 7 ".
                DataSourceMessage = DataSourceMessage + (x + 1).ToString + " "
                DataSourceNotAvailablePreviousMessage = True
                If DataSources(x).Items.Count > 0 Then DataSources(x).SelectedIndex = 0
            End Try


        Next
        ' One combined message is shown after the loop, instead of one message per slot.
        If DataSourceNotAvailablePreviousMessage = True Then MsgBox("Data Sources " + DataSourceMessage + "are not available on the controller you are using.  These data sources have been disabled.")

        LoadTimeoutValues()
        ' LoadingForm is cleared only after every combo box has been set, so selection changes
        ' made during loading can be told apart from user changes.
        LoadingForm = False 'override Combo Box Down Arrow
        Timer1.Enabled = True
        Me.Enabled = True
        ProgressBar1.Visible = False
    End Sub
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            ' Shows diagnostic text for the last command: its description, the transmitted string,
            ' the received string and the component name.
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + "  Data Shown in API Format"
        End If
        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        ' The received bytes are shown only when the command expects a reply.
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component

    End Sub
    Sub LinkTo(ByVal Address As String)
        Try
            ' Failures to open the address are ignored, so a click never raises an error to the
            ' user.
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://downloads.example/QSG/AD8_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' Toggles between the expanded height (449) and the compact height (319). The button
        ' caption records which state the form is in.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = 449
        Else
            MORE.Text = "MORE"
            Me.Height = 319
        End If
    End Sub
    Private Sub SetupEval1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    SetupEval1.Click, SetupEval2.Click, SetupEval3.Click, SetupEval4.Click, SetupEval5.Click, SetupEval6.Click, SetupEval7.Click, SetupEval8.Click, SetupEval9.Click, SetupEval10.Click, SetupEval11.Click, SetupEval12.Click, _
    SetupEval13.Click, SetupEval14.Click, SetupEval15.Click, SetupEval16.Click
        ' Polling stays paused while a dialog is open. Each exit path below turns Timer1 back on.
        Timer1.Enabled = False
        Dim CMD() As Byte
        ' The button's Tag holds the 0-based slot index. A data source index of 0 is treated as no
        ' selection, and no dialog opens.
        If DataSourceSelection(Int(sender.tag)) = 0 Then
            MsgBox("Please Choose a Data Source, then Setup the Evaluation Parameters for the Selected Data Source.")
            Timer1.Enabled = True
            Exit Sub

        End If
        ' Reads the single byte just before the slot's 10-byte record that Load reads. For
        ' example, tag 1 reads address 297+32 = 329, and that slot's record starts at 330.
        CMD = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, 297 + (Int(sender.tag) * 32), 1)
        If CMD Is Nothing Then
            Timer1.Enabled = True
            Exit Sub
        End If
        B(0) = CMD(0)
        ' Values 6, 10, 11, 12 and 13 open the digital dialogs. Every other value opens the analog
        ' dialogs.
        If B(0) <> &H6 And B(0) <> &HA And B(0) <> &HB And B(0) <> &HC And B(0) <> &HD Then
            'Analog
            If frmBASE.TLEEExpansionModuleInstalled = False Then
                'NOT TLEE - display old form
                Dim frmSetupEvaluationParametersAnalog As New frmSetupEvaluationParametersAnalog
                ' The older dialogs get the slot through EvaluationParametersButton, and the TLEE
                ' dialogs get it through Evaluator. Both receive the same extraction byte,
                ' selection and description.
                frmSetupEvaluationParametersAnalog.NCDComponent1 = NCDComponent1
                frmSetupEvaluationParametersAnalog.EvaluationParametersButton = Int(sender.tag)
                frmSetupEvaluationParametersAnalog.ExtractionMethod = B(0)
                frmSetupEvaluationParametersAnalog.DataSource = DataSourceSelection(Int(sender.tag))
                frmSetupEvaluationParametersAnalog.DataSourceDescription = DataSourceDescription(Int(sender.tag))
                frmSetupEvaluationParametersAnalog.ShowDialog()
                Me.Refresh()
            Else
                Dim frmSetupEvaluationParametersAnalogTLEE As New frmSetupEvaluationParametersAnalogTLEE
                frmSetupEvaluationParametersAnalogTLEE.NCDComponent1 = NCDComponent1
                frmSetupEvaluationParametersAnalogTLEE.Evaluator = Int(sender.tag)
                frmSetupEvaluationParametersAnalogTLEE.ExtractionMethod = B(0)
                frmSetupEvaluationParametersAnalogTLEE.DataSource = DataSourceSelection(Int(sender.tag))
                frmSetupEvaluationParametersAnalogTLEE.DataSourceDescription = DataSourceDescription(Int(sender.tag))
                frmSetupEvaluationParametersAnalogTLEE.ShowDialog()
                Me.Refresh()

            End If
        Else
            If frmBASE.TLEEExpansionModuleInstalled = False Then
                'TLEE is False - Show Old form
                'Digital - figure if should show or not.
                Dim frmSetupEvaluationParametersDigital As New frmSetupEvaluationParametersDigital
                frmSetupEvaluationParametersDigital.NCDComponent1 = NCDComponent1
                frmSetupEvaluationParametersDigital.EvaluationParametersButton = Int(sender.tag)
                frmSetupEvaluationParametersDigital.ExtractionMethod = B(0)
                frmSetupEvaluationParametersDigital.DataSource = DataSourceSelection(Int(sender.tag))
                frmSetupEvaluationParametersDigital.DataSourceDescription = DataSourceDescription(Int(sender.tag))
                frmSetupEvaluationParametersDigital.ShowDialog()
                Me.Refresh()
            Else
                Dim frmSetupEvaluationParametersDigitalTLEE As New frmSetupEvaluationParametersDigitalTLEE
                frmSetupEvaluationParametersDigitalTLEE.NCDComponent1 = NCDComponent1
                frmSetupEvaluationParametersDigitalTLEE.Evaluator = Int(sender.tag)
                frmSetupEvaluationParametersDigitalTLEE.ExtractionMethod = B(0)
                frmSetupEvaluationParametersDigitalTLEE.DataSource = DataSourceSelection(Int(sender.tag))
                frmSetupEvaluationParametersDigitalTLEE.DataSourceDescription = DataSourceDescription(Int(sender.tag))
                frmSetupEvaluationParametersDigitalTLEE.ShowDialog()
                Me.Refresh()
            End If
        End If
        Timer1.Enabled = True
    End Sub
    Function DataSourceSelection(ByVal Index As Integer)
        'Returns the Data Source Selected.  "Disabled for No-Selection"
        Dim result As Object
        ' An index outside 0 to 15 returns 0, the same value used for no selection.
        result = 0
        Select Case Index
            Case 0
                result = DS1.SelectedIndex
            Case 1
                result = DS2.SelectedIndex
            Case 2
                result = DS3.SelectedIndex
            Case 3
                result = DS4.SelectedIndex
            Case 4
                result = DS5.SelectedIndex
            Case 5
                result = DS6.SelectedIndex
            Case 6
                result = DS7.SelectedIndex
            Case 7
                result = DS8.SelectedIndex
            Case 8
                result = DS9.SelectedIndex
            Case 9
                result = DS10.SelectedIndex
            Case 10
                result = DS11.SelectedIndex
            Case 11
                result = DS12.SelectedIndex
            Case 12
                result = DS13.SelectedIndex
            Case 13
                result = DS14.SelectedIndex
            Case 14
                result = DS15.SelectedIndex
            Case 15
                result = DS16.SelectedIndex
        End Select
        DataSourceSelection = result
    End Function
    Function DataSourceDescription(ByVal Index As Integer)
        'Returns the Text of the Selected
        Dim result As Object
        ' An index outside 0 to 15 returns an empty string.
        result = ""
        Select Case Index
            Case 0
                result = DS1.Text
            Case 1
                result = DS2.Text
            Case 2
                result = DS3.Text
            Case 3
                result = DS4.Text
            Case 4
                result = DS5.Text
            Case 5
                result = DS6.Text
            Case 6
                result = DS7.Text
            Case 7
                result = DS8.Text
            Case 8
                result = DS9.Text
            Case 9
                result = DS10.Text
            Case 10
                result = DS11.Text
            Case 11
                result = DS12.Text
            Case 12
                result = DS13.Text
            Case 13
                result = DS14.Text
            Case 14
                result = DS15.Text
            Case 15
                result = DS16.Text
        End Select
        DataSourceDescription = result
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Write A00 64 to Every Analog Input

        NCDLib.WriteBytesAPI(NCDComponent1, True, {&HE9, 100})
        Dim CMD() As Byte
        ' The reply holds 16 two-byte readings, one per slot, in slot order.
        CMD = NCDLib.ReadBytesAPI(NCDComponent1, True, 32)
        If CMD IsNot Nothing Then
            Dim y As Integer
            Dim M, L As Integer
            ' y is not given a value, so it starts at 0 and advances one slot for each pair of
            ' bytes.
            Dim sensorcounter As Integer = 0
            Dim counter As Integer = 0 'For E counter
            Dim result As Integer
            ' counter moves through byte offsets 0, 2, 4 and so on up to 30. Each pair forms one
            ' reading, for example bytes 0 and 1 for slot 0.
            While counter <= 31
                M = CMD(counter)
                L = CMD(counter + 1)
                result = ConvertWord(M, L)


                ' A reading that changed since the last tick is shown on yellow. An unchanged
                ' reading returns the label to white.
                If result.ToString <> SensorSummary(y).text Then
                    SensorSummary(y).BackColor = Color.Yellow
                    SensorSummary(y).text = result.ToString
                Else
                    SensorSummary(y).BackColor = Color.White
                End If
                y += 1

                counter += 2
            End While
        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        ' UserState is expected to be indexable, holding the slot index at position 0 and the
        ' reading at position 1.
        Dim SensorIndex As Integer = e.UserState(0)
        Dim SensorData As Integer = e.UserState(1)


        ' Only the label text is updated here. The change highlighting used by Timer1_Tick does
        ' not apply.
        SensorSummary(SensorIndex).text = SensorData.ToString

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

    End Sub


End Class
