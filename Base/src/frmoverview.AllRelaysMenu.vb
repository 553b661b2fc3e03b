' Menu handlers that hand every relay on host boards 1 to 4 over by sending one three-byte command
' per relay through NCDLib and reading one reply byte after each. The three relay handlers differ
' only in the second command byte and an optional trailing argument. Timer1 is disabled for the 32
' write/read pairs and re-enabled afterwards, then GiveControl is closed. The link label passes a
' document address to LinkTo, which hides any failure to open it.
Imports System.Threading

Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form

#Region "Declarations and globals"

#End Region

    Private Sub GiveAllRelaysToIxbelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioToolStripMenuItem.Click
        ProgressBar1.Visible = 1
        ' Timer1 stays off until every write/read pair has finished.
        Timer1.Enabled = 0
        Dim relay As Byte = 0
        Dim hostBoard As Byte = 0
        Dim result As Integer
        hostBoard = 1
        relay = 0
        For hostBoard = 1 To 4
            For relay = 0 To 7
                ' Bytes are 0x40, then 0x64 plus relay (100 to 107), then the board number.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, (&H64 + relay), hostBoard)
                ' One reply byte is read after each write so requests and replies stay paired.
                result = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ' Maps the 32 steps to 0 through 31: board 1 relay 0 gives 0, board 4 relay 7
                ' gives 31.
                ProgressBar1.Value = hostBoard * 8 + relay - 8
            Next relay
        Next hostBoard
        Timer1.Enabled = 1
        ProgressBar1.Visible = 0
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub

    Private Sub GiveAllRelaysToIxbelioANReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioANReactorToolStripMenuItem.Click
        ProgressBar1.Visible = 1
        Timer1.Enabled = 0
        Dim relay As Byte = 0
        Dim hostBoard As Byte = 0
        Dim result As Integer
        hostBoard = 1
        relay = 0
        For hostBoard = 1 To 4
            For relay = 0 To 7
                ' Uses 108 plus relay (108 to 115) and a trailing argument of 2.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, (108 + relay), hostBoard, 2)
                result = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = hostBoard * 8 + relay - 8
            Next relay
        Next hostBoard
        Timer1.Enabled = 1
        ProgressBar1.Visible = 0
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub

    Private Sub GiveAllRelaysToIxbelioORReactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GiveAllRelaysToIxbelioORReactorToolStripMenuItem.Click
        ProgressBar1.Visible = 1
        Timer1.Enabled = 0
        Dim relay As Byte = 0
        Dim hostBoard As Byte = 0
        Dim result As Integer
        hostBoard = 1
        relay = 0
        For hostBoard = 1 To 4
            For relay = 0 To 7
                ' Same bytes as the previous handler, but with a trailing argument of 3.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H40, (108 + relay), hostBoard, 3)
                result = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ProgressBar1.Value = hostBoard * 8 + relay - 8
            Next relay
        Next hostBoard
        Timer1.Enabled = 1
        ProgressBar1.Visible = 0
        ProgressBar1.Value = 0
        GiveControl.Close()

    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub


    Public Sub LinkTo(ByVal Address As String)

        Try
            ' Any exception from starting the process is caught and ignored, so the click fails
            ' silently.
            Process.Start(Address)
        Catch ex As Exception

        End Try

    End Sub


End Class
