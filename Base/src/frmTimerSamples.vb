Imports NCD.NCDComponent
Imports ConfigurationUtility.NCDLib

Public Class frmTimerSamples
    '
    ' Time Controlled Relays Sample Code Listing
    '


    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' This is read once when the form is created, so a later change to APISupport does not reach
    ''' this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub Test1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Test1.Click
        '
        ' Setup a single, long duration timer to activate each of the 16 timers,
        ' then at the end of each timer interval, activate one of the first 16 relays
        '
        Dim Response As Integer
        Dim I As Integer
        For I = 0 To 15
            '
            ' Build and display the command string 254 50 90-OT 0 0 1+OT OT
            ' where OT is the output timer starting from 0 to 15
            '
            TXNew("Set Timer: " & (I).ToString) '
            TXByte(254)
            TXByte(50)
            TXByte(90 + I)
            TXByte(0) : TXByte(0) ' 32 Bit Timer Value in 1/1000 Sec
            TXByte(1 + I) ' End Relay State
            TXByte(I) ' Output Timer

            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, 90 + I, &H0, &H0, 1 + I, I}) ' Store timer value
            Response = Confirm() '
            RXByte(Response) '
            Refresh()
        Next
        TXNew("Activate Timer: " & (I).ToString)
        TXByte(254)
        TXByte(50)
        TXByte(131)
        TXByte(&HFF) ' Bank 1
        TXByte(&HFF) ' Activate the first 8 timers

        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H83, &HFF, &HFF}) ' Activate Timer 0-7
        Response = Confirm()
        RXByte(Response)
    End Sub

    Sub TXNew(ByVal Label As String)
        TX.Text = Label & "  TX: "
    End Sub

    Sub TXLabel(ByVal Label As String)
        TX.Text = TX.Text & "  " & Label
    End Sub

    ''' <summary>
    ''' Values of 15 or less are zero-padded to two hex digits, so 5 shows as "0x05" and 254 as
    ''' "0xFE". HelpDecimal switches to plain decimal.
    ''' </summary>
    Sub TXByte(ByVal [Label] As Integer)
        If frmBASE.HelpDecimal Then
            TX.Text = TX.Text & [Label].ToString & " "
        Else
            If Int([Label]) > 15 Then
                TX.Text = TX.Text & "0x" & Hex(Int([Label].ToString)).ToString & " "
            Else
                TX.Text = TX.Text & "0x0" & Hex(Int([Label].ToString)).ToString & " "
            End If
        End If
    End Sub

    Sub RXByte(ByVal [Label] As Integer)
        If frmBASE.HelpDecimal Then
            TX.Text = TX.Text & "  RX: " & [Label].ToString
        Else
            If Int(Label) > 15 Then
                TX.Text = TX.Text & "  RX: 0x" & Hex(Int([Label].ToString)).ToString & " "
            Else
                TX.Text = TX.Text & "  RX: 0x0" & Hex(Int([Label].ToString)).ToString & " "
            End If
        End If
    End Sub


    Private Sub frmTimerSamples_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' We call this window's Load Event when this form is first opened
        If UsingAPI Then
            ' Load runs once per form instance, so the suffix is added only once.
            Text = Text & " (API Mode)"   ' If were using the API for Networking, then we'll identify it here in the title bar of the window
        End If
    End Sub

    ''' <summary>
    ''' This reads one reply byte per command, so each write must be followed by exactly one
    ''' Confirm.
    ''' </summary>
    Function Confirm()
        Return ReadByteAPI(NCDComponent1, UsingAPI)
    End Function

    Private Sub Test2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Test2.Click
        '
        ' Setup 8 long duration timers, then for the following 256 seconds, activate 8 relays, then
        ' again at the end of 256 seconds, deactivate 1 relay every second
        '
        Dim I, Response, X As Integer
        For I = 8 To 15
            '
            ' Build and display the command string 254 50 90-OT 0 0 1+OT OT
            ' where OT is the output timer starting from 0 to 15
            '
            TXNew("Set Timer: " & (I).ToString) '
            TXByte(254)
            TXByte(50)
            TXByte(90 + I)
            TXByte(0) : TXByte(0) ' 32 Bit Timer Value in 1/1000 Sec
            TXByte(1 + I) ' End Relay State
            TXByte(I) ' Output Timer

            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, 90 + I, &H0, &H0, 1 + I, I}) '
            Response = Confirm() '
            RXByte(Response) '
            Refresh()
        Next
        TXNew("Activate Timer: " & (I).ToString)
        TXByte(254)
        TXByte(50)
        TXByte(131)
        TXByte(0) ' Bank 2
        TXByte(&HFF) ' Activate Relays 8-15

        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H83, 0, &HFF})
        Response = Confirm() '
        RXByte(Response)
        ' X counts down 255 to 0 and goes into a Byte array, so it must stay within 0 to 255.
        For X = 255 To 0 Step -1
            ' Deactivate the bank 2 relays X, then handle serial communications
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8C, X, 1})
            Response = Confirm()
            ' The only pacing between commands is this count of 12000 DoEvents calls, so the delay
            ' depends on machine speed. While it runs, other buttons can fire and send their own
            ' commands mid-sequence.
            For I = 1 To 12000
                Application.DoEvents()
            Next
        Next
    End Sub

    Private Sub Test3Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Test3Cancel.Click
        CancelAllTimers()
    End Sub

    Private Sub Test4Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Test4Cancel.Click
        CancelAllTimers()
    End Sub

    ''' <summary>
    ''' Both cancel buttons share this command, which sends zero masks for both bytes.
    ''' </summary>
    Sub CancelAllTimers()
        Dim Response As Integer

        TXNew("Cancel All Timers: ")
        TXByte(254)
        TXByte(50)
        TXByte(&H83)
        TXByte(0) ' Timer Bank 1
        TXByte(0)

        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H83, 0, 0})
        Response = Confirm()
        RXByte(Response)
    End Sub

    Private Sub Test3A_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Test3A.Click
        ' Write Relay 1 State to ON    
        Dim Response As Integer
        TXNew("Turn On Relay 1: ")
        TXByte(254)
        TXByte(140)
        TXByte(1)
        TXByte(1)

        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8C, 1, 1})
        Response = Confirm()
        RXByte(Response)
        TXNew("Store as Power-Up Default State: ")
        TXByte(254)
        TXByte(142)
        TXByte(1)

        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8E, 1})
        Response = Confirm()
        RXByte(Response)
    End Sub

    Private Sub Test3B_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Test3B.Click
        ' Setup Keep Alive Timer
        Dim Response As Integer
        TXNew("5-Second Duration Timer: ")
        TXByte(254)
        TXByte(50)
        TXByte(50)
        TXByte(0) ' 24-Bit Timer Value (MSB) (5 Seconds)
        TXByte(0)
        TXByte(5)
        TXByte(0) ' End State
        ' This matches Test4 except for the third byte, 50 here and 70 there.
        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H32, &H0, &H0, &H5, &H0})
        Response = Confirm()
        RXByte(Response)
    End Sub

    Private Sub Test3C_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Test3C.Click
        ' Turn Off Relay 1        
        Dim Response As Integer
        TXNew("Turn Off Relay 1: ")
        TXByte(254)
        TXByte(140)
        TXByte(0)
        TXByte(1)

        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8C, 0, 1})
        Response = Confirm()
        RXByte(Response)
        TXNew("Store as Power-Up Default State: ")
        TXByte(254)
        TXByte(142)
        TXByte(1)

        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H8E, 1})
        Response = Confirm()
        RXByte(Response)
    End Sub

    Private Sub Test4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Test4.Click
        Dim Response As Integer
        TXNew("5-Second Pulse Timer: ")
        TXByte(254)
        TXByte(50)
        TXByte(70)
        TXByte(0) ' 24-Bit Timer Value (MSB) (5 Seconds)
        TXByte(0)
        TXByte(5)
        TXByte(0) ' End State
        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H46, &H0, &H0, &H5, &H0})
        Response = Confirm()
        RXByte(Response)
    End Sub
End Class
