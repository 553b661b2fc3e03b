' Reads the sensor data-source setup for sixteen slots from the controller's extended EEPROM into
' this push form, and provides helpers that read one or two bytes from the device and report what
' each slot's combo box holds. On load the form fills three lists of sixteen controls in the same
' order, so one slot index reaches the matching local/remote selector, sensor summary and
' data-source box. Each slot's ten-byte record is turned into text and matched against its freshly
' populated list. The form stays disabled until every slot is done; then LoadingForm is cleared,
' Timer1 starts and the saved push settings are applied on top. Closing cancels the background
' worker, stops the timer and stores the settings.
Imports System.ComponentModel
Imports ConfigurationUtility

Partial Public Class frmPush
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads one byte through NCDLib in the current API mode and clamps any negative result to 0,
    ''' so a failed read returns 0 rather than a negative value.
    ''' </summary>
    Public Function GetByte()
        Dim Answer

        Answer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If Answer < 0 Then Answer = 0

        Return Answer
    End Function
    ''' <summary>
    ''' Reads two bytes and combines them with the first as the high byte, so bytes 1 and 2 give 1 *
    ''' 256 + 2 = 258; a Nothing result yields 0.
    ''' </summary>
    Public Function GetWord()

        Dim Answer
        Dim Byte2, Byte1 As Integer
        Dim CharArray As Byte()


        ' The second element is read without a length check, so this relies on ReadBytesAPI
        ' returning at least two bytes whenever it returns an array.
        CharArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)

        Answer = 0

        If CharArray IsNot Nothing Then
            Byte1 = CharArray(0)
            Byte2 = CharArray(1)
            Answer = Byte1 * 256 + Byte2
        End If

        If Answer < 0 Then Answer = 0

        Return Answer
    End Function

    ''' <summary>
    ''' Same high-byte-first combination as GetWord, applied to bytes already in hand:
    ''' ConvertWord(2, 5) gives 517.
    ''' </summary>
    Public Function ConvertWord(ByVal MSB, ByVal LSB)
        Dim Answer

        Answer = MSB * 256 + LSB

        Return Answer

    End Function

    ''' <summary>
    ''' Cancelling the worker and disabling the timer before storing settings means no poll can run
    ''' while they are saved.
    ''' </summary>
    Private Sub frmDataCollector_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        BackgroundWorker1.CancelAsync()
        Timer1.Enabled = False
        StorePushSettings()
    End Sub

    ''' <summary>
    ''' Disables the form during the slot loop and re-enables it only after every data source is
    ''' selected, so the user cannot edit half-loaded slots.
    ''' </summary>
    Private Sub frmDataCollector_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ProgressBar1.Visible = True

        Me.Enabled = False

        If UsingAPI = True Then
            Text = Me.Text + " (API Mode)"
        End If

        ' Controls are added in slot order, so index 0 is slot 1 in every list; the loop below and
        ' DataSourceSelection both depend on this order.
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

        LoadMap()

        Dim CmdData As Byte()
        Dim xData As Integer

        Dim DataSourceConfig(15) As Byte

        Dim DS As String = ""

        Dim ReplaceNeeded As Boolean = False
        Dim DS_Text As String = ""

        CmdData = DataSourceConfig

        For idx As Integer = 0 To 15

            ProgressBar1.Value = idx

            ' Slot records are 32 bytes apart, starting at &H12A: slot index 0 reads from &H12A
            ' and index 1 from &H14A, each read taking 10 bytes.
            xData = &H12A + idx * &H20
            CmdData = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, xData, 10)
            ' A failed read becomes ten zero bytes; the second byte is then 0, so the slot takes
            ' the local branch.
            If CmdData Is Nothing Then CmdData = New Byte(9) {}

            ' A second byte other than &HF marks a local record, decoded from all ten bytes; &HF
            ' marks a remote record, whose third byte selects the remote device.
            If CmdData(1) <> &HF Then
                LocalRemoteArray(idx).selectedIndex = 0
                DS = NCDLib.ReactorV2.CommandToText(CmdData(0), CmdData(1), CmdData(2), CmdData(3), CmdData(4), CmdData(5), CmdData(6), CmdData(7), CmdData(8), CmdData(9))
            Else
                Try
                    ' Values 0 to 15 pick the matching "Remote Device" entry; any other value
                    ' leaves the selector's current choice unchanged.
                    Select Case CmdData(2)
                        Case 0
                            LocalRemoteArray(idx).selectedItem = "Remote Device 0"
                        Case 1
                            LocalRemoteArray(idx).selectedItem = "Remote Device 1"
                        Case 2
                            LocalRemoteArray(idx).selectedItem = "Remote Device 2"
                        Case 3
                            LocalRemoteArray(idx).selectedItem = "Remote Device 3"
                        Case 4
                            LocalRemoteArray(idx).selectedItem = "Remote Device 4"
                        Case 5
                            LocalRemoteArray(idx).selectedItem = "Remote Device 5"
                        Case 6
                            LocalRemoteArray(idx).selectedItem = "Remote Device 6"
                        Case 7
                            LocalRemoteArray(idx).selectedItem = "Remote Device 7"
                        Case 8
                            LocalRemoteArray(idx).selectedItem = "Remote Device 8"
                        Case 9
                            LocalRemoteArray(idx).selectedItem = "Remote Device 9"
                        Case 10
                            LocalRemoteArray(idx).selectedItem = "Remote Device 10"
                        Case 11
                            LocalRemoteArray(idx).selectedItem = "Remote Device 11"
                        Case 12
                            LocalRemoteArray(idx).selectedItem = "Remote Device 12"
                        Case 13
                            LocalRemoteArray(idx).selectedItem = "Remote Device 13"
                        Case 14
                            LocalRemoteArray(idx).selectedItem = "Remote Device 14"
                        Case 15
                            LocalRemoteArray(idx).selectedItem = "Remote Device 15"
                    End Select

                    ' For remote records the device byte is skipped: the first byte is reduced by
                    ' 2, bytes 3 to 9 follow, and the last two arguments are padded with zeros.
                    DS = NCDLib.ReactorV2.CommandToText(CmdData(0) - 2, CmdData(3), CmdData(4), CmdData(5), CmdData(6), CmdData(7), CmdData(8), CmdData(9), 0, 0)

                Catch ex As Exception
                    ' Any failure in the remote branch leaves an empty description, so the
                    ' selection step below fails too and this slot is reported as disabled.
                    DS = ""
                    MsgBox("Remote Device is No-Longer Available.  You will need to reconfigure Remote data sources.")
                End Try
            End If

            ' The list must be populated before DS is selected, because the selection below can
            ' only match entries that already exist.
            PopulateDataSource(idx)

            Try
                DataSources(idx).SelectedItem = DS
                ' The list names the current sensor type (EEPROM 238) after the channel; the record does not.
                If DataSources(idx).SelectedIndex < 0 And DS.StartsWith("Current Monitoring") Then DataSources(idx).SelectedIndex = DataSources(idx).FindString(DS.Substring(0, 39))
                ' Throwing here sends an unmatched description into the same handling as an
                ' exception from the selection itself.
                If DataSources(idx).SelectedIndex < 0 Then Throw New ArgumentException(DS)
            Catch ex As Exception
                ' Slot numbers are collected one-based with a trailing space: failures at indexes
                ' 2 and 5 give "3 6 ", which fits the message text that follows.
                DS_Text = DS_Text + ((idx + 1).ToString + " ")
                ReplaceNeeded = True
                ' Falls back to the first entry when the list has any, so each failed slot still
                ' shows a valid choice.
                If DataSources(idx).Items.Count > 0 Then DataSources(idx).SelectedIndex = 0
            End Try


        Next

        If ReplaceNeeded Then
            MsgBox("Data Sources " & DS_Text & "are not available on the controller you are using.  These data sources have been disabled.")
        End If

        ' LoadingForm is cleared only after every slot has been set, so code that checks it can
        ' tell startup selections from user changes.
        LoadingForm = False

        Timer1.Enabled = True
        Me.Enabled = True

        ' Saved push settings are applied after the timer starts and the form is enabled, and
        ' after the data sources are chosen.
        LoadPushSettings()

        ProgressBar1.Visible = False

        ' When frmBASE reports the ZigBee API on port 2, push output is forced to port 1 and port
        ' 2 cannot be chosen.
        If frmBASE.ZigBeeAPI_Port2 Then
            PushPort1.Checked = True
            PushPort2.Enabled = False
        Else
            PushPort2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Opens the address with the system's default handler; any failure to start it is ignored
    ''' silently.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LinkTo("http://assets.ixnevan.com/QSG/AD8_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Maps a zero-based slot index to its combo box's SelectedIndex, which is -1 when nothing is
    ''' selected; an index outside 0 to 15 returns 0.
    ''' </summary>
    Public Function DataSourceSelection(ByVal Index As Integer)
        Dim Answer

        Answer = 0

        Select Case Index
            Case 0
                Answer = DS1.SelectedIndex
            Case 1
                Answer = DS2.SelectedIndex
            Case 2
                Answer = DS3.SelectedIndex
            Case 3
                Answer = DS4.SelectedIndex
            Case 4
                Answer = DS5.SelectedIndex
            Case 5
                Answer = DS6.SelectedIndex
            Case 6
                Answer = DS7.SelectedIndex
            Case 7
                Answer = DS8.SelectedIndex
            Case 8
                Answer = DS9.SelectedIndex
            Case 9
                Answer = DS10.SelectedIndex
            Case 10
                Answer = DS11.SelectedIndex
            Case 11
                Answer = DS12.SelectedIndex
            Case 12
                Answer = DS13.SelectedIndex
            Case 13
                Answer = DS14.SelectedIndex
            Case 14
                Answer = DS15.SelectedIndex
            Case 15
                Answer = DS16.SelectedIndex
        End Select


        Return Answer

    End Function
    ''' <summary>
    ''' Returns the displayed text of the slot's combo box for indexes 0 to 15, and an empty string
    ''' for any other index.
    ''' </summary>
    Public Function DataSourceDescription(ByVal Index As Integer)
        Dim Answer

        Answer = ""

        Select Case Index
            Case 0
                Answer = DS1.Text
            Case 1
                Answer = DS2.Text
            Case 2
                Answer = DS3.Text
            Case 3
                Answer = DS4.Text
            Case 4
                Answer = DS5.Text
            Case 5
                Answer = DS6.Text
            Case 6
                Answer = DS7.Text
            Case 7
                Answer = DS8.Text
            Case 8
                Answer = DS9.Text
            Case 9
                Answer = DS10.Text
            Case 10
                Answer = DS11.Text
            Case 11
                Answer = DS12.Text
            Case 12
                Answer = DS13.Text
            Case 13
                Answer = DS14.Text
            Case 14
                Answer = DS15.Text
            Case 15
                Answer = DS16.Text
        End Select


        Return Answer

    End Function

End Class
