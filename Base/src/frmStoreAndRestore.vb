''' <summary>
''' Reads per-bank relay status and powerup status from a controller through
''' ConfigurationUtility.NCDLib, and can tell the controller to store its powerup status. Each
''' exchange writes a command that starts with &amp;HFE, then reads back either one byte or a
''' 32-byte block over the shared NCDComponent1 and UsingAPI settings. Results go into a 32-row grid
''' where DisplayBox places banks in four column groups of 32, and ClearBox empties those groups
''' before each read. After each exchange, CMD_Data copies the last sent and received bytes into
''' labels. CheckMode records the controller's mode in btnChangeMode's color, and Store_Click later
''' tests that color.
''' </summary>
Public Class frmStoreAndRestore
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Bank count read from EE address 10 at load; it limits how many rows DisplayBankNumbers
    ''' numbers.
    ''' </summary>
    Dim AttachedBanks As Integer
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is built, so later changes to that setting do
    ''' not reach this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Delegate Sub MyDelegate()
    Public Sub frmProXRRelayStatusMap2_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        If (UsingAPI) Then Me.Text = Me.Text & " (API Mode)"
        ' Adds 32 rows because DisplayBox, ClearBox and DisplayBankNumbers write to row indexes 0
        ' to 31; with fewer rows, Item would throw for the higher banks.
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
        ' GetAttachedBanks returns 0 after a failed read, which sends the code to the Else branch
        ' below.
        AttachedBanks = GetAttachedBanks()
        ' Only counts above 127 enable StartBank, with a maximum of count minus 128 (130 gives 2);
        ' otherwise StartBank is locked at 1 and Dat2 shows "1".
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
    ''' Sends &amp;HFE &amp;H21 and reads one byte; -1 means no reply, so the message box shows and
    ''' the button keeps its earlier color and text.
    ''' </summary>
    Sub CheckMode()
        Dim StatusByte As Integer
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})
        StatusByte = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If StatusByte = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        ' Only replies &H55 and &H56 change the button; any other byte leaves its previous state,
        ' which Store_Click reads.
        If StatusByte = &H55 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If
        If StatusByte = &H56 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub
    ''' <summary>
    ''' Puts the new value in Dat2, then renumbers the grid, which also clears the value cells
    ''' beside each numbered bank.
    ''' </summary>
    Private Sub StartBank_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles StartBank.Scroll
        Dat2.Text = StartBank.Value.ToString
        DisplayBankNumbers()
    End Sub


    ''' <summary>
    ''' Writes bank numbers into columns 0, 3, 6 and 9 and blanks the two cells to the right of
    ''' each; with 40 banks, 1-32 fill column 0 rows 0-31 and 33-40 fill column 3 rows 0-7.
    ''' </summary>
    Sub DisplayBankNumbers()
        Dim I As Integer = 0
        Dim B As Integer
        For A = 1 To System.Math.Min(AttachedBanks, 128)
            ' Later tests override earlier ones, so the smallest threshold that A is below picks
            ' the column.
            If A < 129 Then B = 9
            If A < 97 Then B = 6
            If A < 65 Then B = 3
            If A < 33 Then B = 0
            DataTable.Item(B, I).Value = A
            DataTable.Item(B + 1, I).Value = Nothing
            DataTable.Item(B + 2, I).Value = Nothing
            I = I + 1
            ' Row index wraps after 32 so each column group starts again at row 0.
            If I = 32 Then I = 0
        Next
    End Sub
    ''' <summary>
    ''' Sends &amp;HFE &amp;HAF with the address and returns the reply byte; a failed read (-1)
    ''' becomes 0, so it can't be told apart from a zero reply.
    ''' </summary>
    Function GetSCAN(Addr As Integer)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, CByte(Addr)})
        GetSCAN = Confirm()
        If GetSCAN = -1 Then GetSCAN = 0
    End Function
    ''' <summary>
    ''' Builds an 8-character binary string from the low eight bits, most significant first; 5 gives
    ''' "00000101", and 300 gives "00101100" because bits above 128 are ignored.
    ''' </summary>
    Function BIN(I As Integer)
        Dim String1 As String = ""
        If (I And 128) = 128 Then String1 = String1 & "1" Else String1 = String1 & "0"
        If (I And 64) = 64 Then String1 = String1 & "1" Else String1 = String1 & "0"
        If (I And 32) = 32 Then String1 = String1 & "1" Else String1 = String1 & "0"
        If (I And 16) = 16 Then String1 = String1 & "1" Else String1 = String1 & "0"
        If (I And 8) = 8 Then String1 = String1 & "1" Else String1 = String1 & "0"
        If (I And 4) = 4 Then String1 = String1 & "1" Else String1 = String1 & "0"
        If (I And 2) = 2 Then String1 = String1 & "1" Else String1 = String1 & "0"
        If (I And 1) = 1 Then String1 = String1 & "1" Else String1 = String1 & "0"
        BIN = String1
    End Function
    Private Sub DataTable_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable.CellContentClick
    End Sub
    ''' <summary>
    ''' Returns the value at EE address 10; 0 or less counts as a failure, shows a message and
    ''' returns 0, so callers' loops and blocks don't run.
    ''' </summary>
    Function GetAttachedBanks()
        Dim Banks As Integer = GetEE(10)
        If Banks <= 0 Then MsgBox("Unable to Communicate with Controller.") : GetAttachedBanks = 0 : Exit Function
        GetAttachedBanks = Banks
    End Function
    ''' <summary>
    ''' Reads one byte, then pumps pending window messages so the form repaints during long chains
    ''' of reads; the read loops disable their button so those messages can't start the same loop
    ''' again.
    ''' </summary>
    Function Confirm()
        Confirm = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
    End Function
    ''' <summary>
    ''' Queries each bank with its own command; VB evaluates the For limit once, so GetAttachedBanks
    ''' is called only once. DataTable.Update repaints after each bank so rows appear as they
    ''' arrive.
    ''' </summary>
    Private Sub btnReadSlow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadSlow.Click
        Dim IWorking As Integer
        Dim I As Integer
        ClearBox()
        btnReadSlow.Enabled = False
        Dim LeastAddress As Integer = 0
        For I = 1 To GetAttachedBanks()
            IWorking = GetOneStat(I)
            DisplayBox(I, IWorking)
            DataTable.Update()
        Next
        btnReadSlow.Enabled = True
    End Sub
    Sub RefreshTable()
        DataTable.Refresh()
    End Sub
    Public Function GetOneStat(I As Integer)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, CByte(I)})
        GetOneStat = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Read Status of One Bank: ", "", False)
    End Function
    ''' <summary>
    ''' Reads status in 32-byte blocks, one command per block, instead of one command per bank.
    ''' </summary>
    Private Sub btnReadFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadFast.Click
        Dim F As Integer
        Dim STAT As Integer
        Dim FirstBytes() As Byte
        Dim SecondBytes() As Byte
        Dim ThirdBytes() As Byte
        Dim FourthBytes() As Byte
        ClearBox()
        Dim LeastAddress As Integer = 0
        Dim X As Integer = GetAttachedBanks()
        btnReadFast.Enabled = False
        ' A block of 32 banks is requested when the controller has at least one bank in it. With 40
        ' banks, banks 1-40 are read.
        If X > 0 Then
            ' The first block uses a three-byte command; the later blocks add a fourth byte of 1,
            ' 2 or 3 to choose banks 33-64, 65-96 or 97-128.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, 0})
            FirstBytes = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of First 32 Banks: ", "", False)
            ' A Nothing reply skips displaying this block, and the code goes on to the next block.
            If Not FirstBytes Is Nothing Then
                F = 1
                Do
                    ' LeastAddress counts banks across all blocks; once it passes X, GoTo Done
                    ' skips the remaining blocks. With X = 40, the second block shows 33-40 and
                    ' then jumps on its ninth entry.
                    LeastAddress = LeastAddress + 1
                    If LeastAddress <= X Then
                        STAT = FirstBytes(F - 1)
                        DisplayBox(F, STAT)
                    Else
                        GoTo Done
                    End If
                    F = F + 1
                Loop Until F > 32
            End If
            Refresh()
        End If
        If X > 32 Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, 0, 1})
            SecondBytes = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 33-64: ", "", False)
            If Not SecondBytes Is Nothing Then
                F = 1
                Do
                    LeastAddress = LeastAddress + 1
                    If LeastAddress <= X Then
                        STAT = SecondBytes(F - 1)
                        DisplayBox(F + 32, STAT)
                    Else
                        GoTo Done
                    End If
                    F = F + 1
                Loop Until F > 32
            End If
            Refresh()
        End If
        If X > 64 Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, 0, 2})
            ThirdBytes = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 65-96: ", "", False)
            If Not ThirdBytes Is Nothing Then
                F = 1
                Do
                    LeastAddress = LeastAddress + 1
                    If LeastAddress <= X Then
                        STAT = ThirdBytes(F - 1)
                        DisplayBox(F + 64, STAT)
                    Else
                        GoTo Done
                    End If
                    F = F + 1
                Loop Until F > 32
            End If
            Refresh()
        End If
        If X > 96 Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, 0, 3})
            FourthBytes = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 97-128: ", "", False)
            If Not FourthBytes Is Nothing Then
                F = 1
                Do
                    LeastAddress = LeastAddress + 1
                    If LeastAddress <= X Then
                        STAT = FourthBytes(F - 1)
                        DisplayBox(F + 96, STAT)
                    Else
                        GoTo Done
                    End If
                    F = F + 1
                Loop Until F > 32
            End If
            Refresh()
        End If
Done:
        btnReadFast.Enabled = True
    End Sub
    ''' <summary>
    ''' Same block structure as btnReadFast_Click, but uses &amp;H8F so the grid shows each bank's
    ''' stored powerup status.
    ''' </summary>
    Private Sub btnReadPowerupStatusFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPowerupStatusFast.Click
        Dim F As Integer
        Dim STAT As Integer
        Dim FirstBytes() As Byte
        Dim SecondBytes() As Byte
        Dim ThirdBytes() As Byte
        Dim FourthBytes() As Byte
        ClearBox()
        Dim LeastAddress As Integer = 0
        Dim X As Integer = GetAttachedBanks()
        btnReadPowerupStatusFast.Enabled = False
        If X > 0 Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, 0})
            FirstBytes = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of First 32 Banks: ", "", False)
            If Not FirstBytes Is Nothing Then
                F = 1
                Do
                    LeastAddress = LeastAddress + 1
                    If LeastAddress <= X Then
                        STAT = FirstBytes(F - 1)
                        DisplayBox(F, STAT)
                    Else
                        GoTo Done
                    End If
                    F = F + 1
                Loop Until F > 32
            End If
            Refresh()
        End If
        If X > 32 Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, 0, 1})
            SecondBytes = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 33-64: ", "", False)
            If Not SecondBytes Is Nothing Then
                F = 1
                Do
                    LeastAddress = LeastAddress + 1
                    If LeastAddress <= X Then
                        STAT = SecondBytes(F - 1)
                        DisplayBox(F + 32, STAT)
                    Else
                        GoTo Done
                    End If
                    F = F + 1
                Loop Until F > 32
            End If
            Refresh()
        End If
        If X > 64 Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, 0, 2})
            ThirdBytes = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 65-96: ", "", False)
            If Not ThirdBytes Is Nothing Then
                F = 1
                Do
                    LeastAddress = LeastAddress + 1
                    If LeastAddress <= X Then
                        STAT = ThirdBytes(F - 1)
                        DisplayBox(F + 64, STAT)
                    Else
                        GoTo Done
                    End If
                    F = F + 1
                Loop Until F > 32
            End If
            Refresh()
        End If
        If X > 96 Then
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, 0, 3})
            FourthBytes = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Powerup Status of Banks 97-100: ", "", False)
            If Not FourthBytes Is Nothing Then
                F = 1
                Do
                    LeastAddress = LeastAddress + 1
                    If LeastAddress <= X Then
                        STAT = FourthBytes(F - 1)
                        DisplayBox(F + 96, STAT)
                    Else
                        GoTo Done
                    End If
                    F = F + 1
                Loop Until F > 32
            End If
            Refresh()
        End If
Done:
        btnReadPowerupStatusFast.Enabled = True
    End Sub
    ''' <summary>
    ''' CheckMode runs first so the button color matches the current mode. Storing is refused only
    ''' when the controller is in the run (Lime) state and bit 0 of EE address 0 is set.
    ''' </summary>
    Private Sub Store_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store.Click
        Dim StatusByte As Integer
        CheckMode()
        If btnChangeMode.BackColor = Color.Lime Then
            If (GetEE(0) And 1) = 1 Then
                MsgBox("Memory Storage is Write Protected in Run Mode, Change Modes or Change the first Device Configuration Setting.")
                Exit Sub
            End If
        End If
        ' Sends &HFE &H8E 0 and reads the one reply byte so that CMD_Data can show it.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8E, 0})
        StatusByte = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Store Powerup Status of All Relay Banks: ", "", False)
        Refresh()
    End Sub
    ''' <summary>
    ''' Reads powerup status one bank at a time; GetPowerupOneStat refreshes the form after each
    ''' bank, so no Update call is needed here.
    ''' </summary>
    Private Sub btnReadPowerupStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadPowerupStatus.Click
        Dim Ipowerup As Integer
        Dim I As Integer
        ClearBox()
        btnReadPowerupStatus.Enabled = False
        For I = 1 To GetAttachedBanks()
            Ipowerup = GetPowerupOneStat(I)
            DisplayBox(I, Ipowerup)
        Next
        btnReadPowerupStatus.Enabled = True
    End Sub
    ''' <summary>
    ''' Like GetOneStat but with &amp;H8F; the same CByte limit of 255 applies to I.
    ''' </summary>
    Public Function GetPowerupOneStat(I As Integer)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, CByte(I)})
        GetPowerupOneStat = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Read Powerup Status of One Bank: ", "", False)
        Refresh()
    End Function
    Sub DisplayBox(I As Integer, Stat As Integer)
        Dim C As Integer
        Dim R As Integer
        If I > 128 Then Exit Sub
        ' As in DisplayBankNumbers, later lines override earlier ones, so the lowest matching
        ' threshold sets C and R.
        If I < 129 Then C = 10 : R = I - 96 - 1
        If I < 97 Then C = 7 : R = I - 64 - 1
        If I < 65 Then C = 4 : R = I - 32 - 1
        If I < 33 Then C = 1 : R = I - 1
        DataTable.Item(C, R).Value = Stat
        DataTable.Item(C + 1, R).Value = BIN(Stat)
    End Sub
    ''' <summary>
    ''' Uses the same mapping as DisplayBox to blank the value and binary cells of all 128
    ''' positions, leaving the bank-number columns as they are.
    ''' </summary>
    Sub ClearBox()
        Dim C As Integer
        Dim R As Integer
        For I As Integer = 1 To 128
            If I < 129 Then C = 10 : R = I - 96 - 1
            If I < 97 Then C = 7 : R = I - 64 - 1
            If I < 65 Then C = 4 : R = I - 32 - 1
            If I < 33 Then C = 1 : R = I - 1
            DataTable.Item(C, R).Value = Nothing
            DataTable.Item(C + 1, R).Value = Nothing
        Next
    End Sub
    ''' <summary>
    ''' Opens frmDeviceMode modally on the same component, then reads the mode again after it closes
    ''' so the button shows any change.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim F As New frmDeviceMode
        F.NCDComponent1 = NCDComponent1
        F.ShowDialog()
        CheckMode()
    End Sub
    ''' <summary>
    ''' Sends &amp;HFE &amp;H35 with the address and returns the reply byte; -1 becomes 0, so
    ''' GetAttachedBanks treats a failed read as zero banks.
    ''' </summary>
    Function GetEE(Addr As Integer)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, CByte(Addr)})
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function
    ''' <summary>
    ''' Must be called right after an exchange, because it shows whatever
    ''' ConfigurationUtility.NCDLib recorded last as sent and received.
    ''' </summary>
    Public Sub CMD_Data(Description As String, Component As String, OneWay As Boolean)
        If Not UsingAPI Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & " Data Shown in API Format"
        End If
        If OneWay = False Then CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString() Else CMD_Transmit.Text = "No Bytes Received from This Command"
        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub
    ''' <summary>
    ''' Any exception from Process.Start is swallowed, so if the link fails to open, no message
    ''' appears.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Fusion_ProXR_Advanced_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' The button text serves as the toggle state: "MORE" grows the form to the bottom of
    ''' GroupBox23, and "LESS" shrinks it to the bottom of GroupBox3, both adjusted by
    ''' frmBASE.OSOffset.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox3.Top + GroupBox3.Height + frmBASE.OSOffset
        End If
    End Sub
End Class
