' Lets this form set up, over the NCDLib link, which sensor each of sixteen rows reads and how
' long a remote sensor may stay silent. LoadMap fills each row's local/remote list from a table of
' 16 flag bytes read from the device. Choosing an entry refills that row's data source list, from
' frmBASE fields for a local sensor or from LoadDeviceID for a remote one. LoadTimeoutValues reads
' all sixteen timeouts in one block. Any change writes the whole block back with a checksum and
' then calls ReloadLimits. Event handlers return early while LoadingForm is True, so filling
' controls during load writes nothing.
Option Strict Off

Imports System.Threading
Imports ConfigurationUtility
Partial Public Class frmDataCollector_Remote
    Inherits Form



    ''' <summary>
    ''' Sends a three-byte command carrying Addr and reads one byte back through Confirm. A failed
    ''' read, which Confirm reports as -1, comes back as 0, so callers cannot tell an empty location
    ''' from a lost reply.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, Addr})
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function

    ''' <summary>
    ''' Returns the byte read from the device, or -1 on failure, after showing a message box. Both
    ''' GetEE and any other caller get the raw -1.
    ''' </summary>
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm = -1 Then MsgBox("Communications Error.  Device did not respond as expected.")
    End Function

    Private Sub LocalRemote(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalRemote1.SelectedIndexChanged, LocalRemote2.SelectedIndexChanged, LocalRemote3.SelectedIndexChanged, LocalRemote4.SelectedIndexChanged, LocalRemote5.SelectedIndexChanged, LocalRemote6.SelectedIndexChanged, LocalRemote7.SelectedIndexChanged, LocalRemote8.SelectedIndexChanged, LocalRemote9.SelectedIndexChanged, LocalRemote10.SelectedIndexChanged, LocalRemote11.SelectedIndexChanged, LocalRemote12.SelectedIndexChanged, LocalRemote13.SelectedIndexChanged, LocalRemote14.SelectedIndexChanged, LocalRemote15.SelectedIndexChanged, LocalRemote16.SelectedIndexChanged
        If LoadingForm = True Then Exit Sub
        ' Tag holds the row number counted from 1, so a Tag of "3" selects index 2 in DataSources
        ' and the other arrays. The late-bound calls on sender depend on Option Strict Off.
        Dim TempVal As Integer = Int(sender.tag) - 1
        Dim TempCmd As Integer = sender.SelectedIndex
        PopulateDataSource(TempVal)
        ' The Try lets an empty list pass quietly, for example a remote entry that matched no case
        ' in PopulateDataSource.
        Try
            DataSources(TempVal).selectedindex = 0      ' Change the selection to the local sensor for this device.
        Catch ex As Exception

        End Try

        Dim i As Integer
        ' Rebuilds visibility for all sixteen rows, not just the one that changed. A timeout
        ' control shows only for rows whose selection is not index 0, which LoadMap always fills
        ' with the local entry.
        For i = 0 To 15
            If LocalRemoteArray(i).selectedIndex = 0 Then
                RemoteSensorTimeoutArray(i).visible = False
            Else
                RemoteSensorTimeoutArray(i).visible = True
            End If
        Next

    End Sub

    ''' <summary>
    ''' Clears and refills one row's data source list. Index 0 means local, so the five frmBASE
    ''' values are used. Otherwise the item text picks which device block to read.
    ''' </summary>
    Public Sub PopulateDataSource(ByVal Element As Integer)
        DataSources(Element).Items.clear
        If LocalRemoteArray(Element).SelectedIndex = 0 Then
            PopulateEachDropMenu(Element, frmBASE.A, frmBASE.B, frmBASE.C, frmBASE.D, frmBASE.E)
        Else
            ' Matches on the exact text "Remote Device n" that LoadMap adds, so changing that
            ' wording there breaks this match. Any item that matches no case leaves the list
            ' empty.
            Select Case LocalRemoteArray(Element).SelectedItem
                Case Is = "Remote Device 0"
                    Dim DeviceBytes() As Byte = LoadDeviceID(0)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 1"
                    Dim DeviceBytes() As Byte = LoadDeviceID(1)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 2"
                    Dim DeviceBytes() As Byte = LoadDeviceID(2)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 3"
                    Dim DeviceBytes() As Byte = LoadDeviceID(3)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 4"
                    Dim DeviceBytes() As Byte = LoadDeviceID(4)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 5"
                    Dim DeviceBytes() As Byte = LoadDeviceID(5)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 6"
                    Dim DeviceBytes() As Byte = LoadDeviceID(6)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 7"
                    Dim DeviceBytes() As Byte = LoadDeviceID(7)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 8"
                    Dim DeviceBytes() As Byte = LoadDeviceID(8)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 9"
                    Dim DeviceBytes() As Byte = LoadDeviceID(9)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 10"
                    Dim DeviceBytes() As Byte = LoadDeviceID(10)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 11"
                    Dim DeviceBytes() As Byte = LoadDeviceID(11)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 12"
                    Dim DeviceBytes() As Byte = LoadDeviceID(12)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 13"
                    Dim DeviceBytes() As Byte = LoadDeviceID(13)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 14"
                    Dim DeviceBytes() As Byte = LoadDeviceID(14)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
                Case Is = "Remote Device 15"
                    Dim DeviceBytes() As Byte = LoadDeviceID(15)
                    PopulateEachDropMenu(Element, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4))
            End Select
        End If
        DataSources(Element).refresh
    End Sub

    ''' <summary>
    ''' Reads the 17-byte block for one remote device and returns it as an Object, because no return
    ''' type is declared. Only the first five bytes are used by PopulateDataSource.
    ''' </summary>
    Public Function LoadDeviceID(ByVal Block As Integer)
        Dim Bytes(16) As Byte
        ' Each device takes two address steps above &H800 and starts at the odd one. Block 3 gives
        ' &H800 + 7 = &H807, sent as LSB &H07 and MSB &H08.
        Block = &H800 + (Block * 2 + 1)
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&H0, &H3, NCDLib.Math.GetLSB(CUShort(Block)), NCDLib.Math.GetMSB(CUShort(Block))})
        Bytes = NCDLib.ReadBytesAPI(NCDComponent1, True, 17)
        If Not Bytes Is Nothing Then
            LoadDeviceID = Bytes
        Else
            ' If nothing is read, a zeroed 17-byte array is returned so that callers can still
            ' index bytes 0 through 4.
            ReDim Bytes(16)
            Bytes(0) = &H0
            Bytes(1) = &H0
            Bytes(2) = &H0
            Bytes(3) = &H0
            Bytes(4) = &H0
            LoadDeviceID = Bytes
        End If
    End Function


    Private Sub SensorCell(ByVal sender As Object, ByVal e As System.EventArgs)
        If LoadingForm = True Then Exit Sub
        Dim TempVal As Integer = Int(sender.tag) - 1
        Dim TempCmd As Integer = sender.SelectedIndex
    End Sub


    ''' <summary>
    ''' Must run before any row is chosen, since it fills every list that the handlers read.
    ''' </summary>
    Public Sub LoadMap()
        Visible = True
        Refresh()
        Dim i As Integer
        Dim j As Integer
        For i = 0 To 15
            ' Index 0 of each list is always the local entry, and the other methods test
            ' SelectedIndex = 0 against it.
            LocalRemoteArray(i).Items.Add("Read Local Sensor")
        Next
        i = 0 : Dim BY(16) As Byte
        i = &H7F0 + (i)
        ' Reads a 16-flag table at &H7F0. Flag i equal to 1 adds "Remote Device i" to every row,
        ' so all sixteen lists offer the same set of remote devices. If the read fails, only the
        ' local entry remains.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&H0, &H3, NCDLib.Math.GetLSB(CUShort(i)), NCDLib.Math.GetMSB(CUShort(i))})
        BY = NCDLib.ReadBytesAPI(NCDComponent1, True, 17)
        If Not BY Is Nothing Then
            For j = 0 To 15
                For i = 0 To 15
                    If BY(i) = 1 Then
                        LocalRemoteArray(j).Items.Add("Remote Device " & i.ToString)
                    End If
                Next
            Next
        End If
    End Sub

    Public Sub LoadTimeoutValues()     ' Load all timeout values for each sensor.
        Visible = True
        Refresh()
        Dim i As Integer
        Dim j As Integer : Dim SC(16) As Byte
        ' Uses the same address that SensorTimeout_ValueChanged writes to. Bytes 0 to 15 map one
        ' to one onto the sixteen rows.
        i = &HA79
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&H0, &H3, NCDLib.Math.GetLSB(CUShort(i)), NCDLib.Math.GetMSB(CUShort(i))})
        SC = NCDLib.ReadBytesAPI(NCDComponent1, True, 17)
        If Not SC Is Nothing Then
            For j = 0 To 15
                For i = 0 To 15
                    If LocalRemoteArray(i).selectedIndex = 0 Then               ' check if you are selecting a local or remote sensor.  Local = 0.  Tell humans if remote.
                        RemoteSensorTimeoutArray(i).visible = False
                    Else
                        RemoteSensorTimeoutArray(i).visible = True
                        ' Only rows set to remote get a value from the device. Each byte passes
                        ' through NCDLib.Safe.Limit_8BIT before it is assigned.
                        RemoteSensorTimeoutArray(i).value = NCDLib.Safe.Limit_8BIT(SC(i))
                    End If
                Next
            Next
        End If
    End Sub

    Private Sub SensorTimeout_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SensorTimeout1.ValueChanged, SensorTimeout2.ValueChanged, SensorTimeout3.ValueChanged, SensorTimeout4.ValueChanged, SensorTimeout5.ValueChanged, SensorTimeout6.ValueChanged, SensorTimeout7.ValueChanged, SensorTimeout8.ValueChanged, SensorTimeout9.ValueChanged, SensorTimeout10.ValueChanged, SensorTimeout11.ValueChanged, SensorTimeout12.ValueChanged, SensorTimeout13.ValueChanged, SensorTimeout14.ValueChanged, SensorTimeout15.ValueChanged, SensorTimeout16.ValueChanged
        If LoadingForm = True Then Exit Sub
        Dim Timeout As Integer
        Dim Checksum As Integer
        Dim SensorTimeout(0 To 16) As Integer
        Checksum = 0
        Dim i As Integer
        ' Sends every row's timeout, including hidden local ones, because the device takes the
        ' block as a whole. Negative values become 0.
        For i = 0 To 15
            SensorTimeout(i) = RemoteSensorTimeoutArray(i).Value
            If SensorTimeout(i) < 0 Then SensorTimeout(i) = 0
            Checksum = Checksum + SensorTimeout(i)
        Next
        ' The checksum keeps only the low byte of the sum. Timeouts adding up to 300 give 300 And
        ' 255 = 44.
        Checksum = Checksum And 255
        Timeout = &HA79
        ' Command &H0, &H4 is followed by the address bytes, the sixteen values and the checksum.
        ' Because the array is of Byte type, any value above 255 would raise an overflow error.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&H0, &H4, NCDLib.Math.GetLSB(CUShort(Timeout)), NCDLib.Math.GetMSB(CUShort(Timeout)), SensorTimeout(0), SensorTimeout(1), SensorTimeout(2), SensorTimeout(3), SensorTimeout(4), SensorTimeout(5), SensorTimeout(6), SensorTimeout(7), SensorTimeout(8), SensorTimeout(9), SensorTimeout(10), SensorTimeout(11), SensorTimeout(12), SensorTimeout(13), SensorTimeout(14), SensorTimeout(15), CByte(Checksum)})
        ' Without this call, the device keeps using its old timeouts until its working memory is
        ' loaded again.
        ReloadLimits()

    End Sub

    Public Sub ReloadLimits()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H68})   ' Reload all EEPROM contents into dynamic memory blocks
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens the quick start guide through LinkTo when the label is clicked.
        LinkTo("http://assets.vendor.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub
End Class
