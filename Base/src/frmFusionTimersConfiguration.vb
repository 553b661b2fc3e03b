' Edits the twelve event selections of one timer block on a device: the block is read when the
' form loads and written back when it closes. Load fills each of the twelve combo boxes with the
' master event list, then LoadBlock reads 17 bytes at address 2599 plus DataSource and turns the
' first twelve into selected positions. On close, StoreBlock sends the twelve positions, four zero
' bytes and an 8-bit checksum to the same address. NCDComponent1 and DataSource must be set before
' the form loads.
Option Explicit On

Imports ConfigurationUtility.NCDLib

Public Class frmFusionTimersConfiguration
    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public FormLoading = True

    Public DataSource As Integer


    ''' <summary>
    ''' Holds the twelve event combo boxes in order, Event1 to Event12.
    ''' </summary>
    Dim EventArray As New ArrayList
    ''' <summary>
    ''' Becomes True only when a read returns data, which lets the close handler overwrite the
    ''' block.
    ''' </summary>
    Dim BlockLoaded As Boolean = False


    Private Sub frmFusionTimersConfiguration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saving runs on every close, unless the load read nothing.
        If BlockLoaded Then
            StoreBlock(DataSource)
        End If
    End Sub


    Private Sub frmFusionTimersConfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        EventArray.Add(Event1)
        EventArray.Add(Event2)
        EventArray.Add(Event3)
        EventArray.Add(Event4)
        EventArray.Add(Event5)
        EventArray.Add(Event6)
        EventArray.Add(Event7)
        EventArray.Add(Event8)
        EventArray.Add(Event9)
        EventArray.Add(Event10)
        EventArray.Add(Event11)
        EventArray.Add(Event12)

        ' For example, a DataSource of 3 shows "Timer 3 Events."
        TimerSelection.Text = "Timer " + DataSource.ToString + " Events."


        PopulateDropMenus()
        ' LoadBlock must run after the lists are filled, because setting SelectedIndex on an empty
        ' combo box would throw.
        LoadBlock(DataSource)
    End Sub


    Sub PopulateDropMenus()

        Dim EventList(1000) As String
        EventList = ReactorV2.MasterEventList.EventList()

        Dim Index As Int32


        ' The bound is inclusive, so each combo box gets EventListSize_All plus one entries, and
        ' an item's position matches its index in the master list.
        For Index = 0 To ReactorV2.MasterEventList.EventListSize_All
            Event1.Items.Add(EventList(Index))

            Event2.Items.Add(EventList(Index))
            Event3.Items.Add(EventList(Index))
            Event4.Items.Add(EventList(Index))
            Event5.Items.Add(EventList(Index))
            Event6.Items.Add(EventList(Index))
            Event7.Items.Add(EventList(Index))
            Event8.Items.Add(EventList(Index))
            Event9.Items.Add(EventList(Index))
            Event10.Items.Add(EventList(Index))
            Event11.Items.Add(EventList(Index))
            Event12.Items.Add(EventList(Index))
        Next

    End Sub


    Sub LoadBlock(ByVal Block As Int32)
        Dim Address As Int32
        Dim Data(16) As Byte
        ' Each timer block has its own address, so block 2 is read from and stored at 2601.
        Address = 2599 + Block
        ' Sends 0, 3 and the address low and high bytes, then reads 17 bytes back.
        WriteBytesAPI(NCDComponent1, True, _
                       0, _
                       3, _
                       ConfigurationUtility.NCDLib.Math.GetLSB(Address), _
                       ConfigurationUtility.NCDLib.Math.GetMSB(Address))
        Data = (ReadBytesAPI(NCDComponent1, True, 17))
        Dim Index As Int32

        ' When the read returns Nothing, the selections stay empty and BlockLoaded stays False.
        If Data IsNot Nothing Then
            BlockLoaded = True

            'insures that the data is clean.  ffh can be a valid timer event, but not for throttled events in this module
            For Index = 0 To 11
                ' A stored value past the last list position would make SelectedIndex throw. For
                ' example, if EventListSize_All were 100, a byte of 255 would become 0 and select
                ' the first entry.
                If Data(Index) > ReactorV2.MasterEventList.EventListSize_All Then
                    Data(Index) = 0
                End If
            Next

            ' Each stored byte is a list position, so the lists must already be filled.
            Event1.SelectedIndex = Data(0)
            Event2.SelectedIndex = Data(1)
            Event3.SelectedIndex = Data(2)
            Event4.SelectedIndex = Data(3)
            Event5.SelectedIndex = Data(4)
            Event6.SelectedIndex = Data(5)
            Event7.SelectedIndex = Data(6)
            Event8.SelectedIndex = Data(7)
            Event9.SelectedIndex = Data(8)
            Event10.SelectedIndex = Data(9)
            Event11.SelectedIndex = Data(10)
            Event12.SelectedIndex = Data(11)

        End If

    End Sub

    Sub StoreBlock(ByVal Block As Int32)
        Dim Address As Int32
        ' Seventeen slots, of which only the first twelve are set, so Data(12) to Data(15) are
        ' sent as 0.
        Dim Data(16) As Integer
        Dim Index, CheckSum As Int32

        Data(0) = Event1.SelectedIndex
        Data(1) = Event2.SelectedIndex
        Data(2) = Event3.SelectedIndex
        Data(3) = Event4.SelectedIndex
        Data(4) = Event5.SelectedIndex
        Data(5) = Event6.SelectedIndex
        Data(6) = Event7.SelectedIndex
        Data(7) = Event8.SelectedIndex
        Data(8) = Event9.SelectedIndex
        Data(9) = Event10.SelectedIndex
        Data(10) = Event11.SelectedIndex
        Data(11) = Event12.SelectedIndex

        CheckSum = 0
        For Index = 0 To 15
            ' A combo box with no selection reports -1, which is stored as 0.
            If Data(Index) < 0 Then Data(Index) = 0
            CheckSum = CheckSum + Data(Index)
        Next

        ' Only the low byte of the sum is kept. For example, positions adding up to 300 give 300
        ' And 255 = 44.
        CheckSum = CheckSum And &HFF

        Address = 2599 + Block
        ' Sends 0, 4, the address bytes, sixteen data values and the checksum.
        WriteBytesAPI(NCDComponent1, True, _
                       0, _
                       4, _
                       ConfigurationUtility.NCDLib.Math.GetLSB(Address), _
                       ConfigurationUtility.NCDLib.Math.GetMSB(Address), _
                       Data(0), _
                       Data(1), _
                       Data(2), _
                       Data(3), _
                       Data(4), _
                       Data(5), _
                       Data(6), _
                       Data(7), _
                       Data(8), _
                       Data(9), _
                       Data(10), _
                       Data(11), _
                       Data(12), _
                       Data(13), _
                       Data(14), _
                       Data(15), _
                       CheckSum)

    End Sub



    Private Sub Event9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Event9.SelectedIndexChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Process.Start opens the address with the system's default handler. Any exception is caught
    ''' and the method simply returns, so a failed open does nothing.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception
            Exit Sub
        End Try


    End Sub
End Class
