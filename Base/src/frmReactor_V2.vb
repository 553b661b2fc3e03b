' Hosts the configuration hub for a controller reached through NCDComponent1. A command list opens
' child dialogs, each given that same connection; some choices depend on
' frmBASE.TLEEExpansionModuleInstalled and on the byte GetEE reads from address 131. Download
' reads the configuration area (addresses 276–1015) and, with the expansion module, 101 TLEE
' blocks into one fixed-size image, then saves it to a file; Upload writes the flagged sections of
' such a file back. RestoreReactor writes a built-in pattern to addresses 296–1015. Load must run
' before the file buttons, because it fills config, which holds the last used path.
Imports ConfigurationUtility

Public Class frmReactor_V2
    ''' <summary>
    ''' Shared connection handed to every child dialog and used by each read and write in this form.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport once, when the form is created, and passed to every
    ''' WriteBytesAPI and ReadByteAPI call here.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Dim config As NcdBaseConfig

    ''' <summary>
    ''' Opens the address with Process.Start; any exception is caught and discarded, so a failure is
    ''' silent.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        Finally

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    End Sub

    Private Sub Commands_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Commands.SelectedIndexChanged
        ' Each If below compares the selected text independently; the strings are distinct, so at
        ' most one branch opens a dialog per selection change.
        If Commands.SelectedItem.ToString = "Lifetime Counter Controller" Then

            Dim F As New frmFusionLifetimeCounter
            F.NCDComponent1 = NCDComponent1
            F.ShowDialog()
            Me.Refresh()
        End If

        If Commands.SelectedItem.ToString = "Step 1: Remote Device Setup" Then
            If frmBASE.TLEEExpansionModuleInstalled Then
                ' If GetEE fails it returns -1, which is not 15, so a communication failure also
                ' ends in this configuration message.
                If GetEE(131) <> 15 Then
                    MsgBox("Device must be Configured for Remote Access.  Go the the Device Configuration Control Panel, Change UART Interface Technology to: 802.15.4 API Wireless Point to Point")
                    Return
                Else
                    Dim F As New frmRemoteDevicesB
                    F.NCDComponent1 = NCDComponent1
                    F.ShowDialog()
                    Me.Refresh()
                    Return
                End If
            Else
                MsgBox("This Feature Requires Additional Memory.  Please install the TLEE Expansion Module available from vendor.example.")
                Return
            End If
        End If

        If Commands.SelectedItem.ToString = "Step 2: Data Collector Gathers Data from Various Sources and Allows you to Configure Input Limits" Then
            If frmBASE.TLEEExpansionModuleInstalled Then
                ' The choice is the reverse of Step 1: a value other than 15 opens the local
                ' collector, and exactly 15 opens the remote one.
                If GetEE(131) <> 15 Then
                    Dim F As New frmDataCollector
                    F.NCDComponent1 = NCDComponent1
                    F.ShowDialog()
                    Me.Refresh()
                Else
                    Dim F As New frmDataCollector_Remote
                    F.NCDComponent1 = NCDComponent1
                    F.ShowDialog()
                    Me.Refresh()

                End If
            Else

                Dim F As New frmDataCollector
                F.NCDComponent1 = NCDComponent1
                F.ShowDialog()
                Me.Refresh()
            End If

        End If

        If Commands.SelectedItem.ToString = "Step 3: Counter Configuration allows you to Setup Counters for Various Purposes" Then
            Dim F As New frmFusionCounters
            F.NCDComponent1 = NCDComponent1
            F.ShowDialog()
            Me.Refresh()
        End If

        If Commands.SelectedItem.ToString = "Step 4: Timer Configuartion allows you to Setup Timers for Various Purposes" Then
            ' The dialog variant depends only on whether the expansion module is installed.
            If Not frmBASE.TLEEExpansionModuleInstalled Then
                Dim F As New frmFusionTimers
                F.NCDComponent1 = NCDComponent1
                F.ShowDialog()
                Me.Refresh()
            Else
                Dim T As New frmFusionTimersTLEE
                T.NCDComponent1 = NCDComponent1
                T.ShowDialog()
                Me.Refresh()
            End If
        End If

        If Commands.SelectedItem.ToString = "Step 5: Relay Connector Associates Relays with Timers and Counters" Then
            Dim F As New frmConnector
            F.NCDComponent1 = NCDComponent1
            F.ShowDialog()
            Me.Refresh()
        End If

        If Commands.SelectedItem.ToString = "Overview: Watch Over Sensor Values, Counters, and Timers (USB Recomended for High COM Traffic)" Then
            Dim F As New frmoverview
            F.NCDComponent1 = NCDComponent1
            F.ShowDialog()
            Me.Refresh()
        End If

        If Commands.SelectedItem.ToString = "Push Notification: Report Sensor Data to Computers and Servers Spontaneously" Then

            If frmBASE.TLEEExpansionModuleInstalled Then
                Dim F As New frmPush
                F.NCDComponent1 = NCDComponent1
                F.ShowDialog()
                Me.Refresh()
            Else
                MsgBox("This Feature Requires Additional Memory.  Please install the TLEE Expansion Module available from vendor.example.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends FE 35 and the address, then reads one byte. It tries up to 4 times, sleeping 100 ms
    ''' before each try, and stops at the first result other than -1. If every try fails, it shows
    ''' an error and returns -1, so callers comparing the result (such as against 15) treat -1 as an
    ''' ordinary mismatch.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer) As Object
        Dim I As Object
        I = -1
        For i1 As Integer = 1 To 4
            System.Threading.Thread.Sleep(100)
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, Addr})
            I = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If I <> -1 Then
                Exit For
            End If
        Next
        If I = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        Return I
    End Function


    Private Sub Download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Download.Click

        Dim Berr As Integer
        Dim i As Integer
        ' Reads config, so Load must already have run.
        SaveFileDialog1.FileName = GetLastUsedFilename()

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True
            Dim databk(32) As Byte
            Dim ConfigPacket(32 * 1032) As Byte
            Berr = 0
            Dim loc As Integer = 0
            Dim variables(64) As Byte
            ' Indexes 0 to 2113536, though only 2113536 bytes are written out. The configuration
            ' image sits at offset 132096 and the TLEE image at offset 165120.
            Dim FileContents(2113536) As Byte
            Dim kk As Integer

            'fill config with zeros b/c this always programs the whole block
            'this makes it not change unchanged values
            For kk = 0 To 32 * 1032
                ConfigPacket(kk) = 0
            Next

            loc = 276

            Dim NN As Integer

            ' Reads 32 bytes at 276, 308, … up to 980. At 1012 (276 + 32×23) it reads only 4
            ' bytes, so the last byte read is address 1015; the next step, 1044, ends the loop.
            ' The 740 bytes land at packet offsets 0–739, and the progress value at loc 276 is
            ' Int(27.19) = 27.
            Do
                NN = 32
                If loc = 1012 Then
                    NN = 4
                End If
                Berr = Berr + 1
                ProgressBar1.Value = (Int(loc / 1015 * 100))
                databk = NCDLib.ReadExtendedEEPROMonCPU(NCDComponent1, loc, NN)

                If databk IsNot Nothing Then
                    ' Address loc maps to packet offset loc − 276, so the image starts with
                    ' address 276.
                    Array.Copy(databk, 0, ConfigPacket, loc - 276, NN)
                    ' Flag byte 4 tells Upload that the configuration section is present in the
                    ' file.
                    variables(4) = 1
                    ' Copies the whole packet into the file image on each pass; the copy after the
                    ' last pass holds all 740 bytes.
                    Array.Copy(ConfigPacket, 0, FileContents, 1032 * 32 * 4, 32 * 1032) 'filecontents(132096)=config(0)
                Else
                    MsgBox("Error Downloading Configuration from Controller.")
                    ProgressBar1.Visible = False
                    Exit Sub
                End If

                loc = loc + 32
            Loop Until loc > 1015
            ProgressBar1.Value = 100

            ' Clears the packet so the TLEE image does not carry configuration bytes.
            For kk = 0 To 32 * 1032
                ConfigPacket(kk) = 0
            Next

            If frmBASE.TLEEExpansionModuleInstalled Then
                ' Blocks 2600–2700 are 101 blocks of 16 bytes, placed at packet offsets 0–1615. A
                ' block that comes back as Nothing leaves its 16 bytes at zero. The progress value
                ' runs 0–100 and is written only while it is within the bar's maximum.
                For i = 2600 To 2700
                    If (i - 2600) <= ProgressBar1.Maximum Then
                        ProgressBar1.Value = (i - 2600)
                    End If

                    databk = NCDLib.Fusion.LoadTLEEBlock(NCDComponent1, i)

                    If databk IsNot Nothing Then
                        Array.Copy(databk, 0, ConfigPacket, (i - 2600) * 16, 16)
                    End If
                Next
                ' Flag byte 5 marks the TLEE section for Upload.
                variables(5) = 1

                'Copy User Automation code to byte array
                Array.Copy(ConfigPacket, 0, FileContents, 1032 * 32 * 5, 32 * 1032) 'filecontents(165120)=config(0)
            End If

            ' The path is saved to the configuration before the file write is attempted.
            SetLastUsedFilename(SaveFileDialog1.FileName)

            Dim fName As String
            fName = SaveFileDialog1.FileName
            Try

                ' File layout: Int32 1, then Int32 variables.Length + FileContents.Length (65 +
                ' 2113537 = 2113602), then 64 flag bytes, then 2113536 image bytes.
                Using fsNcdFile As New IO.BinaryWriter(IO.File.Open(fName, System.IO.FileMode.Create))
                Dim totalLen As Integer
                Dim magic1 As Integer
                Dim magic2 As Integer

                magic1 = 1
                magic2 = variables.Length + FileContents.Length
                totalLen = 0
                fsNcdFile.Write(magic1)
                fsNcdFile.Write(magic2)
                fsNcdFile.Write(variables, 0, 64)
                fsNcdFile.Write(FileContents, 0, 2113536)
                fsNcdFile.Flush()

                fsNcdFile.Close()
                End Using
            Catch ex As Exception
                ' Any open or write error is rethrown as a new exception with a fixed message, so
                ' the original message is not shown.
                Throw New Exception("Write ncd file failure")
            End Try

        End If
        ProgressBar1.Visible = False

    End Sub

    Private Sub Upload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Upload.Click
        Dim databk2() As Byte

        Dim Berr As Integer
        Dim variables() As Byte
        Dim FileContents() As Byte
        Dim kk As Integer
        Dim NN As Integer
        ProgressBar1.Value = 0
        ProgressBar1.Visible = True
        Dim databk(32) As Byte
        Dim ConfigPacket(32 * 1032) As Byte
        Berr = 0
        ReDim variables(64)
        ReDim FileContents(2113536)
        OpenFileDialog1.FileName = GetLastUsedFilename()
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SetLastUsedFilename(OpenFileDialog1.FileName)
            Dim fName As String
            fName = OpenFileDialog1.FileName
            Try
                Using fs1 As New IO.BinaryReader(IO.File.Open(fName, System.IO.FileMode.Open))
                Dim totalLen As Integer
                Dim totalCode As Integer
                ' The two leading Int32 values are read only to move past the header; neither
                ' controls what follows.
                totalCode = fs1.ReadInt32()
                totalLen = fs1.ReadInt32()
                If totalLen <> 2000 Then
                End If
                ' Byte 4 and byte 5 of these 64 flags decide which sections are uploaded.
                variables = fs1.ReadBytes(64)
                FileContents = fs1.ReadBytes(2113536)
                fs1.Close()
                End Using
            Catch ex As Exception
                ' Any read error, including a missing file, is shown as a message and ends the
                ' upload before anything is written to the device.
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try

            'Upload User Configuration  
            If variables(4) = 1 Then
                For kk = 0 To 32 * 1032
                    ConfigPacket(kk) = 0
                Next

                ' Takes the configuration image from offset 132096, the same place Download put
                ' it.
                Array.Copy(FileContents, 1032 * 32 * 4, ConfigPacket, 0, 32 * 1032)

                ' Berr is the device address here. Writes mirror the download: 32 bytes at 276,
                ' 308, … and 4 bytes at 1012, from packet offset Berr − 276.
                Berr = 276
                Do
                    ProgressBar1.Value = (Int(Berr / 1015 * 100))
                    NN = 32
                    If Berr = 1012 Then
                        NN = 4
                    End If
                    ' The buffer is resized to exactly NN bytes, so the 4-byte step writes only 4
                    ' bytes.
                    ReDim databk(NN - 1)
                    Array.Copy(ConfigPacket, Berr - 276, databk, 0, NN)
                    NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, Berr, databk)
                    Berr = Berr + 32
                Loop Until Berr > 1015
            End If

            ' Both operands are evaluated, but the TLEE blocks are written only when the file
            ' flags them and the module is installed.
            If variables(5) = 1 And frmBASE.TLEEExpansionModuleInstalled Then
                For kk = 0 To 32 * 1032
                    ConfigPacket(kk) = 0
                Next

                Dim I As Integer

                I = 0

                databk2 = New Byte(15) {}
                Array.Copy(FileContents, 1032 * 32 * 5, ConfigPacket, 0, 32 * 1032)

                For AddrChk As Integer = 2600 To 2700
                    If (AddrChk - 2600) <= ProgressBar1.Maximum Then
                        ProgressBar1.Value = (AddrChk - 2600)
                    End If
                    ' Block AddrChk takes packet bytes (AddrChk − 2600) × 16 onward; for example,
                    ' block 2650 uses offsets 800–815.
                    Array.Copy(ConfigPacket, (AddrChk - 2600) * 16, databk2, 0, 16)
                    NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, AddrChk, databk2)
                Next

            End If

            ' Sent only after a file was chosen and read, following whichever sections were
            ' written.
            ReloadLimits()

        End If
        ProgressBar1.Visible = False
    End Sub
    Public Function GetLastUsedFilename() As String
        Dim lastFile As String

        ' config is Nothing until the form's Load handler has run.
        lastFile = config.ReactorFilePath

        Return lastFile
    End Function
    Public Sub SetLastUsedFilename(ByVal lastFile As String)
        ' Saves at once, so the path persists even if the later file operation fails.
        config.ReactorFilePath = lastFile
        config.Save()
    End Sub
    Private Sub RestoreReactor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreReactor.Click
        ProgressBar1.Visible = True

        Dim PCNT As Integer

        Dim NN As Integer

        Dim databk(32) As Byte

        Dim Reload() As Byte

        PCNT = 0
        ' A new array starts at all zeros, so the explicit zero assignments below leave the values
        ' unchanged.
        ReDim Reload(2000)
        Dim loc As Integer
        Dim cnt As Integer

        cnt = 0

        ' Sixteen 32-byte records at offsets 0, 32, … 480 each get 100 at byte 16 and 200 at byte
        ' 18. Because offset 0 is written to address 296, record k's 100 goes to address 312 +
        ' 32k.
        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0

        Reload(cnt + 16) = 100
        Reload(cnt + 18) = 200

        cnt = cnt + 32

        ' Offsets 512–527 (addresses 808–823) are set to zero.
        cnt = 16 * 32

        Reload(cnt + 0) = 0
        Reload(cnt + 1) = 0
        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0
        Reload(cnt + 6) = 0
        Reload(cnt + 7) = 0

        cnt = cnt + 8

        Reload(cnt + 0) = 0
        Reload(cnt + 1) = 0
        Reload(cnt + 2) = 0
        Reload(cnt + 3) = 0
        Reload(cnt + 4) = 0
        Reload(cnt + 5) = 0
        Reload(cnt + 6) = 0
        Reload(cnt + 7) = 0

        cnt = cnt + 8


        ' Offsets 544–559 (addresses 840–855) are set to 255; offsets not assigned anywhere stay
        ' zero.
        cnt = 17 * 32

        Reload(cnt + 0) = 255
        Reload(cnt + 1) = 255
        Reload(cnt + 2) = 255
        Reload(cnt + 3) = 255
        Reload(cnt + 4) = 255
        Reload(cnt + 5) = 255
        Reload(cnt + 6) = 255
        Reload(cnt + 7) = 255

        cnt = cnt + 8

        Reload(cnt + 0) = 255
        Reload(cnt + 1) = 255
        Reload(cnt + 2) = 255
        Reload(cnt + 3) = 255
        Reload(cnt + 4) = 255
        Reload(cnt + 5) = 255
        Reload(cnt + 6) = 255
        Reload(cnt + 7) = 255

        cnt = cnt + 8

        ' Writes 32 bytes at 296, 328, … 968 and 16 bytes at 1000 (296 + 32×22), covering
        ' addresses 296–1015 from Reload offsets 0–719. At 1000 the progress value is Int(98.52) +
        ' 2 = 100.
        loc = 296

        Do
            ProgressBar1.Value = (Int(loc / 1015 * 100)) + 2
            NN = 32
            If loc = 1000 Then
                NN = 16
            End If
            ReDim databk(NN - 1)
            Array.Copy(Reload, loc - 296, databk, 0, NN)
            NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, loc, databk)

            loc = loc + 32
        Loop Until loc > 1015

        ' Sends the same command Upload sends after writing.
        ReloadLimits()
        ProgressBar1.Visible = False

    End Sub

    Private Sub frmReactor_V2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Sends FE 21 8C 56 00 on close, then re-reads the mode; a failed read here shows the
        ' communication error while the form closes.
        Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H0})
        CheckMode()
    End Sub

    Private Sub frmReactor_V2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must come first; GetLastUsedFilename and SetLastUsedFilename dereference config.
        config = NcdBaseConfig.Load()
        ' Sends FE 21 8C 56 78 01 before the first mode check.
        Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H78, &H1})
        CheckMode()
    End Sub

    Public Sub ReloadLimits()
        ' Four-byte command, sent with no reply read.
        Call NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H63})
    End Sub


    Public Sub btnChangeMode_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeMode.Click

        Dim F As New frmDeviceMode
        F.NCDComponent1 = NCDComponent1
        F.ShowDialog()
        ' Re-reads the mode after the dialog closes so the button matches the device.
        CheckMode()
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Sends FE 21 and reads one byte. 'U' (85) sets the green run-mode label and 'V' (86) sets the
    ''' pink configuration-mode label. -1 shows an error, and any other value leaves the button as
    ''' it was.
    ''' </summary>
    Public Sub CheckMode()
        Dim x As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})
        x = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If x = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else

            If x = Asc("U") Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If x = Asc("V") Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    Private Sub ProgressBar1_Click(sender As System.Object, e As System.EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub


End Class
