' Reads 48 consecutive input banks from an NCD device and shows them in a 16-row grid split into
' three column groups. Each bank gets three cells: its number, its byte value, and that value as
' an 8-bit binary string. DisplayBankNumbers fills the bank-number columns from the start value,
' then one of three read handlers fetches the data: ReadOne asks for each bank separately,
' Read16x3 asks for three blocks of 16, and Read48x2 asks for 16 then 32. Every request goes
' through NCDLib with the shared UsingAPI flag, and CMD_Data copies NCDLib's last sent and
' received strings into the command labels. The read buttons are disabled while a read runs.
Imports ConfigurationUtility

Public Class frmSCANEnhanced
    ''' <summary>
    ''' Passed to every NCDLib call in this form together with UsingAPI.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Holds the current reply byte while Read16x3 and Read48x2 copy it into the grid; shared by
    ''' both handlers.
    ''' </summary>
    Private GetI As Integer
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is created, so later changes to that setting do
    ''' not reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private Sub frmSCAN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If

        ' Creates the 16 grid rows that DisplayBankNumbers and the read handlers index as rows 0
        ' to 15; with fewer rows their Item calls would fail.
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
        End With

        DisplayBankNumbers()

    End Sub
    Private Sub StartBank_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles StartBank.Scroll
        ' Dat2 mirrors the scroll value because DisplayBankNumbers reads the start bank from
        ' Dat2's text, not from StartBank.
        Me.Dat2.Text = StartBank.Value.ToString
        DisplayBankNumbers()
    End Sub
    Sub DisplayBankNumbers()
        Dim C As Integer = 0
        Dim GetO As Integer

        ' Bank i goes to row i Mod 16 and to column group 0, 3 or 6 for i in 0–15, 16–31 or 32–47.
        ' For a start of 10, i = 20 lands in row 4, column 3, with the number 30. The value and
        ' binary cells beside it are cleared so old readings never sit next to new bank numbers.
        For i = 0 To 47
            If i < 48 Then GetO = 6
            If i < 32 Then GetO = 3
            If i < 16 Then GetO = 0
            Me.DataTable.Item(GetO, C).Value = Int(Me.Dat2.Text) + i
            Me.DataTable.Item(GetO + 1, C).Value = Nothing
            Me.DataTable.Item(GetO + 2, C).Value = Nothing
            C = C + 1
            If C = 16 Then C = 0
        Next

    End Sub
    Private Sub ReadOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadOne.Click
        Me.ReadOne.Enabled = False
        Me.Read16x3.Enabled = False
        Me.Read48x2.Enabled = False
        Me.StartBank.Enabled = False
        DisplayBankNumbers()
        Dim C As Integer = 0
        Dim GetO As Integer

        ' Uses the same row and group mapping as DisplayBankNumbers, shifted one column right, so
        ' values land in columns 1, 4 and 7 and their binary strings in 2, 5 and 8. Each bank
        ' costs one write and one single-byte read.
        For i = 0 To 47
            If i < 48 Then GetO = 7
            If i < 32 Then GetO = 4
            If i < 16 Then GetO = 1
            Me.DataTable.Item(GetO, C).Value = GetSCAN(i + Me.StartBank.Value)
            Me.DataTable.Item(GetO + 1, C).Value = BIN(Me.DataTable.Item(GetO, C).Value)
            C = C + 1
            If C = 16 Then C = 0
        Next
        Me.ReadOne.Enabled = True
        Me.Read16x3.Enabled = True
        Me.Read48x2.Enabled = True
        Me.StartBank.Enabled = True
    End Sub
    ''' <summary>
    ''' Sends one request for bank Addr, refreshes the command labels, and reads the single reply
    ''' byte through Confirm. A -1 from a failed read becomes 0 so the grid still gets a number.
    ''' </summary>
    Function GetSCAN(ByVal Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 175, Addr})
        CMD_Data("Read Input Bank: " & Addr, "", False)
        GetSCAN = Confirm()
        If GetSCAN = -1 Then
            GetSCAN = 0
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Builds the 8-character binary text from bit 7 down to bit 0; for example, 5 becomes
    ''' 00000101. Bits above 128 are ignored.
    ''' </summary>
    Function BIN(ByVal I As Integer)
        Dim B As String = ""
        If (I And 128) = 128 Then B = B & "1" Else B = B & "0"
        If (I And 64) = 64 Then B = B & "1" Else B = B & "0"
        If (I And 32) = 32 Then B = B & "1" Else B = B & "0"
        If (I And 16) = 16 Then B = B & "1" Else B = B & "0"
        If (I And 8) = 8 Then B = B & "1" Else B = B & "0"
        If (I And 4) = 4 Then B = B & "1" Else B = B & "0"
        If (I And 2) = 2 Then B = B & "1" Else B = B & "0"
        If (I And 1) = 1 Then B = B & "1" Else B = B & "0"
        BIN = B
    End Function
    ''' <summary>
    ''' Reads one byte and warns the user on -1. DoEvents lets the form repaint between the 48
    ''' separate reads of ReadOne.
    ''' </summary>
    Function Confirm() As Object
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        Application.DoEvents()
    End Function
    Private Sub Read16x3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read16x3.Click
        Me.ReadOne.Enabled = False
        Me.Read16x3.Enabled = False
        Me.Read48x2.Enabled = False
        DisplayBankNumbers()
        Dim GetO As Integer
        Dim RS1() As Byte
        Dim RS2() As Byte
        Dim RS3() As Byte
        Dim C As Integer = 0

        ' Each block request carries the first bank of the block and ends with 15, paired with a
        ' read of 16 bytes. The three blocks start at StartBank, StartBank + 16 and StartBank +
        ' 32.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 175, Me.StartBank.Value, 15})

        RS1 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
        CMD_Data("Read First Group of 16 Inputs:", "", False)
        Me.Refresh()
        ' A Nothing result skips this block's grid update, but the next block is still requested.
        If Not RS1 Is Nothing Then

            ' Every index here is below 16, so this block always fills column 1. C wraps back to 0
            ' after 16 entries, which is why the next block starts again at row 0.
            GetO = 1
            For i = 0 To 15
                If i < 48 Then GetO = 7
                If i < 32 Then GetO = 4
                If i < 16 Then GetO = 1
                GetI = RS1(i)
                If GetI = -1 Then GoTo ExitRead
                Me.DataTable.Item(GetO, C).Value = GetI
                Me.DataTable.Item(GetO + 1, C).Value = BIN(Me.DataTable.Item(GetO, C).Value)
                C = C + 1
                If C = 16 Then C = 0
            Next
        End If
        'end of first read

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 175, Me.StartBank.Value + 16, 15})

        RS2 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
        CMD_Data("Read Second Group of 16 Inputs:", "", False)
        Me.Refresh()
        If Not RS2 Is Nothing Then
            GetO = 4
            For i = 0 To 15
                GetI = RS2(i)
                If GetI = -1 Then GoTo ExitRead
                Me.DataTable.Item(GetO, C).Value = GetI
                Me.DataTable.Item(GetO + 1, C).Value = BIN(Me.DataTable.Item(GetO, C).Value)
                C = C + 1
                If C = 16 Then C = 0
            Next
        End If
        'end of second read

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 175, Me.StartBank.Value + 32, 15})

        RS3 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
        CMD_Data("Read Third Group of 16 Inputs:", "", False)
        Me.Refresh()
        If Not RS3 Is Nothing Then
            GetO = 7
            For i = 0 To 15
                GetI = RS3(i)
                If GetI = -1 Then Exit For
                Me.DataTable.Item(GetO, C).Value = GetI
                Me.DataTable.Item(GetO + 1, C).Value = BIN(Me.DataTable.Item(GetO, C).Value)
                C = C + 1
                If C = 16 Then C = 0
            Next
        End If
' Early exits jump here so the read buttons are re-enabled.
ExitRead:
        Me.ReadOne.Enabled = True
        Me.Read16x3.Enabled = True
        Me.Read48x2.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the banks in two requests: one block of 16 for column 1, and one block of 32 whose
    ''' first half fills column 4 and second half fills column 7.
    ''' </summary>
    Private Sub Read48x2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read48x2.Click
        Me.ReadOne.Enabled = False
        Me.Read16x3.Enabled = False
        Me.Read48x2.Enabled = False
        DisplayBankNumbers()
        Dim GetO As Integer
        Dim RS1() As Byte
        Dim RS2() As Byte
        Dim C As Integer = 0

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 175, Me.StartBank.Value, 15})

        RS1 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
        CMD_Data("Read First Group of 16 Inputs:", "", False)
        Me.Refresh()
        If Not RS1 Is Nothing Then
            GetO = 1
            For i = 0 To 15
                If i < 48 Then GetO = 7
                If i < 32 Then GetO = 4
                If i < 16 Then GetO = 1
                GetI = RS1(i)
                If GetI = -1 Then GoTo ExitRead
                Me.DataTable.Item(GetO, C).Value = GetI
                Me.DataTable.Item(GetO + 1, C).Value = BIN(Me.DataTable.Item(GetO, C).Value)
                C = C + 1
                If C = 16 Then C = 0
            Next
        End If
        'end of first read

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 175, Me.StartBank.Value + 16, 31})

        ' The second request ends with 31 and is read as 32 bytes, covering StartBank + 16 to
        ' StartBank + 47.
        RS2 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        CMD_Data("Read Second Group of 32 Inputs:", "", False)
        Me.Refresh()
        If Not RS2 Is Nothing Then
            GetO = 4
            For i = 0 To 15
                GetI = RS2(i)
                If GetI = -1 Then GoTo ExitRead
                Me.DataTable.Item(GetO, C).Value = GetI
                Me.DataTable.Item(GetO + 1, C).Value = BIN(Me.DataTable.Item(GetO, C).Value)
                C = C + 1
                If C = 16 Then C = 0
            Next

            'end of second read

            GetO = 7
            For i = 0 To 15
                ' Offset by 16 to take the second half of the 32-byte reply.
                GetI = RS2(i + 16)
                If GetI = -1 Then Exit For
                Me.DataTable.Item(GetO, C).Value = GetI
                Me.DataTable.Item(GetO + 1, C).Value = BIN(Me.DataTable.Item(GetO, C).Value)
                C = C + 1
                If C = 16 Then C = 0
            Next
        End If
ExitRead:
        Me.ReadOne.Enabled = True
        Me.Read16x3.Enabled = True
        Me.Read48x2.Enabled = True
    End Sub
    Private Sub DataTable_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        ' In API mode the description gets a note so the transmit and receive text below it is
        ' read in that format.
        If UsingAPI = False Then CMD_Description.Text = Description Else CMD_Description.Text = Description & "  Data Shown in API Format"
        ' Every call in this form passes OneWay as False, so the transmit label shows NCDLib's
        ' last sent string.
        If OneWay = False Then CMD_Transmit.Text = NCDLib.GetLastTransmitString Else CMD_Transmit.Text = "No Bytes Received from This Command"
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub
    Public Sub LinkTo(ByVal Address As String)
        Try
            ' Any error while opening the address is caught and ignored, leaving the form
            ' unchanged.
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/SCAN_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' MORE grows the form to the bottom of GroupBox23 plus 20 pixels; LESS shrinks it back to
        ' the bottom of GroupBox3. frmBASE.OSOffset is added in both cases.
        If MORE.Text = "MORE" Then
            Me.MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            Me.MORE.Text = "MORE"
            Me.Height = GroupBox3.Top + GroupBox3.Height + frmBASE.OSOffset
        End If
    End Sub
End Class
