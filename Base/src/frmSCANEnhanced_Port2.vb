' Reads 48 consecutive input banks from an NCD device, starting at the bank picked on the
' StartBank scroll bar, and shows each bank's value in decimal and as eight binary digits. The
' grid has 16 rows and three bands of three columns: bank number, value and binary string. Every
' read path first calls DisplayBankNumbers to label the rows and blank old values, then fills the
' value and binary columns. The three read paths differ only in how many banks each device request
' fetches: one, 16 or 32. After each request, CMD_Data copies the last sent and received bytes
' into the help panel.
Imports ConfigurationUtility.NCDLib

Public Class frmSCANEnhanced_Port2
    ''' <summary>
    ''' The device connection passed to every WriteBytesAPI and ReadBytesAPI call on this form.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Holds the most recent byte taken from a block reply. It is shared by both block-read
    ''' handlers.
    ''' </summary>
    Dim GetI As Integer
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is constructed, so a later change there does
    ''' not reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub frmSCAN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If

        ' Sixteen empty rows must exist before DisplayBankNumbers runs, because it writes by
        ' column and row index to rows 0 through 15.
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

        Call DisplayBankNumbers()
    End Sub
 
    Private Sub StartBank_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles StartBank.Scroll
        Dat2.Text = StartBank.Value.ToString
        Call DisplayBankNumbers()
    End Sub

    ''' <summary>
    ''' Labels rows with bank numbers Dat2+0 to Dat2+47 and clears the value and binary cells beside
    ''' each one. The If chain runs from the widest test to the narrowest, so the last true test
    ''' picks the band. Banks 0–15 go to column 0, 16–31 to column 3 and 32–47 to column 6. K counts
    ''' rows and wraps at 16. For example, I=20 gives J=3 and K=4, so Dat2+20 lands in column 3, row
    ''' 4.
    ''' </summary>
    Sub DisplayBankNumbers()

        Dim I As Integer
        Dim J As Integer
        Dim K As Integer = 0
        I = 0

        Do

            If I < 48 Then J = 6
            If I < 32 Then J = 3
            If I < 16 Then J = 0

            ' Int fails if Dat2 does not hold a number. StartBank_Scroll keeps Dat2 in step with
            ' the scroll bar.
            DataTable(J, K).Value = Int(Dat2.Text) + I
            DataTable(J + 1, K).Value = Nothing
            DataTable(J + 2, K).Value = Nothing

            K = K + 1
            If (K = 16) Then K = 0

            I = I + 1
        Loop While I <= (47)

    End Sub

    ''' <summary>
    ''' Reads the 48 banks one request at a time. The buttons are disabled while it runs so another
    ''' read cannot start. It uses the same band and row mapping as DisplayBankNumbers, shifted one
    ''' column right onto the value columns.
    ''' </summary>
    Private Sub ReadOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadOne.Click
        ReadOne.Enabled = False
        Read16x3.Enabled = False
        Read48x2.Enabled = False
        StartBank.Enabled = False

        Call DisplayBankNumbers()

        Dim K As Integer = 0
        Dim J As Integer


        Dim I As Integer = 0

        Do

            If I < 48 Then J = 7
            If I < 32 Then J = 4
            If I < 16 Then J = 1

            ' GetSCAN turns a failed read into 0, so a bank that does not reply shows 0 rather
            ' than -1.
            DataTable(J, K).Value = GetSCAN(I + StartBank.Value)
            DataTable(J + 1, K).Value = BIN(DataTable(J, K).Value)

            K = K + 1
            If (K = 16) Then K = 0

            I = I + 1
        Loop While I <= (47)
        ReadOne.Enabled = True
        Read16x3.Enabled = True
        Read48x2.Enabled = True
        StartBank.Enabled = True
    End Sub

    ''' <summary>
    ''' Sends a single-bank read request for Addr, updates the help panel, then waits for one reply
    ''' byte through Confirm.
    ''' </summary>
    Function GetSCAN(ByVal Addr As Integer)
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, Addr, 2})
        Call CMD_Data("Read Input Bank: " & Addr, "", False)

        GetSCAN = Confirm()
        If GetSCAN = -1 Then
            GetSCAN = 0
        End If
    End Function

    Function BIN(ByVal I As Integer)
        Dim BinStr As String = ""
        If (I And 128) = 128 Then BinStr &= "1" Else BinStr &= "0"
        If (I And 64) = 64 Then BinStr &= "1" Else BinStr &= "0"
        If (I And 32) = 32 Then BinStr &= "1" Else BinStr &= "0"
        If (I And 16) = 16 Then BinStr &= "1" Else BinStr &= "0"
        If (I And 8) = 8 Then BinStr &= "1" Else BinStr &= "0"
        If (I And 4) = 4 Then BinStr &= "1" Else BinStr &= "0"
        If (I And 2) = 2 Then BinStr &= "1" Else BinStr &= "0"
        If (I And 1) = 1 Then BinStr &= "1" Else BinStr &= "0"
        BIN = BinStr
    End Function

    ''' <summary>
    ''' Reads one byte from the device. A result of -1 means no reply and shows an error box.
    ''' DoEvents lets the form repaint between the many reads that ReadOne makes.
    ''' </summary>
    Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm = -1 Then MsgBox("Communications Error.  Device did not respond as expected.")
        Application.DoEvents()
    End Function

    ''' <summary>
    ''' Reads the 48 banks as three block requests of 16, starting at StartBank, StartBank+16 and
    ''' StartBank+32. Each reply fills one value band.
    ''' </summary>
    Private Sub Read16x3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read16x3.Click
        ReadOne.Enabled = False
        Read16x3.Enabled = False
        Read48x2.Enabled = False

        Call DisplayBankNumbers()


        Dim I As Integer
        Dim J As Integer
        ' K is not reset between blocks. It wraps back to 0 after each 16 entries, so every block
        ' fills rows 0 to 15 of its own band.
        Dim K As Integer = 0

        Dim Data1 As Byte()
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, StartBank.Value, 15, 2})

        Data1 = ReadBytesAPI(NCDComponent1, UsingAPI, 16)

        Call CMD_Data("Read First Group of 16 Inputs:", "", False)
        ' Refresh repaints the help panel and grid before the next blocking device request starts.
        Call Me.Refresh()

        Dim Data2 As Byte()
        Dim Data3 As Byte()

        ' If no reply array came back, the band is left blank and the next block request still
        ' goes out.
        If (Data1 IsNot Nothing) Then

            J = 1
            For I = 0 To 15
                If I < 48 Then J = 7
                If I < 32 Then J = 4
                If I < 16 Then J = 1
                GetI = Data1(I)
                If GetI = -1 Then GoTo ReadDone
                DataTable(J, K).Value = GetI
                DataTable(J + 1, K).Value = BIN(DataTable(J, K).Value)
                K = K + 1
                If (K = 16) Then K = 0
            Next I
        End If

        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, StartBank.Value + 16, 15, 2})

        Data2 = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
        Call CMD_Data("Read Second Group of 16 Inputs:", "", False)
        Call Me.Refresh()

        If (Data2 IsNot Nothing) Then
            J = 4
            For I = 0 To 15

                GetI = Data2(I)
                If GetI = -1 Then GoTo ReadDone

                DataTable(J, K).Value = GetI
                DataTable(J + 1, K).Value = BIN(DataTable(J, K).Value)

                K = K + 1
                If (K = 16) Then K = 0

            Next I
        End If

        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, StartBank.Value + 32, 15, 2})


        Data3 = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
        Call CMD_Data("Read Third Group of 16 Inputs:", "", False)
        Call Me.Refresh()

        If (Data3 IsNot Nothing) Then
            J = 7
            For I = 0 To 15

                GetI = Data3(I)
                If GetI = -1 Then Exit For

                DataTable(J, K).Value = GetI
                DataTable(J + 1, K).Value = BIN(DataTable(J, K).Value)

                K = K + 1
                If (K = 16) Then K = 0

            Next I
        End If

ReadDone:
        ReadOne.Enabled = True
        Read16x3.Enabled = True
        Read48x2.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the first 16 banks in one request, then the remaining 32 in a second request. It
    ''' splits the 32-byte reply across the middle and right bands.
    ''' </summary>
    Private Sub Read48x2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Read48x2.Click
        ReadOne.Enabled = False
        Read16x3.Enabled = False
        Read48x2.Enabled = False

        Call DisplayBankNumbers()


        Dim I As Integer
        Dim J As Integer
        Dim K As Integer = 0

        Dim Data1 As Byte()
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, StartBank.Value, 15, 2})

        Data1 = ReadBytesAPI(NCDComponent1, UsingAPI, 16)

        Call CMD_Data("Read First Group of 16 Inputs:", "", False)
        Call Me.Refresh()

        Dim Data2 As Byte()

        If (Data1 IsNot Nothing) Then

            J = 1
            For I = 0 To 15
                If I < 48 Then J = 7
                If I < 32 Then J = 4
                If I < 16 Then J = 1
                GetI = Data1(I)
                If GetI = -1 Then GoTo ReadDone
                DataTable(J, K).Value = GetI
                DataTable(J + 1, K).Value = BIN(DataTable(J, K).Value)
                K = K + 1
                If (K = 16) Then K = 0
            Next I
        End If

        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HAF, StartBank.Value + 16, 31, 2})


        ' Bytes 0–15 of this reply are banks StartBank+16 to +31. Bytes 16–31 are banks
        ' StartBank+32 to +47.
        Data2 = ReadBytesAPI(NCDComponent1, UsingAPI, 32)
        Call CMD_Data("Read Second Group of 32 Inputs:", "", False)
        Call Me.Refresh()

        If (Data2 IsNot Nothing) Then

            J = 4
            For I = 0 To 15

                GetI = Data2(I)
                If GetI = -1 Then GoTo ReadDone

                DataTable(J, K).Value = GetI
                DataTable(J + 1, K).Value = BIN(DataTable(J, K).Value)

                K = K + 1
                If (K = 16) Then K = 0

            Next I

            J = 7
            For I = 0 To 15

                ' The offset of 16 picks the second half of the 32-byte reply for the right-hand
                ' band.
                GetI = Data2(I + 16)
                If GetI = -1 Then Exit For

                DataTable(J, K).Value = GetI
                DataTable(J + 1, K).Value = BIN(DataTable(J, K).Value)

                K = K + 1
                If (K = 16) Then K = 0

            Next I

        End If

ReadDone:
        ReadOne.Enabled = True
        Read16x3.Enabled = True
        Read48x2.Enabled = True
    End Sub

    Private Sub DataTable_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataTable.CellContentClick

    End Sub

#Region "Help Information"
    ''' <summary>
    ''' Fills the help panel: the description, marked when API mode is on, the last sent bytes, the
    ''' last received bytes and the component name. When OneWay is True, a fixed message replaces
    ''' the sent bytes.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "  Data Shown in API Format"
        End If
        If OneWay = False Then
            CMD_Transmit.Text = GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Opens the given address with the system shell. Any exception is caught and discarded, so a
    ''' failure to open it does nothing visible.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)

        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Opens the quick start guide document through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Call LinkTo("http://docs.example/QSG/SCAN_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles the form between a tall layout that reaches the bottom of GroupBox23 and a short
    ''' layout that ends at GroupBox3. The button caption records which layout is showing. Both
    ''' heights add frmBASE.OSOffset, and the tall layout adds 20 more.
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
#End Region

End Class
