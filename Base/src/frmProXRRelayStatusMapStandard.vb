''' <summary>
''' Shows relay bank status bytes read from a controller in a grid, and can read or store the banks'
''' powerup states. Every exchange goes through ConfigurationUtility.NCDLib using NCDComponent1,
''' with UsingAPI passed along each time: a command is written, then one byte or a 32-byte block is
''' read back. Each exchange is echoed in the TX label by TXNew, TXByte, TXLabel and RXByte. The
''' grid has 32 rows, one per bank within a group of 32, and a triple of columns per group: bank
''' number (0, 3, 6, 9), value (1, 4, 7, 10) and binary text (2, 5, 8, 11). The Load handler must
''' run first, because it adds the rows that every other grid write indexes.
''' </summary>
Public Class frmProXRRelayStatusMapStandard
    ''' <summary>
    ''' Passed to every NCDLib call; the shown code never assigns it, so it must be set from outside
    ''' before any command is sent.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Upper bound of the labelling loop in DisplayBankNumbers; Load fixes it at 32, so only the
    ''' first column triple gets bank numbers.
    ''' </summary>
    Dim AttachedBanks As Integer
    ''' <summary>
    ''' Read from frmBASE.APISupport once, when the form is constructed; later changes to that
    ''' setting do not reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Adds the rows first, then labels them and queries the controller, because DisplayBankNumbers
    ''' writes into rows that must already exist.
    ''' </summary>
    Public Sub frmProXRRelayStatusMap2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If UsingAPI = True Then

            Me.Text = Me.Text + " (API Mode)"

        End If

        ' Exactly 32 rows are needed, since DisplayBox and ClearBox write to row indexes 0 through
        ' 31; fewer rows would make those writes throw.
        With DataTable.Rows

            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")
            .Add("")

        End With

        AttachedBanks = 32
        ' Dat2 holds the offset added to every bank label; DisplayBankNumbers parses it with Int,
        ' so it must stay numeric.
        Me.Dat2.Text = "0"
        StartBank.Minimum = 0
        StartBank.Maximum = 32
        Call DisplayBankNumbers()
        Call CheckMode()

    End Sub
    ''' <summary>
    ''' Sends FE 21 and reads one byte. A reply of -1 means nothing came back and brings up the
    ''' message; any other reply leaves the form unchanged.
    ''' </summary>
    Sub CheckMode()
        Dim state As Integer

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})

        state = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If state = -1 Then

            MsgBox("Unable to Communicate with Controller.")

        Else

            If state = 85 Then

            End If

            If state = 86 Then

            End If

        End If

    End Sub

    ''' <summary>
    ''' Copies the scroll position into Dat2 and relabels. For example, StartBank at 5 relabels
    ''' banks 1 to 32 as 6 to 37.
    ''' </summary>
    Private Sub StartBank_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles StartBank.Scroll

        Me.Dat2.Text = StartBank.Value.ToString()
        Call DisplayBankNumbers()

    End Sub
    ''' <summary>
    ''' Fills the bank-number column for banks 1 to AttachedBanks. The tests run from widest to
    ''' narrowest, so the last true one picks the column: bank 70 passes &lt;129 and &lt;97 but not
    ''' &lt;65, giving column 6.
    ''' </summary>
    Sub DisplayBankNumbers()

        Dim Column As Integer = 0
        Dim Bank As Integer
        Dim ColumnLocation As Integer

        For Bank = 1 To AttachedBanks

            If Bank < 129 Then ColumnLocation = 9
            If Bank < 97 Then ColumnLocation = 6
            If Bank < 65 Then ColumnLocation = 3
            If Bank < 33 Then ColumnLocation = 0

            ' The label is the offset plus the bank, so an offset of 10 and bank 3 show 13; the
            ' value and binary cells beside it are blanked because they belong to the old labels.
            DataTable.Item(ColumnLocation, Column).Value = Int(Me.Dat2.Text) + Bank 'Indicates what bank number the counters belong to.
            DataTable.Item(ColumnLocation + 1, Column).Value = Nothing
            DataTable.Item(ColumnLocation + 2, Column).Value = Nothing

            ' The row index wraps after 32, so bank 33 would start again at row 0 in the next
            ' column triple.
            Column = Column + 1
            If Column = 32 Then Column = 0

        Next



    End Sub
    ''' <summary>
    ''' Sends FE AF and the address, then reads one byte through Confirm. No reply (-1) becomes 0,
    ''' so callers cannot tell a failure from a zero reply. CByte throws an OverflowException for
    ''' addresses outside 0–255.
    ''' </summary>
    Function GetSCAN(ByVal Addr As Integer)

        Dim returnvalue As Object

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HAF, CByte(Addr)})

        returnvalue = Confirm()

        If returnvalue = -1 Then

            returnvalue = 0

        End If

        Return returnvalue

    End Function

    ''' <summary>
    ''' Builds an 8-character string, most significant bit first, by testing masks 128 down to 1;
    ''' only the low 8 bits count. For example, 5 gives "00000101" and 200 gives "11001000".
    ''' </summary>
    Public Function BIN(ByVal I As Integer)

        Dim Txt As String = ""

        If (I And 128) = 128 Then Txt = Txt & "1" Else Txt = Txt & "0"
        If (I And 64) = 64 Then Txt = Txt & "1" Else Txt = Txt & "0"
        If (I And 32) = 32 Then Txt = Txt & "1" Else Txt = Txt & "0"
        If (I And 16) = 16 Then Txt = Txt & "1" Else Txt = Txt & "0"
        If (I And 8) = 8 Then Txt = Txt & "1" Else Txt = Txt & "0"
        If (I And 4) = 4 Then Txt = Txt & "1" Else Txt = Txt & "0"
        If (I And 2) = 2 Then Txt = Txt & "1" Else Txt = Txt & "0"
        If (I And 1) = 1 Then Txt = Txt & "1" Else Txt = Txt & "0"

        Return Txt

    End Function
    Private Sub DataTable_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub
    ''' <summary>
    ''' Returns the byte read by GetEE(10) when it is positive. Zero or below shows the message and
    ''' returns 0, and GetEE already turns a missing reply into 0.
    ''' </summary>
    Function GetAttachedBanks()

        Dim NumAttached As Integer

        NumAttached = GetEE(10)

        If NumAttached > 0 Then

            Return NumAttached

        Else

            MsgBox("Unable to Communicate with Controller.")
            Return 0

        End If


    End Function
    ''' <summary>
    ''' Reads one reply byte, then lets the UI handle pending messages before returning the raw
    ''' value, which is -1 when nothing arrived.
    ''' </summary>
    Function Confirm()

        Dim returnvalue As Object
        returnvalue = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()

        Return returnvalue

    End Function
    ''' <summary>
    ''' Reads banks 1 to 32 with one command each. The button is disabled while the loop runs so the
    ''' read cannot be started again. Banks that return -1 keep the blank cells left by ClearBox.
    ''' DataTable.Update repaints after each bank so results show up as they arrive.
    ''' </summary>
    Private Sub btnReadSlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSlow.Click

        Dim Stat As Integer
        Dim I As Integer
        Dim X As Integer

        Call ClearBox()
        btnReadSlow.Enabled = False

        X = 0

        For I = 1 To 32

            Stat = GetOneStat(I)
            If Stat <> -1 Then DisplayBox(I, Stat)
            DataTable.Update()

        Next

        btnReadSlow.Enabled = True

    End Sub
    Sub RefreshTable()

        DataTable.Refresh()

    End Sub
    ''' <summary>
    ''' Logs the bytes FE 7C and the bank number, sends them, reads one byte, and appends it as RX.
    ''' It returns the byte, or -1 when nothing came back. TX.Refresh forces the label to repaint
    ''' inside the caller's loop, since no messages are pumped there.
    ''' </summary>
    Function GetOneStat(ByVal I As Integer)

        Dim returnvalue As Object

        Call TXNew("Read Status of One Bank: ")
        Call TXByte(&HFE)
        Call TXByte(&H7C)
        Call TXByte(I)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H7C, CByte(I)})

        returnvalue = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Call RXByte(returnvalue)

        '''In this case returnvalue must only have a value after the command is sent.  

        TX.Refresh()

        Return returnvalue

    End Function
    ''' <summary>
    ''' Starts a new log line; TXByte, TXLabel and RXByte only append, so each exchange must begin
    ''' with this call.
    ''' </summary>
    Sub TXNew(ByVal Label As String)

        TX.Text = Label + "  TX: "

    End Sub
    Sub TXLabel(ByVal Label As String)

        TX.Text = TX.Text + "  " + Label

    End Sub
    ''' <summary>
    ''' Appends one byte, in decimal when frmBASE.HelpDecimal is set and otherwise as hex padded to
    ''' two digits: 10 gives "0x0A " and 124 gives "0x7C ".
    ''' </summary>
    Sub TXByte(ByVal Label As Integer)

        If frmBASE.HelpDecimal = True Then

            TX.Text = TX.Text + Label.ToString + " "

        Else

            If Int(Label) > 15 Then

                TX.Text = TX.Text + "0x" + Hex(Int(Label.ToString)).ToString + " "

            Else

                TX.Text = TX.Text + "0x0" + Hex(Int(Label.ToString)).ToString + " "

            End If

        End If

    End Sub
    ''' <summary>
    ''' Uses the same formatting as TXByte behind an "RX:" marker, so a reply of 5 shows as "RX:
    ''' 0x05" in hex mode.
    ''' </summary>
    Sub RXByte(ByVal Label As Integer)

        If frmBASE.HelpDecimal = True Then

            TX.Text = TX.Text + "  RX: " + Label.ToString

        Else

            If Int(Label) > 15 Then

                TX.Text = TX.Text + "  RX: 0x" + Hex(Int(Label.ToString)).ToString + " "

            Else

                TX.Text = TX.Text + "  RX: 0x0" + Hex(Int(Label.ToString)).ToString + " "

            End If

        End If

    End Sub
    ''' <summary>
    ''' Sends up to four block reads, each expecting 32 bytes for 32 banks. X counts the bytes shown
    ''' across all blocks and countlimit caps them at 32. When the first reply is complete, X
    ''' reaches 33 on the first pass of the second block, which jumps to ReadDone. Later blocks are
    ''' displayed only when an earlier reply came back as Nothing.
    ''' </summary>
    Private Sub btnReadFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadFast.Click

        Dim Stat As Integer
        Dim I As Integer
        Dim X As Integer
        Dim returnvalue() As Byte
        Dim returnvalue2() As Byte
        Dim returnvalue3() As Byte
        Dim returnvalue4() As Byte
        Dim countlimit As Integer

        Call ClearBox()

        X = 0
        countlimit = 32
        btnReadFast.Enabled = False

        '*****Bank 32**************************************************

        Call TXNew("Read Status of First 32 Banks: ")
        Call TXByte(&HFE)
        Call TXByte(&H7C)
        Call TXByte(0)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H7C, &H0})

        ' A Nothing result means no reply; that block's loop is skipped and its cells stay blank.
        returnvalue = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32) '(updated on 5-2-13)

        If returnvalue IsNot Nothing Then

            For I = 1 To 32
                X = X + 1
                If X > countlimit Then GoTo ReadDone
                ' The reply bytes are 0-based while the banks are 1-based, so byte I-1 belongs to
                ' bank I.
                Stat = returnvalue(I - 1)
                DisplayBox(I, Stat)
            Next

        End If

        Call TXLabel(" <32 Bytes Received>")
        TX.Refresh()

        '*****Bank 64**************************************************

        Call TXNew("Read Status of Banks 33-64: ")
        Call TXByte(&HFE)
        Call TXByte(&H7C)
        Call TXByte(&H0)
        Call TXByte(&H1)

        ' This command differs from the first only by a trailing block byte (1 here, then 2 and
        ' 3), and its bytes feed banks 33 to 64 through the +32 offset.
        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H7C, &H0, &H1})

        returnvalue2 = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If returnvalue2 IsNot Nothing Then

            For I = 1 To 32
                X = X + 1
                If X > countlimit Then GoTo ReadDone
                Stat = returnvalue2(I - 1)
                DisplayBox(I + 32, Stat)
            Next

        End If

        Call TXLabel(" <32 Bytes Received>")
        TX.Refresh()

        '*****Bank 96**************************************************

        Call TXNew("Read Status of Banks 65-96: ")
        Call TXByte(&HFE)
        Call TXByte(&H7C)
        Call TXByte(&H0)
        Call TXByte(&H2)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H7C, &H0, &H2})

        returnvalue3 = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If returnvalue3 IsNot Nothing Then

            For I = 1 To 32
                X = X + 1
                If X > countlimit Then GoTo ReadDone
                Stat = returnvalue3(I - 1)
                DisplayBox(I + 64, Stat)
            Next

        End If

        Call TXLabel(" <32 Bytes Received>")
        TX.Refresh()

        '*****Bank 128**************************************************

        Call TXNew("Read Status of Banks 97-128: ")
        Call TXByte(&HFE)
        Call TXByte(&H7C)
        Call TXByte(&H0)
        Call TXByte(&H3)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H7C, &H0, &H3})

        returnvalue4 = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If returnvalue4 IsNot Nothing Then

            For I = 1 To 32
                X = X + 1
                If X > countlimit Then GoTo ReadDone
                Stat = returnvalue4(I - 1)
                DisplayBox(I + 96, Stat)
            Next

        End If

        Call TXLabel(" <Last 4 Bytes Received>")
        TX.Refresh()

