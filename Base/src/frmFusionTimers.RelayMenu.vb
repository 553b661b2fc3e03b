' Handles the relay-control context menu on the timer form. Each click becomes a command sent
' through NCDLib.WriteBytesAPI on NCDComponent1, made of a leading byte 64, a row byte and a board
' byte, sometimes followed by a mode byte. The three single-relay handlers work out row and board
' from the Tag of the control the menu was opened on. The five bulk handlers sweep all 32 relays
' on boards 1 to 4, reading a byte back after each write and showing progress on ProgressBar1
' while Timer1 is paused. Every menu handler closes GiveControl when done, and a link label opens
' a document through LinkTo.
Imports System.Threading
Imports NCD.NCDComponent
Imports System.Net.Sockets
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports ConfigurationUtility

Partial Public Class frmFusionTimers
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends mode byte 1 for the single relay whose number is held in the Tag of the control that
    ''' opened the menu, counting relays from 1 with eight per board.
    ''' </summary>
    Private Sub GiveControlOfThisRelayToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveControlOfThisRelayToReactorToolStripMenuItem.Click
        Dim ThisControl As ToolStripMenuItem
        Dim BoxName As ContextMenuStrip
        Dim SourceTag, ObjectTag As Byte
        Dim Multiplier As Byte
        Dim column, Board As Byte
        ThisControl = CType(sender, ToolStripMenuItem)
        BoxName = CType(ThisControl.Owner, ContextMenuStrip)
        SourceTag = CType(BoxName.SourceControl.Tag, Byte)
        Multiplier = 0
        Board = 0
        ' Board steps up at relays 1, 9, 17 and 25, while Multiplier cycles through 1 to 8. For
        ' Tag 11, Board ends at 2 and Multiplier at 3, so after the decrement below the row byte
        ' is 110.
        For counter As Byte = 1 To SourceTag
            If counter = 1 Then Board += 1
            If counter = 9 Then Board += 1
            If counter = 17 Then Board += 1
            If counter = 25 Then Board += 1
            Multiplier += 1
            If Multiplier = 9 Then Multiplier = 1
        Next
        ' Turns the 1-based position within the board into a 0-based offset, so relay 8 gives row
        ' 115 on board 1 and relay 9 gives row 108 on board 2.
        Multiplier -= 1
        '108 + multiplier =Row, Board is which board from 1 to 4
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + Multiplier, Board, 1)
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Uses the same relay-to-row and board calculation as the handler above; only the trailing
    ''' mode byte differs, 2 here.
    ''' </summary>
    Private Sub IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IfIxbelioRelayIsOnAndReactorRelayIsOnActivateThisRelayToolStripMenuItem.Click
        Dim ThisControl As ToolStripMenuItem
        Dim BoxName As ContextMenuStrip
        Dim SourceTag, ObjectTag As Byte
        Dim Multiplier As Byte
        Dim Board As Byte
        ThisControl = CType(sender, ToolStripMenuItem)
        BoxName = CType(ThisControl.Owner, ContextMenuStrip)
        SourceTag = CType(BoxName.SourceControl.Tag, Byte)
        Multiplier = 0
        Board = 0
        For counter As Byte = 1 To SourceTag
            If counter = 1 Then Board += 1
            If counter = 9 Then Board += 1
            If counter = 17 Then Board += 1
            If counter = 25 Then Board += 1
            Multiplier += 1
            If Multiplier = 9 Then Multiplier = 1
        Next
        Multiplier -= 1
        '108 + multiplier =Row, Board is which board from 1 to 4
        '2 is for Reactor Control Relay On line and Tajilist Control relay is on 
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + Multiplier, Board, 2)
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Repeats the calculation with mode byte 3. The three single-relay loops must stay identical
    ''' so that a given Tag always addresses the same row and board.
    ''' </summary>
    Private Sub IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IfIxbelioORReactorRequestRelayOnTurnOnThisRelaysToolStripMenuItem.Click
        Dim ThisControl As ToolStripMenuItem
        Dim BoxName As ContextMenuStrip
        Dim SourceTag, ObjectTag As Byte
        Dim Multiplier As Byte
        Dim Board As Byte
        ThisControl = CType(sender, ToolStripMenuItem)
        BoxName = CType(ThisControl.Owner, ContextMenuStrip)
        SourceTag = CType(BoxName.SourceControl.Tag, Byte)
        Multiplier = 0
        Board = 0
        For counter As Byte = 1 To SourceTag
            If counter = 1 Then Board += 1
            If counter = 9 Then Board += 1
            If counter = 17 Then Board += 1
            If counter = 25 Then Board += 1
            Multiplier += 1
            If Multiplier = 9 Then Multiplier = 1
        Next
        Multiplier -= 1
        '108 + multiplier =Row, Board is which board from 1 to 4
        '3 is for if the reactor or tajilist calls for the relay this timer will turn on.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + Multiplier, Board, 3)
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Writes rows 108 through 115 on boards 1 to 4 with no mode byte, 32 commands in all.
    ''' </summary>
    Private Sub GiveAllRelaysToProXRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToProXRToolStripMenuItem.Click
        Dim Board As Byte
        Dim counter As Integer
        Dim slider As Byte
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        slider = 0
        Board = 0
        Board = 1
        slider = 0
        For Board = 1 To 4
            For slider = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + slider, Board)
                ' A one-byte read from the device follows each write, so each command's reply is
                ' taken before the next command is sent.
                counter = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ' Maps board and offset to a running count from 0 (board 1, offset 0) up to 31
                ' (board 4, offset 7). For example, board 2 offset 3 gives 2*8+3-8 = 11.
                ProgressBar1.Value = Board * 8 + slider - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Bulk form of mode 1: the same sweep as above, but each write carries trailing byte 1,
    ''' matching the first single-relay handler.
    ''' </summary>
    Private Sub GiveAllRelaysToReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToReactorToolStripMenuItem.Click
        Dim Board As Byte
        Dim counter As Integer
        Dim slider As Byte
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        slider = 0
        Board = 0
        Board = 1
        slider = 0
        For Board = 1 To 4
            For slider = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + slider, Board, 1)
                counter = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = Board * 8 + slider - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Unlike the other sweeps, this one addresses rows 100 through 107 instead of 108 through 115,
    ''' again without a mode byte.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioToolStripMenuItem.Click
        Dim Board As Byte
        Dim counter As Integer
        Dim slider As Byte
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        slider = 0
        Board = 0
        Board = 1
        slider = 0
        For Board = 1 To 4
            For slider = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 100 + slider, Board)
                counter = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = Board * 8 + slider - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Sweep that sends mode byte 2 to every relay, the bulk counterpart of the second single-relay
    ''' handler.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioANReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Click
        Dim Board As Byte
        Dim counter As Integer
        Dim slider As Byte
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        slider = 0
        Board = 0
        Board = 1
        slider = 0
        For Board = 1 To 4
            For slider = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + slider, Board, 2)
                counter = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = Board * 8 + slider - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Sweep that sends mode byte 3 to every relay, the bulk counterpart of the third single-relay
    ''' handler.
    ''' </summary>
    Private Sub GiveAllRelaysToIxbelioORReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Click
        Dim Board As Byte
        Dim counter As Integer
        Dim slider As Byte
        ProgressBar1.Visible = True
        Timer1.Enabled = False
        slider = 0
        Board = 0
        Board = 1
        slider = 0
        For Board = 1 To 4
            For slider = 0 To 7
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 64, 108 + slider, Board, 3)
                counter = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = Board * 8 + slider - 8
            Next
        Next
        Timer1.Enabled = True
        ProgressBar1.Visible = False
        ProgressBar1.Value = 0
        GiveControl.Close()
    End Sub

    ''' <summary>
    ''' Opens the fixed quick start document through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.device-maker.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Hands the address to Process.Start, which on the .NET Framework opens it with the shell's
    ''' default handler. Any exception is caught and dropped, so a failed launch shows no message
    ''' and leaves the form as it was.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
End Class
