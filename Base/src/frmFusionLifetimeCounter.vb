' Shows and manages four lifetime counters held on a controller reached through an NCD component,
' plus the controller's run or configuration mode and a reboot command. On load the form checks
' the mode, then for each counter writes the three-byte command {235, counter, 1} and reads a
' four-byte reply, which a DisplayLC routine turns into a number in that counter's label. The
' increase and reset buttons send the same command with 0 or 2 as the third byte, read the
' four-byte reply, and fill the command panel through CMD_Data. NCDComponent1 must be set before
' the form loads, since every command goes through it.
Imports ConfigurationUtility

Public Class frmFusionLifetimeCounter
    ''' <summary>
    ''' Link to the controller; whoever opens the form must assign it before Load, which sends
    ''' commands through it straight away.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Taken from frmBASE.APISupport when the form is created. It sets the caption suffix, the
    ''' CMD_Data wording and the framing for the mode and reboot commands, while the counter
    ''' commands always pass True.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Stays True until Load has read all four counters.
    ''' </summary>
    Public FormLoading As Boolean = True

    Private Sub frmFusionLifetimeCounter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LCA As Byte()
        Dim LCB As Byte()
        Dim LCC As Byte()
        Dim LCD As Byte()
        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If
        ' The mode is checked before any counter is read. If the controller does not answer, a
        ' message is shown, but Load still goes on to try each counter.
        CheckMode()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 1, 1})
        ' A Nothing reply leaves the label as designed. The bytes are passed least significant
        ' first.
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        If LCA IsNot Nothing Then
            DisplayLC1(LCA(0), LCA(1), LCA(2), LCA(3))
        End If

        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 2, 1})
        LCB = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        If LCB IsNot Nothing Then
            DisplayLC2(LCB(0), LCB(1), LCB(2), LCB(3))
        End If

        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 3, 1})
        LCC = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        If LCC IsNot Nothing Then
            DisplayLC3(LCC(0), LCC(1), LCC(2), LCC(3))
        End If

        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 4, 1})
        LCD = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        If LCD IsNot Nothing Then
            DisplayLC4(LCD(0), LCD(1), LCD(2), LCD(3))
        End If
        FormLoading = False
    End Sub

    ''' <summary>
    ''' Builds an unsigned value from four bytes, with LCA lowest and LCD highest, so the result is
    ''' at most 4294967295. For example, bytes 16, 39, 0, 0 give 16 + 39*256 = 10000. DisplayLC2 to
    ''' DisplayLC4 do the same for their own labels.
    ''' </summary>
    Public Sub DisplayLC1(ByVal LCA As Byte, ByVal LCB As Byte, ByVal LCC As Byte, ByVal LCD As Byte)
        Dim TTLs As ULong = 0
        ' CLng keeps the top byte's product in Long, since 255*16777216 would not fit an Integer;
        ' the lower products fit in Integer.
        TTLs = LCD * CLng(256 ^ 3)
        TTLs = TTLs + (LCC * CInt(256 ^ 2))
        TTLs = TTLs + (LCB * CInt(256 ^ 1))
        TTLs = TTLs + LCA
        LC1.Text = TTLs.ToString
    End Sub

    Public Sub DisplayLC2(ByVal LCA As Byte, ByVal LCB As Byte, ByVal LCC As Byte, ByVal LCD As Byte)
        Dim TTLs As ULong = 0

        TTLs = LCD * CLng(256 ^ 3)
        TTLs = TTLs + (LCC * CInt(256 ^ 2))
        TTLs = TTLs + (LCB * CInt(256 ^ 1))
        TTLs = TTLs + LCA
        LC2.Text = TTLs.ToString
    End Sub

    Public Sub DisplayLC3(ByVal LCA As Byte, ByVal LCB As Byte, ByVal LCC As Byte, ByVal LCD As Byte)
        Dim TTLs As ULong = 0

        TTLs = LCD * CLng(256 ^ 3)
        TTLs = TTLs + (LCC * CInt(256 ^ 2))
        TTLs = TTLs + (LCB * CInt(256 ^ 1))
        TTLs = TTLs + LCA
        LC3.Text = TTLs.ToString
    End Sub

    Public Sub DisplayLC4(ByVal LCA As Byte, ByVal LCB As Byte, ByVal LCC As Byte, ByVal LCD As Byte)
        Dim TTLs As ULong = 0

        TTLs = LCD * CLng(256 ^ 3)
        TTLs = TTLs + (LCC * CInt(256 ^ 2))
        TTLs = TTLs + (LCB * CInt(256 ^ 1))
        TTLs = TTLs + LCA
        LC4.Text = TTLs.ToString
    End Sub

    ''' <summary>
    ''' Fills the command panel from NCDLib's last sent and received strings, so it must be called
    ''' after the command it describes. OneWay True replaces the received text with a fixed notice
    ''' for commands that return nothing, and Component goes to the method label.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = True Then
            CMD_Description.Text = Description & "  Data Shown in API Format"
        Else
            CMD_Description.Text = Description
        End If
        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        LinkTo("http://assets.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' The button's caption holds the state. MORE grows the form to the bottom of GroupBox23,
        ' and LESS shrinks it to the bottom of the reboot button, each plus frmBASE.OSOffset.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset
        Else
            MORE.Text = "MORE"
            Me.Height = RebootNow.Top + RebootNow.Height + frmBASE.OSOffset
        End If
    End Sub

    Private Sub RebootNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RebootNow.Click
        ' Sent with the form's own UsingAPI setting and followed by no read, which is why CMD_Data
        ' is told OneWay.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 99})
        CMD_Data("Reboot Command", "", True) 'no bytes received back
    End Sub

    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim Frm As New frmDeviceMode
        Frm.NCDComponent1 = NCDComponent1
        Frm.ShowDialog()
        ' The mode is read again after the modal dialog closes, so the button reflects any mode
        ' change made there.
        CheckMode()
    End Sub

    ''' <summary>
    ''' Asks the controller for its mode with a two-byte query and recolors btnChangeMode: 85 means
    ''' run mode with settings locked, and 86 means configuration mode. Any other reply leaves the
    ''' button unchanged, while -1 means there was no reply and shows a message.
    ''' </summary>
    Sub CheckMode()
        Dim value As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33})
        value = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If value = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        If value = 85 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If
        If value = 86 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub

    Private Sub IncreaseLC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncreaseLC1.Click
        Dim LCA As Byte()
        ' A third byte of 0 increases counter 1, and the controller answers with that counter's
        ' four bytes.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 1, 0})
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        ' CMD_Data runs after the read but before the display, so the panel shows this exchange
        ' even when the reply is Nothing.
        CMD_Data("Increase Lifetime Counter 1", "", False)
        If LCA IsNot Nothing Then
            DisplayLC1(LCA(0), LCA(1), LCA(2), LCA(3))
        End If
    End Sub

    Private Sub IncreaseLC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncreaseLC2.Click
        Dim LCA As Byte()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 2, 0})
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        CMD_Data("Increase Lifetime Counter 2", "", False)
        If LCA IsNot Nothing Then
            DisplayLC2(LCA(0), LCA(1), LCA(2), LCA(3))
        End If
    End Sub

    Private Sub IncreaseLC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncreaseLC3.Click
        Dim LCA As Byte()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 3, 0})
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        CMD_Data("Increase Lifetime Counter 3", "", False)
        If LCA IsNot Nothing Then
            DisplayLC3(LCA(0), LCA(1), LCA(2), LCA(3))
        End If
    End Sub

    Private Sub IncreaseLC4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncreaseLC4.Click
        Dim LCA As Byte()
        ' Same pattern as the other increase handlers; only the counter byte differs.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 4, 0})
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        CMD_Data("Increase Lifetime Counter 4", "", False)
        If LCA IsNot Nothing Then
            DisplayLC4(LCA(0), LCA(1), LCA(2), LCA(3))
        End If
    End Sub

    Private Sub ResetLC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetLC1.Click
        Dim LCA As Byte()
        ' A third byte of 2 resets counter 1, and the four-byte reply is shown the same way as for
        ' an increase.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 1, 2})
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        CMD_Data("Reset Lifetime Counter 1", "", False)
        If LCA IsNot Nothing Then
            DisplayLC1(LCA(0), LCA(1), LCA(2), LCA(3))
        End If
    End Sub

    Private Sub ResetLC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetLC2.Click
        Dim LCA As Byte()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 2, 2})
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        CMD_Data("Reset Lifetime Counter 2", "", False)
        If LCA IsNot Nothing Then
            DisplayLC2(LCA(0), LCA(1), LCA(2), LCA(3))
        End If
    End Sub

    Private Sub ResetLC3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetLC3.Click
        Dim LCA As Byte()
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 3, 2})
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        CMD_Data("Reset Lifetime Counter 3", "", False)
        If LCA IsNot Nothing Then
            DisplayLC3(LCA(0), LCA(1), LCA(2), LCA(3))
        End If
    End Sub

    Private Sub ResetLC4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetLC4.Click
        Dim LCA As Byte()
        ' Same pattern as the other reset handlers; only the counter byte differs.
        NCDLib.WriteBytesAPI(NCDComponent1, True, New Byte() {235, 4, 2})
        LCA = NCDLib.ReadBytesAPI(NCDComponent1, True, 4)
        CMD_Data("Reset Lifetime Counter 4", "", False)
        If LCA IsNot Nothing Then
            DisplayLC4(LCA(0), LCA(1), LCA(2), LCA(3))
        End If
    End Sub

    ''' <summary>
    ''' Opens the quick start guide through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Hands the address to the shell to open. Any exception is swallowed, so if it cannot be
    ''' opened the user sees nothing.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
End Class