' Both the normal end and the early jump arrive here, so the button is re-enabled on every path.
ReadDone:
        btnReadFast.Enabled = True

    End Sub

    ''' <summary>
    ''' Uses the same block structure, counter and countlimit jump as btnReadFast_Click, but with
    ''' command byte 8F and powerup states in place of current states.
    ''' </summary>
    Private Sub btnReadPowerupStatusFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPowerupStatusFast.Click

        Dim Stat As Integer
        Dim I As Integer
        Dim X As Integer
        Dim returnvalue() As Byte
        Dim returnvalue2() As Byte
        Dim returnvalue3() As Byte
        Dim returnvalue4() As Byte
        Dim countlimit As Integer

        Call ClearBox()

        X = 0
        countlimit = 32
        btnReadPowerupStatusFast.Enabled = False

        Call TXNew("Read Powerup Status of First 32 Banks: ")
        Call TXByte(&HFE)
        Call TXByte(&H8F)
        Call TXByte(&H0)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8F, &H0})

        returnvalue = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If returnvalue IsNot Nothing Then

            For I = 1 To 32
                X = X + 1
                If X > countlimit Then GoTo ReadDone
                Stat = returnvalue(I - 1)
                DisplayBox(I, Stat)
            Next

        End If

        Call TXLabel(" <32 Bytes Received>")
        TX.Refresh()

        '*****Bank 64**************************************************

        Call TXNew("Read Powerup Status of Banks 33-64: ")
        Call TXByte(&HFE)
        Call TXByte(&H8F)
        Call TXByte(&H0)
        Call TXByte(&H1)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8F, &H0, &H1})

        returnvalue2 = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If returnvalue2 IsNot Nothing Then

            For I = 1 To 32
                X = X + 1
                If X > countlimit Then GoTo ReadDone
                Stat = returnvalue2(I - 1)
                DisplayBox(I + 32, Stat)
            Next

        End If

        Call TXLabel(" <32 Bytes Received>")
        TX.Refresh()

        '*****Bank 96**************************************************

        Call TXNew("Read Powerup Status of Banks 65-96: ")
        Call TXByte(&HFE)
        Call TXByte(&H8F)
        Call TXByte(&H0)
        Call TXByte(&H2)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8F, &H0, &H2})

        returnvalue3 = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If returnvalue3 IsNot Nothing Then

            For I = 1 To 32
                X = X + 1
                If X > countlimit Then GoTo ReadDone
                Stat = returnvalue3(I - 1)
                DisplayBox(I + 64, Stat)
            Next

        End If

        Call TXLabel(" <32 Bytes Received>")
        TX.Refresh()

        '*****Bank 128**************************************************

        Call TXNew("Read Powerup Status of Banks 97-100: ")
        Call TXByte(&HFE)
        Call TXByte(&H8F)
        Call TXByte(&H0)
        Call TXByte(&H3)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8F, &H0, &H3})

        returnvalue4 = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        If returnvalue4 IsNot Nothing Then

            For I = 1 To 32
                X = X + 1
                If X > countlimit Then GoTo ReadDone
                Stat = returnvalue4(I - 1)
                DisplayBox(I + 96, Stat)
            Next

        End If

        Call TXLabel(" <Last 4 Bytes Received>")
        TX.Refresh()

