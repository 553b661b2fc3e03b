' Shows, in a 32-row grid, the current and power-up status bytes of up to 128 relay banks on a
' ProXR controller reached through NCDComponent1, either directly or in API mode. Load builds the
' rows, asks the controller for its bank count from configuration address 10, numbers the banks,
' then reads the run or configuration mode. Each exchange writes a command that starts with 254
' (&HFE) through NCDLib and reads the reply, after which CMD_Data copies the last transmitted and
' received strings into the command panel. Read handlers blank the grid with ClearBox and then
' fill it bank by bank through DisplayBox, which maps every bank onto four column groups of 32
' rows.
Imports ConfigurationUtility

Public Class frmProXRRelayStatusMapEnhanced

    ''' <summary>
    ''' Must be assigned before the form loads, because Load already sends commands through it;
    ''' btnChangeMode_Click passes it on to frmDeviceMode.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Read by DisplayBankNumbers; the read handlers declare their own local of the same name, so
    ''' they never update this field.
    ''' </summary>
    Dim AttachedBanks As Integer 'Number of banks populated
    ''' <summary>
    ''' Taken from frmBASE.APISupport when the form is created; passed to every NCDLib call and
    ''' shown in the title and the command description.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Public Sub frmProXRRelayStatusMap2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If frmBASE.FusionClassController = True Then
            LinkLabel1.Text = "ProXR Advanced Quick Start Guide"
            Text = "ProXR Advanced Relay Status Map"
        End If

        If UsingAPI = True Then Text = Text & " (API Mode)"

        ' One row per position inside a block of 32 banks; DisplayBox and ClearBox index rows 0 to
        ' 31, so they need all 32 rows to exist.
        Dim A = DataTable.Rows
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A.Add("")
        A = Nothing

        ' 0 when the controller gave no usable answer, in which case DisplayBankNumbers writes no
        ' bank numbers.
        AttachedBanks = GetAttachedBanks()

        ' With more than 127 banks the slider range becomes the count minus 128, so 200 banks give
        ' a maximum of 72; otherwise the slider is fixed at 1 and disabled.
        If AttachedBanks > 127 Then
            StartBank.Maximum = AttachedBanks - 128
        Else
            Dat2.Text = "1"
            StartBank.Minimum = 1
            StartBank.Maximum = 1
            StartBank.Enabled = False
        End If
        DisplayBankNumbers()
        CheckMode()

    End Sub

    ''' <summary>
    ''' Command 254,33 returns one byte: "U" turns the mode button green for Run Mode and "V" turns
    ''' it pink for Configuration Mode. Any other byte leaves the button as it was, and -1 means no
    ''' reply. Store_Click reads the colour set here.
    ''' </summary>
    Public Sub CheckMode()
        Dim Status As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, 33})
        Status = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Status = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If Status = Asc("U") Then 'ProXR is in Run Mode
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If Status = Asc("V") Then 'ProXR is in Configuration Mode
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    Private Sub StartBank_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles StartBank.Scroll
        ' Mirrors the slider value into Dat2 and renumbers the grid from the AttachedBanks field.
        Dat2.Text = StartBank.Value.ToString
        DisplayBankNumbers()
    End Sub

    ''' <summary>
    ''' Writes bank numbers into columns 0, 3, 6 and 9 and blanks the two status columns beside
    ''' each. The row wraps every 32 banks, so bank 70 lands in column 6, row 5; numbering stops at
    ''' 128 even if more banks are attached.
    ''' </summary>
    Public Sub DisplayBankNumbers()
        Dim A As Integer
        Dim Column As Integer
        Dim Row As Integer = 0
        For A = 1 To AttachedBanks
            If A > 128 Then Exit For
            ' The tests run from the highest threshold down, so the last true one wins and selects
            ' the lowest matching column group.
            If A < 129 Then Column = 9
            If A < 97 Then Column = 6
            If A < 65 Then Column = 3
            If A < 33 Then Column = 0
            DataTable.Item(Column, Row).Value = A
            DataTable.Item(Column + 1, Row).Value = Nothing
            DataTable.Item(Column + 2, Row).Value = Nothing
            Row = Row + 1
            If Row = 32 Then Row = 0
        Next
    End Sub

    ''' <summary>
    ''' Sends 254,175 with the given address and returns the reply byte, mapping a missing reply
    ''' (-1) to 0.
    ''' </summary>
    Public Function GetSCAN(Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, CByte(Addr)})
        GetSCAN = Confirm()
        If GetSCAN = -1 Then GetSCAN = 0
    End Function

    Public Function BIN(I As Integer)
        Dim Result As String = ""
        If (I And 128) = 128 Then Result = Result & "1" Else Result = Result & "0"
        If (I And 64) = 64 Then Result = Result & "1" Else Result = Result & "0"
        If (I And 32) = 32 Then Result = Result & "1" Else Result = Result & "0"
        If (I And 16) = 16 Then Result = Result & "1" Else Result = Result & "0"
        If (I And 8) = 8 Then Result = Result & "1" Else Result = Result & "0"
        If (I And 4) = 4 Then Result = Result & "1" Else Result = Result & "0"
        If (I And 2) = 2 Then Result = Result & "1" Else Result = Result & "0"
        If (I And 1) = 1 Then Result = Result & "1" Else Result = Result & "0"
        BIN = Result
    End Function

    Private Sub DataTable_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub

    ''' <summary>
    ''' Reads configuration address 10. Because GetEE turns no reply into 0, a failed read and a
    ''' stored zero both show the message and return 0.
    ''' </summary>
    Public Function GetAttachedBanks()
        Dim Temp As Integer = GetEE(10) 'How many banks?
        If Temp > 0 Then GetAttachedBanks = Temp Else MsgBox("Unable to Communicate with Controller.") : GetAttachedBanks = 0
    End Function

    ''' <summary>
    ''' Reads one reply byte, which is -1 when none arrives, then lets the form process pending
    ''' messages so the window stays responsive during long polling loops.
    ''' </summary>
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
    End Function

    ''' <summary>
    ''' Polls each bank with its own command, skips banks that return -1 and updates the grid after
    ''' each one so progress is visible. The button stays disabled while the loop runs.
    ''' </summary>
    Private Sub btnReadSlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSlow.Click

        Dim Novar0 As Integer
        Dim Z As Integer
        Dim AttachedBanks As Integer
        Dim TempStat As Integer 'Initialize Status Byte
        ClearBox()
        btnReadSlow.Enabled = False
        Novar0 = 0
        AttachedBanks = GetAttachedBanks()
        For Z = 1 To AttachedBanks
            TempStat = GetOneStat(Z)
            If TempStat <> -1 Then DisplayBox(Z, TempStat)
            DataTable.Update()
        Next
        btnReadSlow.Enabled = True
    End Sub

    Public Sub RefreshTable()
        DataTable.Refresh()
    End Sub

    ''' <summary>
    ''' Command 254,124 followed by the bank number returns that bank's status byte.
    ''' </summary>
    Public Function GetOneStat(I As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, CByte(I)})
        GetOneStat = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Read Status of One Bank: ")
    End Function

    ''' <summary>
    ''' Reads statuses in up to four 32-byte blocks: the first uses 254,124,0 and later blocks add a
    ''' fourth byte of 1, 2 or 3. DX counts banks across all blocks; once it passes the bank count,
    ''' the code jumps to the label that re-enables the button, so no further block is requested.
    ''' With 70 banks, six entries of the third block are shown and the fourth block is never sent.
    ''' </summary>
    Private Sub btnReadFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadFast.Click

        Dim TmpStat As Integer 'Initialize Status Byte
        ClearBox()
        Dim Z As Integer
        Dim DX As Integer = 0
        Dim AttachedBanks As Integer = GetAttachedBanks()
        btnReadFast.Enabled = False
        ' A block of 32 is requested when the controller reports at least one bank in it.
        ' With 40 banks, the first two blocks are read.
        If AttachedBanks > 0 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, 0})
            Dim Stat1() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of First 32 Banks: ")
            If Not IsNothing(Stat1) Then
                For Z = 1 To 32
                    DX = DX + 1
                    ' Jumping from here also skips the Refresh for the current block.
                    If DX > AttachedBanks Then GoTo hell
                    TmpStat = Stat1(Z - 1) 'Status of that relay bank
                    DisplayBox(Z, TmpStat)
                Next
            End If
            Me.Refresh()
        End If

        If AttachedBanks > 32 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, 0, 1})
            Dim Stat2() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 33-64: ")
            If Not IsNothing(Stat2) Then
                For Z = 1 To 32
                    DX = DX + 1
                    If DX > AttachedBanks Then GoTo hell
                    TmpStat = Stat2(Z - 1) 'Status of that relay bank
                    DisplayBox(Z + 32, TmpStat)
                Next
            End If
            Me.Refresh()
        End If

        If AttachedBanks > 64 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, 0, 2})
            Dim Stat3() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 65-96: ")
            If Not IsNothing(Stat3) Then
                For Z = 1 To 32
                    DX = DX + 1
                    If DX > AttachedBanks Then GoTo hell
                    TmpStat = Stat3(Z - 1) 'Status of that relay bank
                    DisplayBox(Z + 64, TmpStat)
                Next
            End If
            Me.Refresh()
        End If

        If AttachedBanks > 96 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, 0, 3})
            Dim Stat4() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 97-128: ")
            If Not IsNothing(Stat4) Then
                For Z = 1 To 32
                    DX = DX + 1
                    If DX > AttachedBanks Then GoTo hell
                    TmpStat = Stat4(Z - 1) 'Status of that relay bank
                    DisplayBox(Z + 96, TmpStat)
                Next
            End If
            Me.Refresh()
        End If

' Both the early jumps and normal completion reach this label, so the button is re-enabled in
' either case.
hell:
        btnReadFast.Enabled = True

    End Sub


    ''' <summary>
    ''' Same block scheme as btnReadFast_Click, but command 254,143 returns the stored power-up
    ''' state instead of the current one.
    ''' </summary>
    Private Sub btnReadPowerupStatusFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPowerupStatusFast.Click

        Dim TmpStat As Integer 'Initialize Status Byte
        ClearBox()
        Dim Z As Integer
        Dim DX As Integer = 0
        Dim AttachedBanks As Integer = GetAttachedBanks()
        btnReadPowerupStatusFast.Enabled = False
        If AttachedBanks > 0 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, 0})
            Dim Stat1() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of First 32 Banks: ")
            If Not IsNothing(Stat1) Then
                For Z = 1 To 32
                    DX = DX + 1
                    If DX > AttachedBanks Then GoTo hell
                    TmpStat = Stat1(Z - 1) 'Status of that relay bank
                    DisplayBox(Z, TmpStat)
                Next
            End If
            Me.Refresh()
        End If

        If AttachedBanks > 32 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, 0, 1})
            Dim Stat2() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 33-64: ")
            If Not IsNothing(Stat2) Then
                For Z = 1 To 32
                    DX = DX + 1
                    If DX > AttachedBanks Then GoTo hell
                    TmpStat = Stat2(Z - 1) 'Status of that relay bank
                    DisplayBox(Z + 32, TmpStat)
                Next
            End If
            Me.Refresh()
        End If

        If AttachedBanks > 64 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, 0, 2})
            Dim Stat3() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 65-96: ")
            If Not IsNothing(Stat3) Then
                For Z = 1 To 32
                    DX = DX + 1
                    If DX > AttachedBanks Then GoTo hell
                    TmpStat = Stat3(Z - 1) 'Status of that relay bank
                    DisplayBox(Z + 64, TmpStat)
                Next
            End If
            Me.Refresh()
        End If

        If AttachedBanks > 96 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, 0, 3})
            Dim Stat4() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 97-100: ")
            If Not IsNothing(Stat4) Then
                For Z = 1 To 32
                    DX = DX + 1
                    If DX > AttachedBanks Then GoTo hell
                    TmpStat = Stat4(Z - 1) 'Status of that relay bank
                    DisplayBox(Z + 96, TmpStat)
                Next
            End If
            Me.Refresh()
        End If

hell:
        btnReadPowerupStatusFast.Enabled = True


    End Sub

    ''' <summary>
    ''' The mode is refreshed first because the write-protect check relies on the button colour that
    ''' CheckMode sets. In Run Mode with bit 0 of configuration address 0 set, storing is refused;
    ''' otherwise 254,142,0 asks the controller to store the power-up state of all banks.
    ''' </summary>
    Private Sub Store_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store.Click
        Dim Response As Integer
        CheckMode()
        If btnChangeMode.BackColor = Color.Lime Then
            If (GetEE(0) And 1) = 1 Then
                MsgBox("Memory Storage is Write Protected in Run Mode, Change Modes or Change the first Device Configuration Setting.")
                Exit Sub
            End If
        End If

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8E, 0})
        Response = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Store Powerup Status of All Relay Banks: ")
        Me.Refresh()
    End Sub

    Private Sub btnReadPowerupStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPowerupStatus.Click

        Dim Z As Integer
        Dim TempStat As Integer
        ClearBox()
        btnReadPowerupStatus.Enabled = False
        ' The bank count is read once, when the loop starts, not on each pass.
        For Z = 1 To GetAttachedBanks()
            TempStat = GetPowerupOneStat(Z)
            If TempStat <> -1 Then DisplayBox(Z, TempStat)
        Next
        btnReadPowerupStatus.Enabled = True

    End Sub


    ''' <summary>
    ''' Command 254,143 with a bank number returns one bank's stored power-up status.
    ''' </summary>
    Public Function GetPowerupOneStat(I As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, CByte(I)})
        GetPowerupOneStat = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Read Powerup Status of One Bank: ")
        Me.Refresh()
    End Function

    ''' <summary>
    ''' Puts the decimal status and its binary text into the two columns after the bank number, so
    ''' bank 70 goes to columns 7 and 8, row 5. Banks above 128 are ignored.
    ''' </summary>
    Public Sub DisplayBox(ByVal I As Integer, ByVal Stat As Integer)
        Dim Column, Row As Integer
        If I > 128 Then Exit Sub
        ' As in DisplayBankNumbers, later tests override earlier ones, so the lowest matching
        ' group sets both column and row.
        If I < 129 Then Column = 10 : Row = I - 97
        If I < 97 Then Column = 7 : Row = I - 65
        If I < 65 Then Column = 4 : Row = I - 33
        If I < 33 Then Column = 1 : Row = I - 1
        DataTable.Item(Column, Row).Value = Stat
        DataTable.Item(Column + 1, Row).Value = BIN(Stat)
    End Sub

    ''' <summary>
    ''' Blanks the status columns of all 128 positions with the same mapping as DisplayBox and
    ''' leaves the bank numbers in place.
    ''' </summary>
    Public Sub ClearBox()
        Dim Column, Row As Integer
        Dim I As Integer
        For I = 1 To 128
            If I < 129 Then Column = 10 : Row = I - 97
            If I < 97 Then Column = 7 : Row = I - 65
            If I < 65 Then Column = 4 : Row = I - 33
            If I < 33 Then Column = 1 : Row = I - 1
            DataTable.Item(Column, Row).Value = Nothing
            DataTable.Item(Column + 1, Row).Value = Nothing
        Next
    End Sub

    ''' <summary>
    ''' Shows the mode dialog modally on the same connection, then rereads the mode so the button
    ''' reflects any change.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim MySub As New frmDeviceMode
        MySub.NCDComponent1 = NCDComponent1
        MySub.ShowDialog()
        CheckMode()

    End Sub

    ''' <summary>
    ''' Command 254,53 followed by an address reads one configuration byte; a missing reply becomes
    ''' 0.
    ''' </summary>
    Public Function GetEE(Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, CByte(Addr)})
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function

    ''' <summary>
    ''' Must be called right after a command so that the last transmit and receive strings NCDLib
    ''' reports belong to it. With OneWay set, the transmit box shows a fixed notice instead.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, Optional ByVal Component As String = "", Optional ByVal OneWay As Boolean = False)
        If UsingAPI = False Then CMD_Description.Text = Description Else CMD_Description.Text = Description & " Data Shown in API Format"
        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Opens the address with the system's default handler; any failure is ignored.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Picks the Advanced or the Enhanced guide by the same flag that Load uses to set the title.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If frmBASE.FusionClassController = True Then
            LinkTo("http://assets.example/QSG/ProXR_Advanced_Quick_Start_Guide.pdf")
        Else
            LinkTo("http://assets.example/QSG/ProXR_Enhanced_Quick_Start_Guide.pdf")
        End If
    End Sub

    ''' <summary>
    ''' Toggles between a tall layout ending below GroupBox23 and a short one ending below
    ''' GroupBox3, both adjusted by frmBASE.OSOffset.
    ''' </summary>
    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox3.Top + GroupBox3.Height + frmBASE.OSOffset
        End If
    End Sub

    Public Delegate Sub MyDelegate()
End Class
