' Lets a user read and write eight one-byte scratchpad slots on a controller reached through
' NCDLib, using NCDComponent1 and the UsingAPI flag for every exchange. On load the boxes are
' validated, filled from the device, and the run or configuration mode is shown on btnChangeMode.
' Each edit to a box reruns ValidateMemoryCheck, which colours the boxes and enables Store only
' when all eight hold 0 to 255. Store checks the mode and a configuration byte again before it
' writes, and each exchange is echoed into the CMD_ labels by CMD_Data.
Imports ConfigurationUtility

Public Class frmDeviceMemory


    ''' <summary>
    ''' This form never assigns it, so the caller must set it before the form loads, because Load
    ''' already talks to the device. It is also handed on to frmDeviceMode.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied once from frmBASE.APISupport when the form is created, so later changes there are not
    ''' seen here. It is passed to every NCDLib call and marks the title and the transmit text.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport


    Private Sub frmDeviceMemory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If UsingAPI = True Then Me.Text = Me.Text & " (API Mode)"
        ' Runs first so that blank boxes become 0. ReadMemory then overwrites each box, and each
        ' of those writes triggers validation again through TextChanged.
        ValidateMemoryCheck()
        ReadMemory()
        CheckMode()

    End Sub


    ''' <summary>
    ''' Every box is checked on each call, not only the one that changed, so Store is enabled only
    ''' when all eight are valid at the same time.
    ''' </summary>
    Public Sub ValidateMemoryCheck()
        Dim DataCK As Boolean = True
        ' Setting Text here raises that box's TextChanged, which calls this method again. The
        ' nested call finds the box filled and finishes, and then this call carries on.
        If PubMem1.Text = Nothing Then PubMem1.Text = "0"
        If PubMem2.Text = Nothing Then PubMem2.Text = "0"
        If PubMem3.Text = Nothing Then PubMem3.Text = "0"
        If PubMem4.Text = Nothing Then PubMem4.Text = "0"
        If PubMem5.Text = Nothing Then PubMem5.Text = "0"
        If PubMem6.Text = Nothing Then PubMem6.Text = "0"
        If PubMem7.Text = Nothing Then PubMem7.Text = "0"
        If PubMem8.Text = Nothing Then PubMem8.Text = "0"
        Try
            ' Int parses the text as a number and rounds down. So "12.9" counts as 12 and passes,
            ' "-0.5" becomes -1 and fails, and text such as "abc" throws, lands in the Catch and
            ' also fails.
            If Int(PubMem1.Text) >= 0 And Int(PubMem1.Text) <= 255 Then
                PubMem1.BackColor = Color.LightGreen
            Else
                PubMem1.BackColor = Color.HotPink
                DataCK = False
            End If
        Catch ex As Exception
            PubMem1.BackColor = Color.HotPink
            DataCK = False
        End Try
        Try
            If Int(PubMem2.Text) >= 0 And Int(PubMem2.Text) <= 255 Then
                PubMem2.BackColor = Color.LightGreen
            Else
                PubMem2.BackColor = Color.HotPink
                DataCK = False
            End If
        Catch ex As Exception
            PubMem2.BackColor = Color.HotPink
            DataCK = False
        End Try
        Try
            If Int(PubMem3.Text) >= 0 And Int(PubMem3.Text) <= 255 Then
                PubMem3.BackColor = Color.LightGreen
            Else
                PubMem3.BackColor = Color.HotPink
                DataCK = False
            End If
        Catch ex As Exception
            PubMem3.BackColor = Color.HotPink
            DataCK = False
        End Try
        Try
            If Int(PubMem4.Text) >= 0 And Int(PubMem4.Text) <= 255 Then
                PubMem4.BackColor = Color.LightGreen
            Else
                PubMem4.BackColor = Color.HotPink
                DataCK = False
            End If
        Catch ex As Exception
            PubMem4.BackColor = Color.HotPink
            DataCK = False
        End Try
        Try
            If Int(PubMem5.Text) >= 0 And Int(PubMem5.Text) <= 255 Then
                PubMem5.BackColor = Color.LightGreen
            Else
                PubMem5.BackColor = Color.HotPink
                DataCK = False
            End If
        Catch ex As Exception
            PubMem5.BackColor = Color.HotPink
            DataCK = False
        End Try
        Try
            If Int(PubMem6.Text) >= 0 And Int(PubMem6.Text) <= 255 Then
                PubMem6.BackColor = Color.LightGreen
            Else
                PubMem6.BackColor = Color.HotPink
                DataCK = False
            End If
        Catch ex As Exception
            PubMem6.BackColor = Color.HotPink
            DataCK = False
        End Try
        Try
            If Int(PubMem7.Text) >= 0 And Int(PubMem7.Text) <= 255 Then
                PubMem7.BackColor = Color.LightGreen
            Else
                PubMem7.BackColor = Color.HotPink
                DataCK = False
            End If
        Catch ex As Exception
            PubMem7.BackColor = Color.HotPink
            DataCK = False
        End Try
        Try
            If Int(PubMem8.Text) >= 0 And Int(PubMem8.Text) <= 255 Then
                PubMem8.BackColor = Color.LightGreen
            Else
                PubMem8.BackColor = Color.HotPink
                DataCK = False
            End If
        Catch ex As Exception
            PubMem8.BackColor = Color.HotPink
            DataCK = False
        End Try
        ' Store is the only path that writes to the device, and it is only enabled when all eight
        ' values lie in 0..255, which is the range CByte accepts in the write loop.
        If DataCK = True Then btnStoreMemory.Enabled = True Else btnStoreMemory.Enabled = False
    End Sub

    ''' <summary>
    ''' All eight handlers do the same thing, so an edit to any box revalidates the whole set.
    ''' </summary>
    Private Sub PubMem1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem1.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem2.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem3.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem4.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem5.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem6.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem7.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem8.TextChanged
        ValidateMemoryCheck()
    End Sub

    Public Sub btnReadMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadMemory.Click

        ReadMemory()

    End Sub

    Private Sub btnStoreMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreMemory.Click
        ' The values are taken when Store is clicked, so edits made while the slots are written
        ' do not change what is stored.
        Dim memText() As String = {PubMem1.Text, PubMem2.Text, PubMem3.Text, PubMem4.Text, PubMem5.Text, PubMem6.Text, PubMem7.Text, PubMem8.Text}
        ' Refreshes btnChangeMode's colour, which the next test reads as the run-mode flag.
        CheckMode()
        ' The bit with value 2 in configuration byte 0 turns on write protection. For a reading of
        ' 3, 3 And 2 = 2, so the store is refused in run mode. A failed read comes back from GetEE
        ' as 0 and never blocks the store.
        If (GetEE(0) And 2) = 2 Then
            ' CheckMode sets Lime only for a U reply, so an unknown reply leaves whatever colour
            ' the button had last.
            If btnChangeMode.BackColor = Color.Lime Then
                MsgBox("Scratchpad Memory is Write Protected in Run Mode, Change Modes or Change the first Device Configuration Setting.")
                Exit Sub
            End If
        End If
        For x = 1 To 8
            ' Uses the same Int rounding as ValidateMemoryCheck, so a box holding 12.9 is written
            ' as 12.
            Dim dataCharV As Integer = Int(memText(x - 1))
            ' Slots are numbered 1 to 8 on the wire, the same numbering ReadMemory uses.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 52, CByte(x), CByte(dataCharV)})
            ' The reply is read to keep requests and replies in step, but its value is not
            ' inspected.
            Dim data As Integer = Confirm()
            CMD_Data("Write Scratchpad Memory " & x.ToString & "  :", "", False)
        Next
    End Sub

    ''' <summary>
    ''' Returns the raw reply as an Object, and each caller converts it. DoEvents lets the form
    ''' handle input between exchanges, which is why Store copies the box texts before it starts
    ''' writing.
    ''' </summary>
    Public Function Confirm()
        Dim data As Object = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
        Return data
    End Function

    Public Sub ReadMemory()
        ' Each box write raises TextChanged, so validation runs eight times during one read.
        For x = 1 To 8
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 51, CByte(x)})
            ' A reply of -1 is shown in the box as -1. That box turns pink, and Store stays
            ' disabled until the value is corrected.
            Dim data As Integer = Confirm()
            If x = 1 Then PubMem1.Text = data.ToString
            If x = 2 Then PubMem2.Text = data.ToString
            If x = 3 Then PubMem3.Text = data.ToString
            If x = 4 Then PubMem4.Text = data.ToString
            If x = 5 Then PubMem5.Text = data.ToString
            If x = 6 Then PubMem6.Text = data.ToString
            If x = 7 Then PubMem7.Text = data.ToString
            If x = 8 Then PubMem8.Text = data.ToString
            CMD_Data("Read Scratchpad Memory " & x.ToString & "  :", "", False)
        Next
    End Sub

    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nframe As New frmDeviceMode
        nframe.NCDComponent1 = NCDComponent1
        nframe.ShowDialog()
        CheckMode()

    End Sub

    ''' <summary>
    ''' A -1 reply shows a message. Any reply other than U or V leaves the button's text and colour
    ''' unchanged, so the button can show a stale mode.
    ''' </summary>
    Public Sub CheckMode()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33})
        Dim data As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If data = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            If data = Asc("U") Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If data = Asc("V") Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads one configuration byte at Addr, which must be 0 to 255 or CByte throws. A -1 reply is
    ''' turned into 0, so callers see every bit clear.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, CByte(Addr)})
        Dim ConfigState As Object = Confirm()
        If ConfigState = -1 Then
            ConfigState = 0
        End If
        Return ConfigState
    End Function

    ''' <summary>
    ''' The mode is read again after the mode dialog closes, so the button shows any change made
    ''' there.
    ''' </summary>
    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim nframe As New frmDeviceMode
        nframe.NCDComponent1 = NCDComponent1
        nframe.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' When OneWay is True, the transmit text is replaced by a fixed notice, while the receive text
    ''' is shown in either case. Every caller here passes an empty Component and False.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        If OneWay = False Then
            If UsingAPI = True Then
                CMD_Transmit.Text = NCDLib.GetLastTransmitString & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
            Else
                CMD_Transmit.Text = NCDLib.GetLastTransmitString
            End If
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    Public Sub LinkTo(ByVal Address As String)
        Try
            ' Any exception is swallowed, so a failure to open the address gives the user no
            ' feedback.
            Process.Start(Address)
        Catch ex As System.Exception
        End Try
    End Sub


    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Scratchpad_Memory_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' The button caption serves as the expanded or collapsed state.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' When expanded, the form's height reaches the bottom of GroupBox23 plus
            ' frmBASE.OSOffset and a 40-pixel margin. When collapsed, it stops at the bottom of
            ' btnReadMemory plus the same offset.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 40
        Else
            MORE.Text = "MORE"
            Me.Height = btnReadMemory.Top + btnReadMemory.Height + frmBASE.OSOffset
        End If
    End Sub


End Class
