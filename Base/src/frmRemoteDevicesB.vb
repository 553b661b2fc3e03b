' Edits a table of remote-device slots, 16 per page across 16 pages, where each slot holds an
' 8-hex-digit serial, an active flag and tunnel data, all kept in device memory as 16-byte records
' with a checksum byte. Load builds the control arrays, reads the current page's slot records and
' its map record, and numbers the labels. Changing page or closing the form writes every slot and
' the map back for the page in use. Testing a slot stores its record, queries the remote device
' and saves the reply plus six CPU EEPROM bytes into the slot's second record. Download and Upload
' move the whole record range between the expansion module and a .ncd file, and Upload then
' rereads the page.
Imports NCDLib = ConfigurationUtility.NCDLib
Imports System.IO

Public Class frmRemoteDevicesB
    ''' <summary>
    ''' Load reads the device through this straight away and nothing here assigns it, so it has to
    ''' refer to a connected component before the form is shown.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Read once when the form object is created; only TestDevice and ReloadLimits pass it, while
    ''' every record read and write passes True.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Dim config As NcdBaseConfig
    ''' <summary>
    ''' Stays True until Load has finished, so Serial and ChangePage exit early while the controls
    ''' are being filled.
    ''' </summary>
    Public LoadingForm As Boolean = True
    ''' <summary>
    ''' Zero-based page from the page button's Tag minus one, 0 to 15; it picks the slot records at
    ''' &amp;H800 + Page * 32 and the map record at &amp;H7F0 + Page.
    ''' </summary>
    Public Page As Integer
    ''' <summary>
    ''' Last page that was loaded; ChangePage compares against it so only a real change of page
    ''' clears and reloads the slots.
    ''' </summary>
    Public OldPage As Integer
    ''' <summary>
    ''' Set after the current page has been written in ChangePage and cleared after a new page
    ''' loads, so the next page change writes that page again.
    ''' </summary>
    Public Stored As Boolean = False
    ''' <summary>
    ''' The four lists hold the 16 controls of each kind in slot order and are reached late-bound
    ''' (.text, .checked), so a control's Tag minus one must equal its position here.
    ''' </summary>
    Dim SerialArray As New ArrayList
    Dim ActiveArray As New ArrayList
    Dim TestArray As New ArrayList
    Dim StatusArray As New ArrayList

    Private Sub frmRemoteDevices_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Element As Integer
        ' The form is disabled while the 16 writes run so nothing can change the slots mid-save.
        Me.Enabled = False
        ProgressBar1.Visible = True
        ' Each slot is written with the Page still in use, then the map for that page, so the last
        ' edits reach the device before the form goes away.
        For Element = 0 To 15 Step 1
            Call StoreOne(Element)
            ProgressBar1.Value = Element
        Next Element
        Call StoreMap(Page)
        ProgressBar1.Visible = False
        Me.Enabled = True

    End Sub

    Private Sub frmRemoteDevices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Configuration is loaded before anything else because the Download and Upload dialogs
        ' take their starting file name from it.
        config = NcdBaseConfig.Load
        Me.Visible = True
        Page = 0
        ' The arrays must be filled first; LoadSettings, LoadMap and every handler index into
        ' them.
        Call DefineArrays()      'Load Arrays Per Page
        Call LoadSettings()      'Load Settings Per Page
        Call LoadMap(Page)
        Call RefreshLabels()      'Refresh Labels Per Page
        LoadingForm = False
    End Sub

    ''' <summary>
    ''' Add appends, so this runs once, from Load; a second call would put each control in twice and
    ''' the slot indexes would no longer match the Tags.
    ''' </summary>
    Sub DefineArrays()
        SerialArray.Add(SN1)
        SerialArray.Add(SN2)
        SerialArray.Add(SN3)
        SerialArray.Add(SN4)
        SerialArray.Add(SN5)
        SerialArray.Add(SN6)
        SerialArray.Add(SN7)
        SerialArray.Add(SN8)
        SerialArray.Add(SN9)
        SerialArray.Add(SN10)
        SerialArray.Add(SN11)
        SerialArray.Add(SN12)
        SerialArray.Add(SN13)
        SerialArray.Add(SN14)
        SerialArray.Add(SN15)
        SerialArray.Add(SN16)

        ActiveArray.Add(Act1)
        ActiveArray.Add(Act2)
        ActiveArray.Add(Act3)
        ActiveArray.Add(Act4)
        ActiveArray.Add(Act5)
        ActiveArray.Add(Act6)
        ActiveArray.Add(Act7)
        ActiveArray.Add(Act8)
        ActiveArray.Add(Act9)
        ActiveArray.Add(Act10)
        ActiveArray.Add(Act11)
        ActiveArray.Add(ACT12)
        ActiveArray.Add(Act13)
        ActiveArray.Add(Act14)
        ActiveArray.Add(Act15)
        ActiveArray.Add(Act16)

        TestArray.Add(TestDevice1)
        TestArray.Add(TestDevice2)
        TestArray.Add(TestDevice3)
        TestArray.Add(TestDevice4)
        TestArray.Add(TestDevice5)
        TestArray.Add(TestDevice6)
        TestArray.Add(TestDevice7)
        TestArray.Add(TestDevice8)
        TestArray.Add(TestDevice9)
        TestArray.Add(TestDevice10)
        TestArray.Add(TestDevice11)
        TestArray.Add(TestDevice12)
        TestArray.Add(TestDevice13)
        TestArray.Add(TestDevice14)
        TestArray.Add(TestDevice15)
        TestArray.Add(TestDevice16)

        StatusArray.Add(Status1)
        StatusArray.Add(Status2)
        StatusArray.Add(Status3)
        StatusArray.Add(Status4)
        StatusArray.Add(Status5)
        StatusArray.Add(Status6)
        StatusArray.Add(Status7)
        StatusArray.Add(Status8)
        StatusArray.Add(Status9)
        StatusArray.Add(Status10)
        StatusArray.Add(Status11)
        StatusArray.Add(Status12)
        StatusArray.Add(Status13)
        StatusArray.Add(Status14)
        StatusArray.Add(Status15)
        StatusArray.Add(Status16)

    End Sub

    ''' <summary>
    ''' Reads the 16 even records of the current page and shows serial and active flag for each; a
    ''' slot whose read returns Nothing keeps whatever its controls already showed.
    ''' </summary>
    Sub LoadSettings()
        Dim location As Integer
        Dim Element As Integer
        Me.Enabled = False
        ProgressBar1.Visible = True
        ' The buffer is replaced by the array ReadBytesAPI returns.
        Dim inbuff(16) As Byte
        For Element = 0 To 15 Step 1
            Me.Refresh()
            ' Two records per slot, 32 per page; for example page 1, slot 3 gives &H800 + 32 + 6 =
            ' &H826.
            location = &H800 + (Page * 32) + Element * 2
            ' Command 0, 3 with the address low byte then high byte requests one record; StoreOne
            ' writes the same address with command 0, 4.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 3, NCDLib.Math.GetLSB(location), NCDLib.Math.GetMSB(location)})
            ' The 17 bytes are the 16 data bytes followed by the checksum byte that StoreOne
            ' appends.
            inbuff = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, True, 17)
            If inbuff IsNot Nothing Then
                ' Bytes 5 to 8 are the four serial bytes StoreOne writes from the eight hex
                ' characters.
                SerialArray.Item(Element).Text = ConfigurationUtility.NCDLib.Math.DecToHexString(inbuff(5)) + ConfigurationUtility.NCDLib.Math.DecToHexString(inbuff(6)) + ConfigurationUtility.NCDLib.Math.DecToHexString(inbuff(7)) + ConfigurationUtility.NCDLib.Math.DecToHexString(inbuff(8))
                ' Only a value of exactly 1 in byte 0 checks the box; any other value clears it.
                If inbuff(0) = 1 Then
                    ActiveArray.Item(Element).checked = True
                Else
                    ActiveArray.Item(Element).checked = False
                End If
            End If
            ProgressBar1.Value = Element
        Next Element
        ProgressBar1.Visible = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Only colours the box: red for text that cannot be stored as a serial, white otherwise;
    ''' nothing is written to the device here.
    ''' </summary>
    Private Sub Serial(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SN16.TextChanged, SN9.TextChanged, SN8.TextChanged, SN7.TextChanged, SN6.TextChanged, SN5.TextChanged, SN4.TextChanged, SN3.TextChanged, SN2.TextChanged, SN15.TextChanged, SN14.TextChanged, SN13.TextChanged, SN12.TextChanged, SN11.TextChanged, SN10.TextChanged, SN1.TextChanged
        'Serial Numnber box has been changed
        If LoadingForm = True Then Exit Sub
        Dim newcharnum As String
        ' Tag holds the one-based slot number, so Tag 1 maps to index 0.
        Dim Element As Integer = Int(sender.tag) - 1
        Dim Index As Byte
        Dim mystring As String = CStr(sender.text)

        ' Fewer than eight characters is red; longer text passes, but only the first eight are
        ' checked and StoreOne reads only those.
        If Len(mystring) < 8 Then
            SerialArray(Element).Backcolor = Color.Red
            Exit Sub

        Else
            SerialArray(Element).Backcolor = Color.White

        End If

        ' Each of the first eight characters must be 0 to 9 (codes 48 to 57) or upper-case A to F
        ' (65 to 70); lower-case a has code 97, above 70, so it turns the box red.
        For Index = 1 To 8 Step 1
            newcharnum = Asc(Mid(mystring, Index, 1))
            If newcharnum < 48 Then
                SerialArray(Element).Backcolor = Color.Red
                Exit Sub
            ElseIf newcharnum > 57 And newcharnum < 65 Then
                SerialArray(Element).Backcolor = Color.Red
                Exit Sub
            ElseIf newcharnum > 70 Then
                SerialArray(Element).Backcolor = Color.Red
                Exit Sub
            End If
            ' Reset after every accepted character, so the box ends white only when all eight
            ' pass.
            SerialArray(Element).Backcolor = Color.White
        Next Index

    End Sub

    Private Sub Active(ByVal sender As Object, ByVal e As System.EventArgs) Handles Act16.TextChanged, Act15.TextChanged, Act14.TextChanged, Act13.TextChanged, ACT12.TextChanged, Act11.TextChanged, Act10.TextChanged, Act9.TextChanged, Act8.TextChanged, Act7.TextChanged, Act6.TextChanged, Act5.TextChanged, Act4.TextChanged, Act3.TextChanged, Act2.TextChanged, Act1.TextChanged
        'Active has been changed
        Dim Element As Integer = Int(sender.tag) - 1
    End Sub

    ''' <summary>
    ''' Builds a tunnel for one slot: marks it active, stores its serial record, asks the remote
    ''' device through the slot's global number, and saves the reply plus six EEPROM bytes in the
    ''' slot's odd record.
    ''' </summary>
    Private Sub TestDevice(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestDevice16.Click, TestDevice15.Click, TestDevice14.Click, TestDevice13.Click, TestDevice12.Click, TestDevice11.Click, TestDevice10.Click, TestDevice9.Click, TestDevice8.Click, TestDevice7.Click, TestDevice6.Click, TestDevice5.Click, TestDevice4.Click, TestDevice3.Click, TestDevice2.Click, TestDevice1.Click
        'Test Device Selected
        Dim Element As Integer = Int(sender.tag) - 1
        Dim ReadBuffer(10) As Byte
        Dim LocationBuffer() As Byte
        Dim Location As Integer
        ' The slot is checked before StoreOne so the stored record carries an active flag of 1.
        ActiveArray.Item(Element).checked = True
        ActiveArray.Item(Element).Enabled = True
        StatusArray.Item(Element).text = "Building Tunnel to Remote Device...."
        ' Storing first puts the current serial and flag in the device before the tunnel command
        ' refers to this slot.
        Call StoreOne(Element)
        StatusArray.Item(Element).text = "Tunnel Location Stored, Accessing...."
        ' The second byte is the global slot number, the same number RefreshLabels shows; page 2,
        ' slot 3 sends 35, and the largest, 15 * 16 + 15 = 255, still fits a byte.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {15, Element + (Page * 16), 254, 53, 243, 4})
        ' A Nothing reply means no answer, handled in the last Else; otherwise its first five
        ' bytes go into the tunnel record.
        ReadBuffer = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 5)
        If ReadBuffer IsNot Nothing Then
            ' The six bytes come from fixed CPU EEPROM location 1018.
            Location = 1018
            LocationBuffer = ConfigurationUtility.NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, Location, 6)
            If LocationBuffer IsNot Nothing Then
                ' Five reply bytes and six EEPROM bytes make the first 11 data bytes of the odd
                ' record.
                Call StoreTwo(Element, ReadBuffer(0), ReadBuffer(1), ReadBuffer(2), ReadBuffer(3), ReadBuffer(4), LocationBuffer(0), LocationBuffer(1), LocationBuffer(2), LocationBuffer(3), LocationBuffer(4), LocationBuffer(5))
                StatusArray.Item(Element).text = "Tunnel Built!"
                StatusArray.Item(Element).backcolor = Color.LightGreen
            Else
                StatusArray.Item(Element).text = "Tunnel Location Could Not Be Read."
                ActiveArray.Item(Element).checked = False
                ActiveArray.Item(Element).Enabled = False
                StatusArray.Item(Element).backcolor = Color.Yellow
            End If
        Else
            ' On failure the checkbox is cleared and disabled, so the slot cannot be marked active
            ' again until a test succeeds or a page reload enables it.
            StatusArray.Item(Element).text = "Remote Device Not Accessible."
            ActiveArray.Item(Element).checked = False
            ActiveArray.Item(Element).Enabled = False
            StatusArray.Item(Element).backcolor = Color.Yellow
        End If


    End Sub


    ''' <summary>
    ''' Writes the slot's even record: byte 0 active flag, bytes 2 and 3 fixed values, bytes 5 to 8
    ''' the serial, the rest zero, then a checksum.
    ''' </summary>
    Sub StoreOne(ByVal Element As Integer)
        Dim checknum As Integer
        ' Sixteen data bytes are sent from indexes 0 to 15; the array's last element is not sent.
        Dim XMLBuff(16) As Integer
        Dim index As Integer
        Dim RecordIndex As Integer
        If ActiveArray.Item(Element).checked = True Then
            XMLBuff(0) = 1
        Else
            XMLBuff(0) = 0
        End If
        XMLBuff(1) = 0
        ' These fixed bytes are written every time and LoadSettings does not read them back.
        XMLBuff(2) = &H13
        XMLBuff(3) = &HA2
        XMLBuff(4) = 0
        ' Characters 1-2, 3-4, 5-6 and 7-8 become one byte each; "4A5B6C7D" gives 74, 91, 108 and
        ' 125.
        XMLBuff(5) = ConfigurationUtility.NCDLib.Math.HexStringToDec(Mid(SerialArray.Item(Element).text, 1, 2))
        XMLBuff(6) = ConfigurationUtility.NCDLib.Math.HexStringToDec(Mid(SerialArray.Item(Element).text, 3, 2))
        XMLBuff(7) = ConfigurationUtility.NCDLib.Math.HexStringToDec(Mid(SerialArray.Item(Element).text, 5, 2))
        XMLBuff(8) = ConfigurationUtility.NCDLib.Math.HexStringToDec(Mid(SerialArray.Item(Element).text, 7, 2))
        'Checksum Send

        checknum = 0
        ' The checksum is the low byte of the sum of the 16 data bytes; active 1, the fixed 19 and
        ' 162, and the serial above sum to 580, and 580 And 255 = 68.
        For index = 0 To 15 Step 1
            checknum = checknum + XMLBuff(index)
        Next index
        checknum = checknum And 255

        ' Even record of the slot, matching the address LoadSettings reads.
        RecordIndex = &H800 + (Page * &H20) + (Element * 2)
        ' Frame of 21 bytes: 0, 4, address low, address high, 16 data bytes and the checksum; the
        ' Integer values are narrowed to Byte here, so each must stay in 0 to 255.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 4, ConfigurationUtility.NCDLib.Math.GetLSB(RecordIndex), ConfigurationUtility.NCDLib.Math.GetMSB(RecordIndex), XMLBuff(0), XMLBuff(1), XMLBuff(2), XMLBuff(3), XMLBuff(4), XMLBuff(5), XMLBuff(6), XMLBuff(7), XMLBuff(8), XMLBuff(9), XMLBuff(10), XMLBuff(11), XMLBuff(12), XMLBuff(13), XMLBuff(14), XMLBuff(15), checknum})

    End Sub

    ''' <summary>
    ''' Writes the slot's odd record: the 11 given bytes in order, bytes 11 to 15 zero, then the
    ''' same low-byte checksum as StoreOne.
    ''' </summary>
    Sub StoreTwo(ByVal Element As Integer, ByVal DID1 As Byte, ByVal DID2 As Byte, ByVal DID3 As Byte, ByVal DID4 As Byte, ByVal DID5 As Byte, ByVal DID6 As Byte, ByVal DID7 As Byte, ByVal DID8 As Byte, ByVal DID9 As Byte, ByVal DID10 As Byte, ByVal DID11 As Byte)
        Dim checknum As Integer
        Dim XMLBuff(16) As Integer
        Dim index As Integer
        Dim RecordIndex As Integer
        XMLBuff(0) = DID1
        XMLBuff(1) = DID2
        XMLBuff(2) = DID3
        XMLBuff(3) = DID4
        XMLBuff(4) = DID5
        XMLBuff(5) = DID6
        XMLBuff(6) = DID7
        XMLBuff(7) = DID8
        XMLBuff(8) = DID9
        XMLBuff(9) = DID10
        XMLBuff(10) = DID11

        checknum = 0
        For index = 0 To 15 Step 1
            checknum = checknum + XMLBuff(index)
        Next index
        checknum = checknum And 255

        ' One past the even record; page 1, slot 3 gives &H827.
        RecordIndex = &H800 + (Page * &H20) + (Element * 2 + 1)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 4, ConfigurationUtility.NCDLib.Math.GetLSB(RecordIndex), ConfigurationUtility.NCDLib.Math.GetMSB(RecordIndex), XMLBuff(0), XMLBuff(1), XMLBuff(2), XMLBuff(3), XMLBuff(4), XMLBuff(5), XMLBuff(6), XMLBuff(7), XMLBuff(8), XMLBuff(9), XMLBuff(10), XMLBuff(11), XMLBuff(12), XMLBuff(13), XMLBuff(14), XMLBuff(15), checknum})

    End Sub

    ''' <summary>
    ''' Writes one record per page with one byte per slot, 1 where the checkbox is checked; the
    ''' parameter hides the Page field and callers pass that field.
    ''' </summary>
    Sub StoreMap(ByVal Page As Byte)
        Dim checknum As Integer
        Dim XMLBuff(16) As Integer
        Dim index As Integer
        Dim RecordIndex As Integer
        For index = 0 To 15 Step 1
            If ActiveArray.Item(index).Checked = True Then
                XMLBuff(index) = 1
            Else
                XMLBuff(index) = 0
            End If
        Next index
        checknum = 0
        For index = 0 To 15 Step 1
            checknum = checknum + XMLBuff(index)
        Next index
        ' The 16 bytes are 0 or 1, so the checksum equals the number of active slots; three active
        ' slots give 3.
        checknum = checknum And 255
        ' Sixteen map records, &H7F0 to &H7FF, sit directly below the slot records that start at
        ' &H800.
        RecordIndex = &H7F0 + (Page * &H1)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 4, ConfigurationUtility.NCDLib.Math.GetLSB(RecordIndex), ConfigurationUtility.NCDLib.Math.GetMSB(RecordIndex), XMLBuff(0), XMLBuff(1), XMLBuff(2), XMLBuff(3), XMLBuff(4), XMLBuff(5), XMLBuff(6), XMLBuff(7), XMLBuff(8), XMLBuff(9), XMLBuff(10), XMLBuff(11), XMLBuff(12), XMLBuff(13), XMLBuff(14), XMLBuff(15), checknum})

    End Sub

    ''' <summary>
    ''' Reads the page's map record and uses each byte to enable or disable the slot's checkbox; the
    ''' checked state itself comes from LoadSettings.
    ''' </summary>
    Sub LoadMap(ByVal Page As Integer)
        Dim inbuff(16) As Byte
        Dim Index As Integer
        Dim RecordIndex As Integer
        RecordIndex = &H7F0 + (Page * &H1)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {0, 3, ConfigurationUtility.NCDLib.Math.GetLSB(RecordIndex), ConfigurationUtility.NCDLib.Math.GetMSB(RecordIndex)})
        inbuff = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, True, 17)
        If inbuff IsNot Nothing Then
            For Index = 0 To 15 Step 1
                ' Only a byte of exactly 1 enables the box, and on a failed read the enabled
                ' states stay as they were.
                If inbuff(Index) = 1 Then
                    ActiveArray.Item(Index).enabled = True
                Else
                    ActiveArray.Item(Index).enabled = False
                End If
            Next Index
        End If
    End Sub

    Private Sub Status(ByVal sender As Object, ByVal e As System.EventArgs) Handles Status16.TextChanged, Status15.TextChanged, Status14.TextChanged, Status13.TextChanged, Status12.TextChanged, Status11.TextChanged, Status10.TextChanged, Status9.TextChanged, Status8.TextChanged, Status7.TextChanged, Status6.TextChanged, Status5.TextChanged, Status4.TextChanged, Status3.TextChanged, Status2.TextChanged, Status1.TextChanged
    End Sub
    ''' <summary>
    ''' Both the page button being left and the one being chosen raise CheckedChanged, so this runs
    ''' for each of them.
    ''' </summary>
    Private Sub ChangePage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P16.CheckedChanged, P15.CheckedChanged, P14.CheckedChanged, P13.CheckedChanged, P12.CheckedChanged, P11.CheckedChanged, P10.CheckedChanged, P9.CheckedChanged, P8.CheckedChanged, P7.CheckedChanged, P6.CheckedChanged, P5.CheckedChanged, P4.CheckedChanged, P3.CheckedChanged, P2.CheckedChanged, P1.CheckedChanged
        'New Page Selected
        Dim Element As Integer
        If LoadingForm = True Then Exit Sub
        ' The store runs while Page still holds the page being left, so its slots and map go to
        ' that page's records.
        If Stored = False Then
            Me.Enabled = False
            ProgressBar1.Visible = True
            For Element = 0 To 15 Step 1
                Call StoreOne(Element)
                ProgressBar1.Value = Element
            Next Element
            Call StoreMap(Page)
            ProgressBar1.Visible = False
            Me.Enabled = True
            Stored = True
        End If

        ' Tag holds the one-based page number.
        Page = Int(sender.tag) - 1

        ' Status and checkboxes are reset before reading; serial boxes are not, so a slot whose
        ' read fails still shows the serial from the previous page.
        If OldPage <> Page Then 'New page was selected. Clear all data for new page.
            OldPage = Page
            For Element = 0 To 15 Step 1
                StatusArray.Item(Element).backcolor = Color.Gainsboro
                StatusArray.Item(Element).text = ""
                ActiveArray.Item(Element).checked = False
                ActiveArray.Item(Element).Enabled = False
            Next Element
            ' Labels are renumbered before the reads so they match the page while the progress bar
            ' runs.
            Call RefreshLabels()      'Refresh Labels Per Page
            Call LoadSettings()
            Call LoadMap(Page)
            ' Cleared so the next page change writes this newly loaded page.
            Stored = False
        End If
    End Sub
    ''' <summary>
    ''' Shows each slot's global number, Page * 16 plus its position; page 3 shows 48 to 63.
    ''' </summary>
    Sub RefreshLabels()
        L1.Text = Page * 16 + 0
        L2.Text = Page * 16 + 1
        L3.Text = Page * 16 + 2
        L4.Text = Page * 16 + 3
        L5.Text = Page * 16 + 4
        L6.Text = Page * 16 + 5
        L7.Text = Page * 16 + 6
        L8.Text = Page * 16 + 7
        L9.Text = Page * 16 + 8
        L10.Text = Page * 16 + 9
        L11.Text = Page * 16 + 10
        L12.Text = Page * 16 + 11
        L13.Text = Page * 16 + 12
        L14.Text = Page * 16 + 13
        L15.Text = Page * 16 + 14
        L16.Text = Page * 16 + 15
    End Sub

    Function GetLastUsedFilename() As String
        Return config.RemoteAccessFilePath
    End Function

    ''' <summary>
    ''' Saved at once, so the chosen path is kept even if the transfer that follows fails.
    ''' </summary>
    Sub SetLastUsedFilename(ByVal lastFile As String)
        config.RemoteAccessFilePath = lastFile
        config.Save()
    End Sub

    ''' <summary>
    ''' Sends a fixed four-byte command; Upload calls it last, after writing the blocks and
    ''' rereading the page.
    ''' </summary>
    Sub ReloadLimits()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &H21, &H8C, &H63})
    End Sub

    ''' <summary>
    ''' Copies blocks &amp;H800 to &amp;H9FF, the slot records of all 16 pages, from the expansion
    ''' module into a file image and writes the image to the chosen .ncd file.
    ''' </summary>
    Private Sub Download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Download.Click


        SaveFileDialog1.FileName = GetLastUsedFilename() 'action adds *.ncd file name
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim index As Integer
            RSSI.Value = 0
            RSSI.Visible = True
            Dim block(32) As Byte
            ' 512 blocks of 16 bytes fill offsets 0 to 8191 of this buffer; the rest stays zero.
            Dim configuration(33024) As Byte

            Dim address, myaddress As Integer
            address = 0
            myaddress = 0
            ' Upper bound &H40 gives 65 elements; only the first 64 reach the file, and byte 6
            ' flags that the module data is present.
            Dim deviceinfo(1 + &H40 - 1) As Byte
            ' File image of &H204000 bytes (plus one unused element) with the module data at
            ' offset 198144.
            Dim filelenbuf(&H204000) As Byte
            For index = 0 To 33024 Step 1
                configuration(index) = 0
            Next index
            Dim i As Integer
            For i = 0 To 33024 Step 1
                configuration(i) = 0
            Next i
            ' Without the module the file is still written, all zeros with flag byte 6 left at 0,
            ' which Upload then skips.
            If frmBASE.TLEEExpansionModuleInstalled = True Then

                ' &H9FF is the odd record of page index 15, slot index 15: &H800 + 15 * 32 + 15 *
                ' 2 + 1.
                For i = &H800 To &H9FF Step 1
                    ' With 512 blocks, (i - &H800) / 5 rises to 102, so the check keeps the value
                    ' at or below RSSI.Maximum.
                    If Int((i - &H800) / &H5) <= RSSI.Maximum Then
                        RSSI.Value = Int((i - &H800) / &H5)
                    Else
                    End If
                    ' Block i lands at offset (i - &H800) * 16, so &H826 lands at 608; a block
                    ' that returns Nothing leaves its 16 bytes zero.
                    block = CType(ConfigurationUtility.NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, (i)), Byte())
                    If block IsNot Nothing Then Array.Copy(block, 0, configuration, (i - &H800) * 16, 16)
                Next i

                deviceinfo(6) = 1
                ' 33024 bytes go to offset 198144, the offset Upload copies back from.
                Array.Copy(configuration, 0, filelenbuf, 198144, 33024)
            End If
            'Need to find NCD File Path. Looking for Dir only to save file in future.
            Call SetLastUsedFilename(SaveFileDialog1.FileName)

            Dim myfile As String = SaveFileDialog1.FileName
            Try
                Using bw As New BinaryWriter(File.Open(myfile, FileMode.Create))
                    Dim curlen As Integer
                    Dim fulllen As Integer
                    Dim version As Integer
                    version = 1
                    ' Taken from the array lengths, 65 + &H204001, not from the byte counts
                    ' written below.
                    fulllen = deviceinfo.Length + filelenbuf.Length
                    curlen = 0
                    ' File layout: Int32 version, Int32 length, 64 bytes of device info, then
                    ' &H204000 bytes of image.
                    bw.Write(version)
                    bw.Write(fulllen)
                    bw.Write(deviceinfo, 0, &H40)
                    bw.Write(filelenbuf, 0, &H204000)
                    bw.Flush()
                    bw.Close()
                End Using
            Catch ex As Exception
                ' Any failure opening or writing the file surfaces as a new exception with only
                ' this fixed message.
                Throw New Exception("Write ncd file failure")
            End Try
        End If
        RSSI.Visible = False
    End Sub

    ''' <summary>
    ''' Reads a .ncd file in the layout Download writes and, when its flag byte is set and the
    ''' module is installed, writes its 512 blocks back to &amp;H800 to &amp;H9FF.
    ''' </summary>
    Private Sub Upload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Upload.Click

        RSSI.Value = 0
        RSSI.Visible = True
        Dim address As Integer
        Dim filelenbuf(33024) As Byte
        address = 0
        Dim deviceinfo(&H40) As Byte ' used to hold devicedata for file
        Dim configuration(&H204000) As Byte
        'Need to find last file path. Looking for file only to open last used one.
        OpenFileDialog1.FileName = GetLastUsedFilename()

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Call SetLastUsedFilename(OpenFileDialog1.FileName)
            Dim infilename As String
            infilename = OpenFileDialog1.FileName
            Try
                ' FileMode.Open requires the file to exist; a read failure shows the message and
                ' leaves the device untouched.
                Using br As New BinaryReader(File.Open(infilename, FileMode.Open))
                    Dim version As Integer
                    Dim fulllen As Integer
                    version = br.ReadInt32
                    fulllen = br.ReadInt32
                    If fulllen <> &H7D0 Then
                    End If
                    deviceinfo = br.ReadBytes(&H40)
                    configuration = br.ReadBytes(&H204000)
                    br.Close()
                End Using
            Catch ex As Exception
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try
            ' Byte 6 is the flag Download sets only when the module was installed at save time.
            If deviceinfo(6) = 1 And frmBASE.TLEEExpansionModuleInstalled = True Then
                Dim i As Integer
                For i = 0 To 33024 Step 1
                    filelenbuf(i) = 0
                Next i
                ' Same offset and length Download copies into, so block order is kept.
                Array.Copy(configuration, 198144, filelenbuf, 0, 33024)
                Dim fePoint As Integer
                fePoint = 0
                Dim FullBuffer(15) As Byte

                For fePoint = &H800 To &H9FF Step 1
                    If Int((fePoint - &H800) / &H5) <= RSSI.Maximum Then
                        RSSI.Value = Int((fePoint - &H800) / &H5)
                    Else
                    End If

                    ' Block n of the file image goes back to address &H800 + n, the address it was
                    ' read from.
                    Array.Copy(filelenbuf, (fePoint - &H800) * 16, FullBuffer, 0, 16)
                    ConfigurationUtility.NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, (fePoint), FullBuffer)
                Next fePoint
            End If

            ' The page is reread from the device so the form shows what was just written.
            Call LoadSettings()
            Call LoadMap(Page)
            Call RefreshLabels()
            Call ReloadLimits()
        End If
        RSSI.Visible = False
    End Sub

    ''' <summary>
    ''' Process.Start hands the address to the system's default handler; any exception is swallowed,
    ''' so a failure does nothing visible.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Fusion_Remote_Access_Quick_Start_Guide.pdf")
    End Sub
End Class
