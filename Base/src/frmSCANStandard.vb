' Shows 48 consecutive addresses, starting at the scroll bar's value, in a 16-row grid split into
' three column groups. Each group holds an address, its read value and that value as 8-bit binary
' text. Scrolling renumbers the addresses and clears the values. The read button sends one
' three-byte query per address through WriteBytesAPI and takes one byte back through ReadByteAPI.
' UsingAPI is copied from frmBASE.APISupport when the form is created and passed to every write
' and read.
Imports NCD, ConfigurationUtility.NCDLib
Public Class frmSCANStandard
    Public NCDComponent1 As NCDComponent
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private Sub frmSCAN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If (UsingAPI) Then Me.Text = Me.Text & " (" & "API Mode" & ")"
        ' DisplayBankNumbers writes rows 0 to 15, so exactly 16 rows must exist before it runs.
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
        Call DisplayBankNumbers()
    End Sub
    Private Sub StartBank_Scroll(sender As Object, e As ScrollEventArgs) Handles StartBank.Scroll
        Dat2.Text = StartBank.Value.ToString
        Call DisplayBankNumbers()
    End Sub
    Sub DisplayBankNumbers()
        Dim Col As Integer = 0
        Dim Row As Integer = 0
        ' The last matching test sets Col: I 0-15 gives 0, 16-31 gives 3, 32-47 gives 6, and Row
        ' wraps at 16, so I=20 lands in column 3, row 4.
        For I As Integer = 0 To 47
            If I < 48 Then
                Col = 6
            End If
            If I < 32 Then
                Col = 3
            End If
            If I < 16 Then
                Col = 0
            End If

            ' Dat2 must hold a number here; the scroll handler keeps it equal to StartBank.Value.
            DataTable.Item(Col, Row).Value = Int(Dat2.Text) + I
            DataTable.Item(Col + 1, Row).Value = Nothing
            DataTable.Item(Col + 2, Row).Value = Nothing
            Row = Row + 1
            If Row = 16 Then Row = 0
        Next

    End Sub
    Private Sub ReadOne_Click(sender As Object, e As EventArgs) Handles ReadOne.Click
        Dim Col As Integer = 0
        Dim Row As Integer = 0

        ReadOne.Enabled = False
        StartBank.Enabled = False
        DisplayBankNumbers()

        For I As Integer = 0 To 47
            If I < 48 Then
                Col = 7
            End If
            If I < 32 Then
                Col = 4
            End If
            If I < 16 Then
                Col = 1
            End If

            ' Values go in column 1, 4 or 7, one right of each address, and the binary text goes
            ' in the column after.
            DataTable.Item(Col, Row).Value = GetSCAN(I + StartBank.Value)
            DataTable.Item(Col + 1, Row).Value = BIN(DataTable.Item(Col, Row).Value)

            Row = Row + 1
            If Row = 16 Then Row = 0
        Next
        ReadOne.Enabled = True
        StartBank.Enabled = True

    End Sub
    Function GetSCAN(ByVal Addr As Integer)
        ' The query ends with the address byte.
        Dim A() As Byte = {&HFE, &HAF, Addr}
        WriteBytesAPI(NCDComponent1, UsingAPI, A)
        GetSCAN = Confirm()
        ' A failed read (-1) is shown as 0.
        If GetSCAN = -1 Then GetSCAN = 0
    End Function
    Function BIN(ByVal I As Integer)
        Dim B As String = ""
        ' Only the low eight bits are tested, highest first, so 5 gives "00000101".
        If (I And &H80) = &H80 Then B &= "1" Else B &= "0"
        If (I And &H40) = &H40 Then B &= "1" Else B &= "0"
        If (I And &H20) = &H20 Then B &= "1" Else B &= "0"
        If (I And &H10) = &H10 Then B &= "1" Else B &= "0"
        If (I And &H8) = &H8 Then B &= "1" Else B &= "0"
        If (I And &H4) = &H4 Then B &= "1" Else B &= "0"
        If (I And &H2) = &H2 Then B &= "1" Else B &= "0"
        If (I And &H1) = &H1 Then B &= "1" Else B &= "0"
        BIN = B
    End Function
    Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        ' Lets the form repaint between the 48 reads.
        System.Windows.Forms.Application.DoEvents()

    End Function
    Sub LinkTo(ByVal Address As String)
        'Link
        Try
            ' Any failure to open the link is ignored.
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/SCAN_Quick_Start_Guide.pdf")
    End Sub
End Class
