' These Windows Forms handlers drive a relay controller through NCDLib, passing NCDComponent1 and
' UsingAPI on every call. Upload reads a saved device file and writes part of it to the controller
' as 16-byte TLEE blocks, with ProgressBar2 showing progress. The single-relay menu handlers take
' the relay number from the Tag of the control that opened the context menu. They turn it into a
' bank (1 to 4) and a position (0 to 7) and write one control-source register. The all-relay
' handlers loop over every bank and position with Timer1 stopped, reading one byte after each
' write and advancing ProgressBar1.
Imports System.IO
Imports System.IO.Ports
Imports System.Xml.XPath
Imports ConfigurationUtility
Partial Public Class frmProXRFusion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passed as the first argument to every NCDLib call in these handlers.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' Copied from frmBASE.APISupport once, when the form instance is created, so later changes to
    ''' APISupport do not reach this field.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private config As NcdBaseConfig
    Private RelayArray As New ArrayList
    Private RelayStat() As Byte
    ''' <summary>
    ''' Needs the TLEE expansion module. Loads a file chosen by the user and writes 512 blocks of 16
    ''' bytes to the device, two per loop pass.
    ''' </summary>
    Private Sub Upload_Click(sender As Object, e As EventArgs) Handles Upload.Click


        If frmBASE.TLEEExpansionModuleInstalled = False Then
            MsgBox("This Feature Requires the TLEE Expansion Module available from www.hardwarevendor.example")
            Exit Sub
        End If


        Dim q As Integer

        ProgressBar2.Value = 0
        ProgressBar2.Visible = True

        Dim k, j As Integer
        ' Declared with upper bound 33024, so it holds 33025 bytes; only the first 33024 are
        ' filled from the file.
        Dim Tledata(33024) As Byte
        Dim HexStr As String
        Dim QQ As String
        k = 0
        Dim hexstring(64) As Byte

        ' This preallocation is replaced by the array that ReadBytes returns, whose length is the
        ' number of bytes actually left in the file.
        Dim RAWDEVICEDATA(2113536) As Byte

        ' The dialog is prefilled from GetLastUsedFilename, and the chosen name is stored back
        ' only when the dialog returns OK.
        OpenFileDialog1.FileName = GetLastUsedFilename()
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            SetLastUsedFilename(OpenFileDialog1.FileName)
            Dim Ret As String
            Ret = OpenFileDialog1.FileName
            Dim Count As Integer
            Dim fi As Integer
            Try
                Using br As New BinaryReader(File.Open(Ret, FileMode.Open))
                    ' The file layout is two Int32 values (8 bytes), a 64-byte header, then the
                    ' raw data. RAWDEVICEDATA index 66048 is therefore file offset 66120.
                    fi = br.ReadInt32 ' Number of Writes in the file
                    Count = br.ReadInt32 'number of bytes in the file

                    If Not Count = 2000 Then
                    End If

                    ' Only header byte 2 is used below: the value 1 selects the TLEE upload.
                    hexstring = br.ReadBytes(64)
                    RAWDEVICEDATA = br.ReadBytes(2113536)
                    br.Close()
                End Using

            Catch ex As Exception
                ' Any failure while opening or reading the file shows this message with its cause,
                ' and nothing is sent.
                MsgBox("Corrupt NCD File: " & ex.Message)
                Exit Sub
            End Try


            ' With any other header value the file is read and nothing is sent to the device.
            If hexstring(2) = 1 And frmBASE.TLEEExpansionModuleInstalled = True Then

                For i As Integer = 0 To 33024
                    Tledata(i) = 0
                Next


                ' Download stores the blocks at 66048 (section 2 of the file), and 33024 bytes are
                ' copied from there. BinaryReader.ReadBytes returns a shorter array when the file
                ' ends early. RAWDEVICEDATA must hold at least 99072 bytes or Array.Copy throws.
                Array.Copy(RAWDEVICEDATA, 66048, Tledata, 0, 33024)


                q = 0


                Dim a(15) As Byte


                ' q runs 3000, 3004, ... 4020, which is 256 passes. Each pass writes the 16 bytes
                ' of Tledata at (q - 3000) * 16, i.e. offsets 0, 64, ... 16320, to block q, and
                ' those at (q + 1 - 3000) * 16 to block q + 1, as the download stores them. Blocks
                ' q + 2 and q + 3 are not written by this loop.
                For q = 3000 To 4023 Step 4

                    ' The bar runs from 0 to 99 over the loop. For example, q = 3512 gives Int(512
                    ' / 10.23) = 50. Values above ProgressBar2.Maximum are skipped rather than
                    ' set.
                    If Int((q - 3000) / 10.23) <= ProgressBar2.Maximum Then ProgressBar2.Value = Int((q - 3000) / 10.23)
                    Array.Copy(Tledata, (q - 3000) * 16, a, 0, 16)
                    NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, (q), a)
                    Array.Copy(Tledata, (q + 1 - 3000) * 16, a, 0, 16)
                    NCDLib.Fusion.SaveTLEEBlock(NCDComponent1, (q + 1), a)
                Next

            End If

        End If
        ' Reached after a cancelled dialog, after a header byte other than 1, and after the upload
        ' finishes; the Catch path exits before this line.
        ProgressBar2.Visible = False
    End Sub

    ''' <summary>
    ''' Hands one relay to Ixbelio by writing the relay's bank number into register 100 plus its
    ''' position within the bank.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToIxbelioToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveControlOfThisRelayToIxbelioToolStripMenuItem.Click
        Dim clickedItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim sourceMenuStrip As ContextMenuStrip = CType(clickedItem.Owner, ContextMenuStrip)
        Dim spin, t, pr As Byte

        ' Tag is an Object and is converted to Byte here, so it must hold a number from 0 to 255.
        pr = sourceMenuStrip.SourceControl.Tag
        t = 0
        spin = 0

        ' spin counts the bank boundaries passed (relays 1, 9, 17 and 25), and t cycles 1 to 8.
        ' For example, pr = 11 ends with spin = 2 and t = 3, so after t - 1 the register is 102.
        ' Tags above 32 keep spin at 4.
        For x As Byte = 1 To pr
            If x = 1 Then spin = spin + 1
            If x = 9 Then spin = spin + 1
            If x = 17 Then spin = spin + 1
            If x = 25 Then spin = spin + 1

            t = t + 1
            If t = 9 Then t = 1
        Next
        ' A Tag of 0 skips the loop and leaves t at 0, so t - 1 falls below the Byte range.
        t = t - 1

        ' Ixbelio control is written to registers 100 to 107 by position, with the bank as the
        ' value.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 100 + t, spin)

        GiveControl.Close()

    End Sub


    ''' <summary>
    ''' Uses the same relay-to-bank mapping as the Ixbelio handler, but targets register 108 plus
    ''' the position and passes no source argument.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToProXRToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveControlOfThisRelayToProXRToolStripMenuItem.Click
        Dim clickedItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim sourceMenuStrip As ContextMenuStrip = CType(clickedItem.Owner, ContextMenuStrip)
        Dim spin, t As Byte
        spin = 0
        t = 0

        Dim pr As Byte

        pr = sourceMenuStrip.SourceControl.Tag
        t = 0
        spin = 0

        For x As Byte = 1 To pr
            If x = 1 Then spin = spin + 1
            If x = 9 Then spin = spin + 1
            If x = 17 Then spin = spin + 1
            If x = 25 Then spin = spin + 1

            t = t + 1
            If t = 9 Then t = 1
        Next
        t = t - 1

        ' ProXR and the combined sources use registers 108 to 115. The optional last argument
        ' selects the source: 1 for Reactor, 2 for Ixbelio AND Reactor, 3 for Ixbelio OR
        ' Reactor.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + t, spin)

        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Same mapping and register as the ProXR handler, with source argument 1.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToReactorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GiveControlOfThisRelayToReactorToolStripMenuItem.Click
        Dim clickedItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        Dim sourceMenuStrip As ContextMenuStrip = CType(clickedItem.Owner, ContextMenuStrip)
        Dim spin, t As Byte
        spin = 0
        t = 0

        Dim pr As Byte
        pr = sourceMenuStrip.SourceControl.Tag
        t = 0
        spin = 0

        For x As Byte = 1 To pr
            If x = 1 Then spin = spin + 1
            If x = 9 Then spin = spin + 1
            If x = 17 Then spin = spin + 1
            If x = 25 Then spin = spin + 1

            t = t + 1
            If t = 9 Then t = 1
        Next
        t = t - 1

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + t, spin, 1)


        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Same mapping and register as the ProXR handler, with source argument 2.
    ''' </summary>
    Private Sub IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Click
        Dim clickedItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim sourceMenuStrip As ContextMenuStrip = CType(clickedItem.Owner, ContextMenuStrip)
        Dim spin, t As Byte
        spin = 0
        t = 0


        Dim pr As Byte
        pr = sourceMenuStrip.SourceControl.Tag
        t = 0
        spin = 0

        For x As Byte = 1 To pr
            If x = 1 Then spin = spin + 1
            If x = 9 Then spin = spin + 1
            If x = 17 Then spin = spin + 1
            If x = 25 Then spin = spin + 1

            t = t + 1
            If t = 9 Then t = 1
        Next

        t = t - 1

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + t, spin, 2)

        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Same mapping and register as the ProXR handler, with source argument 3.
    ''' </summary>
    Private Sub IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Click
        Dim clickedItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        Dim sourceMenuStrip As ContextMenuStrip = CType(clickedItem.Owner, ContextMenuStrip)
        Dim spin, t As Byte
        spin = 0
        t = 0

        Dim pr As Byte
        pr = sourceMenuStrip.SourceControl.Tag
        t = 0
        spin = 0

        For x As Byte = 1 To pr
            If x = 1 Then spin = spin + 1
            If x = 9 Then spin = spin + 1
            If x = 17 Then spin = spin + 1
            If x = 25 Then spin = spin + 1

            t = t + 1
            If t = 9 Then t = 1
        Next

        t = t - 1

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + t, spin, 3)

        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Applies the single-relay ProXR write to all 32 relays: banks 1 to 4, positions 0 to 7.
    ''' </summary>
    Private Sub GiveAllRelaysToProXRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GiveAllRelaysToProXRToolStripMenuItem.Click
        ProgressBar1.Visible = True
        ' Timer1 stays disabled for all 32 write-and-read exchanges.
        Timer1.Enabled = False
        Dim j As Byte
        Dim rByte As Integer
        Dim i As Byte
        i = 0
        j = 0

        ' Each of registers 108 to 115 is written four times, with the values 1, 2, 3 and 4 in
        ' that order.
        For j = 1 To 4
            For i = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + i, j)
                ' One byte is read after each write, so each reply is taken before the next write
                ' is sent; its value is not checked.
                rByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ' (j - 1) * 8 + i runs from 0 to 31. For example, j = 2 and i = 3 gives 11, so
                ' ProgressBar1.Maximum must be at least 31.
                ProgressBar1.Value = (j * 8 + i - 8)

            Next

        Next
        ' There is no Finally, so Timer1 and the progress bar are restored only when all 32
        ' exchanges complete.
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Same loop as the ProXR version, with source argument 1 on each write.
    ''' </summary>
    Private Sub GiveAllRelaysToReactorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GiveAllRelaysToReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        Dim j As Byte
        Dim rByte As Integer
        Dim i As Byte
        i = 0
        j = 0

        For j = 1 To 4
            For i = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + i, j, 1)
                rByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = (j * 8 + i - 8)

            Next

        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Same loop, but it writes registers 100 to 107 and passes no source argument.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GiveAllRelaysToIxbelioToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        Dim j As Byte
        Dim rByte As Integer
        Dim i As Byte
        i = 0
        j = 0

        For j = 1 To 4
            For i = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 100 + i, j)
                rByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = (j * 8 + i - 8)

            Next

        Next

        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Same loop as the ProXR version, with source argument 2 on each write.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioANReactorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False

        Dim j As Byte
        Dim rByte As Integer
        Dim i As Byte
        i = 0
        j = 0

        For j = 1 To 4
            For i = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + i, j, 2)
                rByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = (j * 8 + i - 8)

            Next

        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Same loop as the ProXR version, with source argument 3 on each write.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioORReactorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Click
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        Dim j As Byte
        Dim rByte As Integer
        Dim i As Byte
        i = 0
        j = 0

        For j = 1 To 4
            For i = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + i, j, 3)
                rByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = (j * 8 + i - 8)

            Next

        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

End Class