ReadDone:
        btnReadPowerupStatusFast.Enabled = True

    End Sub

    ''' <summary>
    ''' Calls CheckMode first, which only reacts to a missing reply. X is logged and sent before it
    ''' is given a value, so the command goes out as FE 8E 00. X is then reused to hold the reply
    ''' byte that is logged as RX.
    ''' </summary>
    Private Sub Store_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store.Click

        Call CheckMode()
        Call TXNew("Store Powerup Status of All Relay Banks: ")
        Call TXByte(&HFE)
        Call TXByte(&H8E)
        Dim X As Integer
        Call TXByte(X)
        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8E, CByte(X)})
        X = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Me.Refresh()
        Call RXByte(X)
        TX.Refresh()

    End Sub

    ''' <summary>
    ''' Reads the powerup state of banks 1 to 32 one command at a time, skipping -1 replies just as
    ''' btnReadSlow_Click does.
    ''' </summary>
    Private Sub btnReadPowerupStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPowerupStatus.Click

        Dim Stat As Integer
        Dim I As Integer

        Call ClearBox()
        btnReadPowerupStatus.Enabled = False

        For I = 1 To 32

            Stat = GetPowerupOneStat(I)
            If Stat <> -1 Then Call DisplayBox(I, Stat)

        Next

        btnReadPowerupStatus.Enabled = True

    End Sub

    ''' <summary>
    ''' Works like GetOneStat with command byte 8F. It also repaints the whole form before logging
    ''' the reply.
    ''' </summary>
    Function GetPowerupOneStat(ByVal I As Integer)

        Dim returnvalue As Object

        Call TXNew("Read Powerup Status of One Bank: ")
        Call TXByte(&HFE)
        Call TXByte(&H8F)
        Call TXByte(I)

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8F, CByte(I)})

        returnvalue = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Me.Refresh()
        Call RXByte(returnvalue)
        '''In this case returnvalue must only have a value after the command is sent.  
        TX.Refresh()

        Return returnvalue

    End Function

    ''' <summary>
    ''' Maps banks 1–128 to a cell. DataGridView.Item takes the column first, so Rw selects the
    ''' column and Col the row. For bank 70, Rw is 7 and Col is 70-64-1=5, so the value goes to
    ''' column 7 and its binary text to column 8 of row 5.
    ''' </summary>
    Public Sub DisplayBox(ByVal I As Integer, ByVal Stat As Integer)

        Dim Rw As Integer
        Dim Col As Integer

        If I < 129 Then Rw = 10 : Col = I - (3 * 32) - 1
        If I < 97 Then Rw = 7 : Col = I - (2 * 32) - 1
        If I < 65 Then Rw = 4 : Col = I - 32 - 1
        If I < 33 Then Rw = 1 : Col = I - 1

        DataTable.Item(Rw, Col).Value = Stat
        DataTable.Item(Rw + 1, Col).Value = BIN(Stat)

    End Sub

    ''' <summary>
    ''' Blanks the value and binary cells for all 128 bank positions, using the same mapping as
    ''' DisplayBox; the bank-number columns keep their labels.
    ''' </summary>
    Public Sub ClearBox()

        Dim Rw As Integer
        Dim Col As Integer

        For I = 1 To 128

            If I < 129 Then Rw = 10 : Col = I - (3 * 32) - 1
            If I < 97 Then Rw = 7 : Col = I - (2 * 32) - 1
            If I < 65 Then Rw = 4 : Col = I - 32 - 1
            If I < 33 Then Rw = 1 : Col = I - 1

            DataTable.Item(Rw, Col).Value = Nothing
            DataTable.Item(Rw + 1, Col).Value = Nothing

        Next

    End Sub
    ''' <summary>
    ''' Sends FE 35 and the address, then reads one byte through Confirm; a missing reply (-1) comes
    ''' back as 0.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)

        Dim returnvalue As Object

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, CByte(Addr)})

        returnvalue = Confirm()

        If returnvalue = -1 Then

            returnvalue = 0

        End If

        Return returnvalue

    End Function


    Public Delegate Sub MyDelegate()


End Class
