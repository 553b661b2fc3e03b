Public Class frmProXRCellView

    '================================================================================
    '
    '    FILE NAME : frmProXRCellView.vb
    '            1 : Select Cell    (Cell 0 - 255)
    '            2 : Display current cell setting
    '
    ' ===============================================================================
    Public NCDComponent1 As NCD.NCDComponent
    Dim AttachedBanks As Integer    'we will know form the size of the gird table

    Public Sub LinkTo(ByVal Address As String)
        Try
            ' Any failure to open the address is ignored, so a link click never raises an error.
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_ProXR_Advanced_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Read once, when the form is created. Later changes to frmBASE.APISupport are not seen.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Public CellToView As Integer

    ''' <summary>
    ''' Setting SelectCell.Value raises ValueChanged when CellToView differs from the current value,
    ''' which sends its own request before this one. CellToView must be 0 to 255, the range of
    ''' SelectCell, or setting Value throws.
    ''' </summary>
    Public Sub frmProXRRelayStatusMap2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If UsingAPI = True Then Me.Text = Me.Text & " (API Mode)"


        ' Ensure that we have a proper number of rows in the display table only for each relay
        DataTable.Rows.Add("")
        ' Together with the line above, this adds 32 rows, one per bank. The display routines
        ' index rows 0 to 31 and fail if there are fewer.
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")

        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")

        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")

        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")
        DataTable.Rows.Add("")


        Me.Refresh()

        ' ClearBox below blanks any reply that ValueChanged has already drawn, and the request
        ' below then fills the rows again.
        SelectCell.Value = CellToView   'do this first since the number display does a redraw
        DisplayBankNumbers()
        ClearBox()

        ' USE API METHOD
        Dim I As Integer
        Dim J As Integer
        Dim K As Integer
        Dim Stat As Integer
        Dim Response() As Byte

        J = 0
        K = 32
        If K >= 32 Then
            'must get back a return before writing again in this mode
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H47, Convert.ToByte(SelectCell.Value)})
            ' Exactly 32 reply bytes are read, and byte I-1 belongs to bank I. If Response is
            ' Nothing, the rows stay blank.
            Response = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            If (Not (Response Is Nothing)) Then
                For I = 1 To 32
                    J = J + 1   'next element number
                    If J > K Then GoTo FinishedAPI 'if we come out to 32 then end
                    Stat = Response(I - 1)
                    DisplayBox(I, Stat)
                Next I
            End If
            Me.Refresh()
        End If
FinishedAPI:    ' do nothing
    End Sub


    Public Sub DisplayBankNumbers()
        ' This routine labels and displays the banknumbers
        Dim I As Integer
        Dim R As Integer
        Dim Col As Integer

        Col = 0
        For I = 1 To 32

            If I < 129 Then R = 9
            If I < 97 Then R = 6
            If I < 65 Then R = 3
            If I < 33 Then R = 0

            DataTable.Item(R, Col).Value = I                    ' number
            DataTable.Item(R + 1, Col).Value = Nothing    ' Dec value
            DataTable.Item(R + 2, Col).Value = Nothing    ' Bin value

            ' increment
            Col = Col + 1
            If Col = 32 Then Col = 0

        Next I
    End Sub

    ''' <summary>
    ''' Only the low 8 bits are used, most significant first. For example, 5 gives "00000101" and
    ''' 200 gives "11001000".
    ''' </summary>
    Public Function BIN(ByVal I As Integer)
        Dim R As String = ""
        If (I And 128) = 128 Then R = R & "1" Else R = R & "0"
        If (I And 64) = 64 Then R = R & "1" Else R = R & "0"
        If (I And 32) = 32 Then R = R & "1" Else R = R & "0"
        If (I And 16) = 16 Then R = R & "1" Else R = R & "0"
        If (I And 8) = 8 Then R = R & "1" Else R = R & "0"
        If (I And 4) = 4 Then R = R & "1" Else R = R & "0"
        If (I And 2) = 2 Then R = R & "1" Else R = R & "0"
        If (I And 1) = 1 Then R = R & "1" Else R = R & "0"
        Return R
    End Function

    Private Sub DataTable_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub


    Public Function Confirm()
        ' Read and display the current state of the cell
        Dim RetVal As Object

        RetVal = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' Lets the form handle pending messages before the read value is returned.
        Application.DoEvents()
        Return RetVal
    End Function

    Public Sub RefreshTable()
        Me.DataTable.Refresh()
    End Sub

    Public OldCell As Integer

    Public Sub DisplayBox(ByVal I As Integer, ByVal Stat As Integer)
        Dim R As Integer
        Dim Col As Integer

        ' Get out destination row and column
        If I < 129 Then
            R = 10
            Col = I - 97 'get the column is same for all
        End If

        If I < 97 Then
            R = 7
            Col = I - 65
        End If

        If I < 65 Then
            R = 4
            Col = I - 33
        End If

        If I < 33 Then
            R = 1
            Col = I - 1
        End If

        ' Display the states in the right color
        DataTable.Item(R, Col).Value = Stat
        DataTable.Item(R + 1, Col).Value = BIN(Stat)
    End Sub

    ''' <summary>
    ''' Only the decimal and binary columns are blanked. The bank numbers in column 0 stay.
    ''' </summary>
    Public Sub ClearBox()
        Dim I As Integer
        Dim R As Integer
        Dim Col As Integer

        ' Blank the memory flags
        For I = 1 To 32

            If I < 33 Then
                R = 1
                Col = I - 1
            End If

            DataTable.Item(R, Col).Value = Nothing ' dec value
            DataTable.Item(R + 1, Col).Value = Nothing  ' bin value

        Next I
    End Sub

    Private Sub SelectCell_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectCell.ValueChanged

        ' This skips the device round trip when the value is set to the one already shown. OldCell
        ' starts at 0, so cell 0 is never requested here until another cell has been chosen.
        If OldCell = SelectCell.Value Then Exit Sub

        OldCell = SelectCell.Value

        ' Block changes to the bank # during redraw in dec or binary values
        SelectCell.Enabled = False

        ' USE API METHOD
        Dim K As Integer
        Dim I As Integer
        Dim J As Integer
        Dim Stat As Integer
        Dim Response() As Byte

        J = 0
        K = 32
        If K >= 32 Then
            'must get back a return before writing again in this mode
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H47, Convert.ToByte(SelectCell.Value)})
            Response = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)
            If (Not (Response Is Nothing)) Then
                For I = 1 To 32
                    J = J + 1   'next element number
                    If J > K Then GoTo FinishedAPI 'if we come out to 32 then end
                    Stat = Response(I - 1)
                    DisplayBox(I, Stat)
                Next I
            End If
            Me.Refresh()
        End If
FinishedAPI:    ' do nothing
        SelectCell.Enabled = True

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked

    End Sub

    Public Delegate Sub MyDelegate()
End Class
