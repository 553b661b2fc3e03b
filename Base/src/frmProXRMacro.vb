' Reads relay bank status from a controller through NCDLib and shows it in a grid of 32 rows. The
' grid has four groups of three columns, holding bank number, value and binary, so banks 1-32,
' 33-64, 65-96 and 97-128 sit side by side. Load adds the rows, reads the bank count from EEPROM
' address 10, writes the bank numbers and then polls the controller mode. Every exchange goes
' through NCDComponent1 and UsingAPI. CMD_Data shows NCDLib's last transmit and receive strings,
' so it has to run right after the exchange it describes.
Imports ConfigurationUtility
Imports NCD
Public Class frmProXRMacro
    Public NCDComponent1 As NCD.NCDComponent
    Private AttachedBanks As Integer
    ''' <summary>
    ''' The initializer copies frmBASE.APISupport when the form is constructed, so later changes to
    ''' that value do not reach this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public Delegate Sub MyDelegate()
    Public Sub frmProXRRelayStatusMap2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'NOTE: Some custom read functions are used in this form instead of the library 
        'functions for speed optimization. The functions are customized for speed using fewer checks.
        'Check the ProXRSW12Lib for individual function definitions that are normally used.


        If UsingAPI = True Then Me.Text = Me.Text + " (API Mode)"

        ' Exactly 32 rows are needed because DisplayBankNumbers, DisplayBox and ClearBox all
        ' address rows 0 to 31, and fewer rows would make their cell lookups fail.
        With DataTable.Rows
            'Add empty rows to DataGridView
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

        'Find out how many banks are attached
        AttachedBanks = GetAttachedBanks()
        ' A count of 128 or more sets the slider range from the count, so 200 banks gives a
        ' maximum of 72. Otherwise the slider is fixed at 1 and disabled.
        If AttachedBanks > 127 Then
            StartBank.Maximum = AttachedBanks - 128
        Else
            Dat2.Text = "1"
            StartBank.Minimum = 1
            StartBank.Maximum = 1
            StartBank.Enabled = False
        End If

        'Insert bank numbers on DataGridView
        DisplayBankNumbers()

        'Check for Run/Config Mode
        CheckMode()


    End Sub


    ''' <summary>
    ''' Sends FE 21 and reads one byte back. -1 means no reply, 85 turns the button lime and 86
    ''' turns it light pink. Any other value leaves the button as it was, and Store later reads the
    ''' button colour as the current mode.
    ''' </summary>
    Public Sub CheckMode()
        Dim Mode As Integer
        'Change to Configuration Mode
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})

        'Poll Controller
        Mode = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        'Controller Mode 
        If Mode = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        'If 85 is returned, controller is in Run Mode
        If Mode = 85 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If
        'If 86 is returned, controller is in Configuration Mode
        If Mode = 86 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub

    ''' <summary>
    ''' DisplayBankNumbers does not read StartBank, so a scroll rewrites the same numbers and only
    ''' Dat2 changes.
    ''' </summary>
    Private Sub StartBank_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles StartBank.Scroll
        Dat2.Text = StartBank.Value.ToString
        DisplayBankNumbers()
    End Sub

    ''' <summary>
    ''' The threshold tests run from highest to lowest, so the smallest matching one sets the column
    ''' group. Bank 70 gets D=6 and R=5, because R wraps back to 0 after every 32 banks. The count
    ''' is capped at 128, and the two cells to the right of each number are cleared.
    ''' </summary>
    Public Sub DisplayBankNumbers()
        Dim B As Integer
        Dim D As Integer
        Dim R As Integer
        R = 0
        For B = 1 To System.Math.Min(AttachedBanks, 128)
            With DataTable
                If B < 129 Then D = 9
                If B < 97 Then D = 6
                If B < 65 Then D = 3
                If B < 33 Then D = 0
                'Display bank numbers
                .Item(D, R).Value = B
                'Clear Fields
                .Item(D + 1, R).Value = Nothing
                .Item(D + 2, R).Value = Nothing
            End With
            R = R + 1
            If R = 32 Then R = 0
        Next
    End Sub


    ''' <summary>
    ''' Sends FE AF Addr and reads one byte through Confirm. A failed read (-1) comes back as 0, so
    ''' no reply and a true zero look the same.
    ''' </summary>
    Public Function GetSCAN(ByVal Addr As Integer)
        'This Function Provides a SCAN Input for Connected Controllers
        Dim I As Object
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, Addr})
        I = Confirm()
        If I = -1 Then I = 0
        GetSCAN = I
    End Function
    ''' <summary>
    ''' Builds the string from bit 7 down to bit 0 and ignores bits above the low byte, so 5 gives
    ''' "00000101".
    ''' </summary>
    Public Function BIN(ByVal I As Integer)
        Dim BB As String
        BB = ""
        If (I And &H80) = &H80 Then BB = BB & "1" Else BB = BB & "0"
        If (I And &H40) = &H40 Then BB = BB & "1" Else BB = BB & "0"
        If (I And &H20) = &H20 Then BB = BB & "1" Else BB = BB & "0"
        If (I And &H10) = &H10 Then BB = BB & "1" Else BB = BB & "0"
        If (I And &H8) = &H8 Then BB = BB & "1" Else BB = BB & "0"
        If (I And &H4) = &H4 Then BB = BB & "1" Else BB = BB & "0"
        If (I And &H2) = &H2 Then BB = BB & "1" Else BB = BB & "0"
        If (I And &H1) = &H1 Then BB = BB & "1" Else BB = BB & "0"
        BIN = BB
    End Function

    Private Sub DataTable_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub

    ''' <summary>
    ''' GetEE already turns a failed read into 0, so a silent controller also lands in the
    ''' message-box branch and returns 0.
    ''' </summary>
    Public Function GetAttachedBanks()
        'Returns Number of Attached Banks
        Dim Banks As Integer
        Banks = GetEE(10)
        If Banks > 0 Then
            GetAttachedBanks = Banks
        Else
            MsgBox("Unable to Communicate with Controller.")
            GetAttachedBanks = 0
        End If

    End Function


    ''' <summary>
    ''' DoEvents lets the form handle pending messages, such as repaints, between blocking reads.
    ''' </summary>
    Public Function Confirm()
        Dim Ret As Object
        Ret = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        System.Windows.Forms.Application.DoEvents()
        Confirm = Ret
    End Function

    Public Sub RefreshTable()
        DataTable.Refresh()
    End Sub

    ''' <summary>
    ''' Sends FE 7C with the bank value and reads one byte. CMD_Data runs afterwards so the
    ''' displayed strings belong to this exchange.
    ''' </summary>
    Public Function GetOneStat(ByVal I As Integer)
        'Get Relay Status for One Bank
        Dim Ret As Object
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, I})
        Ret = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Read Status of One Bank: ", "")
        GetOneStat = Ret
    End Function

    ''' <summary>
    ''' Q counts banks shown across all four blocks, and once it passes the bank count the GoTo ends
    ''' the read. With 40 banks, block one shows 32, block two shows 8 and exits at Q=41. The button
    ''' stays disabled until Done, and a count of 0 sends nothing.
    ''' </summary>
    Private Sub btnReadFast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadFast.Click
        'Reads the Status of All Banks Attached 

        'NOTE: This function is customized for speed using fewer checks or prints on screen.
        'Check the library for individual function definitions that are normally used.

        Dim Ret As Integer
        Dim SubRet As Integer
        Dim RetArray() As Byte
        Dim Banks As Integer
        Dim Q As Integer
        ClearBox()
        Q = 0
        Banks = GetAttachedBanks()
        btnReadFast.Enabled = False
        If Banks > 0 Then
            ' The first block is requested with three bytes. Later blocks add a fourth byte of 1,
            ' 2 or 3, and their results are placed at banks 33-64, 65-96 and 97-128.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, &H0})
            RetArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of First 32 Banks: ", "")
            ' If the 32-byte read returns Nothing, this block is skipped and Q is not advanced, so
            ' the next block's count check still starts from the banks already shown.
            If RetArray IsNot Nothing Then
                For SubRet = 1 To 32
                    Q = Q + 1
                    If Q > Banks Then GoTo Done
                    Ret = RetArray(SubRet - 1)
                    DisplayBox(SubRet, Ret)
                Next
            End If
            Refresh()
        End If
        If Banks > 32 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, &H0, 1})
            RetArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 33-64: ", "")
            If RetArray IsNot Nothing Then
                For SubRet = 1 To 32
                    Q = Q + 1
                    If Q > Banks Then GoTo Done
                    Ret = RetArray(SubRet - 1)
                    DisplayBox(SubRet + 32, Ret)
                Next
            End If
            Refresh()
        End If
        If Banks > 64 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, &H0, 2})
            RetArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 65-96: ", "")
            If RetArray IsNot Nothing Then
                For SubRet = 1 To 32
                    Q = Q + 1
                    If Q > Banks Then GoTo Done
                    Ret = RetArray(SubRet - 1)
                    DisplayBox(SubRet + 64, Ret)
                Next
            End If
            Refresh()
        End If
        If Banks > 96 Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H7C, &H0, 3})
            RetArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            CMD_Data("Read Status of Banks 97-128: ", "")
            If RetArray IsNot Nothing Then
                For SubRet = 1 To 32
                    Q = Q + 1
                    If Q > Banks Then GoTo Done
                    Ret = RetArray(SubRet - 1)
                    DisplayBox(SubRet + 96, Ret)
                Next
            End If
            Refresh()
        End If
Done:
        btnReadFast.Enabled = True
    End Sub


    ''' <summary>
    ''' CheckMode refreshes the button colour first. If the controller does not answer, the colour
    ''' stays from the last successful poll.
    ''' </summary>
    Private Sub Store_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store.Click
        'Save Relay Status in Eeprom
        Dim Mode As Integer
        CheckMode()
        ' Storing is refused only in Run Mode and only when bit 0 of EEPROM address 0 is set.
        ' Otherwise FE 8E 00 is sent and one reply byte is read.
        If btnChangeMode.BackColor = Color.Lime Then 'Check if protected by Config Option 1
            If (GetEE(0) And &H1) = 1 Then
                MsgBox("Memory Storage is Write Protected in Run Mode, Change Modes or Change the first Device Configuration Setting.")
                Exit Sub
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8E, &H0})
        Mode = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Store Powerup Status of All Relay Banks: ", "")
        Refresh()

    End Sub
    ''' <summary>
    ''' Same single-byte exchange as GetOneStat, but it uses command 8F for the power-up status.
    ''' </summary>
    Public Function GetPowerupOneStat(ByVal I As Integer)
        'Get Power Up Relay Status for One Bank
        Dim Ret As Object
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H8F, I})
        Ret = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Read Powerup Status of One Bank: ", "")
        Refresh()

        GetPowerupOneStat = Ret
    End Function
    Public Sub DisplayBox(ByVal I As Integer, ByVal Stat As Integer)
        Dim Col As Integer
        Dim Row As Integer
        If I < 129 Then Col = 10 : Row = I - 97
        If I < 97 Then Col = 7 : Row = I - 65
        If I < 65 Then Col = 4 : Row = I - 33
        If I < 33 Then Col = 1 : Row = I - 1
        'Display Hex Char into table
        DataTable.Item(Col, Row).Value = Stat
        DataTable.Item(Col + 1, Row).Value = (BIN(Stat))
    End Sub
    ''' <summary>
    ''' Uses the same mapping as DisplayBox for all 128 banks and clears only the value and binary
    ''' cells, leaving the bank numbers in place.
    ''' </summary>
    Public Sub ClearBox()
        'Clear all banks
        Dim I As Integer
        Dim Col As Integer
        Dim Row As Integer
        For I = 1 To 128
            If I < 129 Then Col = 10 : Row = I - 97
            If I < 97 Then Col = 7 : Row = I - 65
            If I < 65 Then Col = 4 : Row = I - 33
            If I < 33 Then Col = 1 : Row = I - 1
            DataTable.Item(Col, Row).Value = Nothing
            DataTable.Item(Col + 1, Row).Value = Nothing
        Next
    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the mode form closes, and that form shares this NCDComponent1.
    ''' CheckMode then repaints the button from the new mode.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        'Click To Switch Modes
        Dim ModeFrm As New frmDeviceMode
        ModeFrm.NCDComponent1 = NCDComponent1
        ModeFrm.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Sends FE 35 Addr and reads one byte through Confirm. A failed read (-1) becomes 0, which
    ''' GetAttachedBanks and Store both rely on.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        'This Function Provides a EEPROM Input for Connected Controllers
        Dim I As Object
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, Addr})
        I = Confirm()
        If I = -1 Then I = 0
        GetEE = I
    End Function
    ''' <summary>
    ''' When OneWay is set, the receive box gets a fixed text instead of NCDLib's last receiving
    ''' string, which would otherwise belong to an earlier command.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, Optional ByVal OneWay As Boolean = False)
        'This Display Function provides details on how the displayed changes are implemented.
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + " Data Shown in API Format"
        End If

        CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString()
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    Public Sub LinkTo(ByVal Address As String)
        'Opens a browser page when working, without it the form could lock.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/ProXR_Enhanced_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' Toggles between the expanded height, which reaches the bottom of GroupBox23 plus
    ''' frmBASE.OSOffset plus 20, and the collapsed height, which reaches the bottom of GroupBox3
    ''' plus the offset.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = (GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20)
        Else
            MORE.Text = "MORE"
            Me.Height = (GroupBox3.Top + GroupBox3.Height + frmBASE.OSOffset)
        End If
    End Sub

End Class
