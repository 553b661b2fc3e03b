' Reads and writes a device's remote-device map and push settings. Each operation sends a command
' with WriteBytesAPI over NCDComponent1 and reads the reply with ReadBytesAPI. LoadMap reads the
' 17-byte presence block at address 2032. It fills each of the 16 LocalRemote drop-downs with a
' local entry plus one entry per present remote ID. When a drop-down changes, LocalRemote rebuilds
' the matching DataSources list through PopulateDataSource, which reads a remote device's record
' with LoadDeviceID. LoadPushSettings and StorePushSettings map the 17-byte block at address 2680
' to and from the push controls, and handlers return early while LoadingForm is True.
Imports NCD
Imports ConfigurationUtility.NCDLib
Imports ConfigurationUtility.NCDLib.Math
Imports ConfigurationUtility.NCDLib.Safe


Partial Public Class frmPush
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends a three-byte command ending with Addr as a byte, so CByte throws for values outside
    ''' 0–255, and returns the one-byte reply. A -1 from Confirm (no valid reply) becomes 0 after
    ''' the error box has shown.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)

        WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H35, CByte(Addr))
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function

    ''' <summary>
    ''' Reads one reply byte; on -1 it shows the error box and still returns -1, leaving the
    ''' handling of that value to the caller.
    ''' </summary>
    Public Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm = -1 Then MsgBox("Communications Error.  Device did not respond as expected.")
    End Function

    Private Sub LocalRemote(ByVal sender As Object, ByVal e As System.EventArgs) Handles LocalRemote1.SelectedIndexChanged, LocalRemote16.SelectedIndexChanged, LocalRemote15.SelectedIndexChanged, LocalRemote14.SelectedIndexChanged, LocalRemote13.SelectedIndexChanged, LocalRemote12.SelectedIndexChanged, LocalRemote11.SelectedIndexChanged, LocalRemote10.SelectedIndexChanged, LocalRemote9.SelectedIndexChanged, LocalRemote8.SelectedIndexChanged, LocalRemote7.SelectedIndexChanged, LocalRemote6.SelectedIndexChanged, LocalRemote5.SelectedIndexChanged, LocalRemote4.SelectedIndexChanged, LocalRemote3.SelectedIndexChanged, LocalRemote2.SelectedIndexChanged
        Dim E1 As Exception
        Dim Element As Integer
        Dim Selection As Integer
        ' Selection changes raised while the form fills its controls are ignored, so they do not
        ' start device reads.
        If LoadingForm = True Then Exit Sub
        ' The control's Tag holds its 1-based position; for example, Tag "3" gives Element 2, the
        ' zero-based index used for both LocalRemoteArray and DataSources.
        Element = CInt(Int(sender.tag) - 1)
        Selection = sender.SelectedIndex
        PopulateDataSource(Element)
        Try
            ' Selects the first refilled entry; the empty Catch absorbs the exception raised when
            ' the refilled list has no items, leaving nothing selected.
            DataSources.Item(Element).selectedindex = 0
        Catch E1
        End Try
    End Sub

    ''' <summary>
    ''' Clears the element's list and refills it from five identity values. Index 0, the "Read Local
    ''' Sensor" entry, uses the values held on frmBASE, while "Remote Device n" reads record n and
    ''' passes its first five bytes.
    ''' </summary>
    Public Sub PopulateDataSource(ByVal Element As Integer)
        Dim A() As Byte
        Dim B() As Byte
        Dim C() As Byte
        Dim D() As Byte
        Dim E() As Byte
        Dim F() As Byte
        Dim G() As Byte
        Dim H() As Byte
        Dim I() As Byte
        Dim J() As Byte
        Dim K() As Byte
        Dim L() As Byte
        Dim M() As Byte
        Dim N() As Byte
        Dim O() As Byte
        Dim P() As Byte

        DataSources.Item(Element).Items.clear()
        If LocalRemoteArray.Item(Element).SelectedIndex = 0 Then
            PopulateEachDropMenu(Element, frmBASE.A, frmBASE.B, frmBASE.C, frmBASE.D, frmBASE.E)
        Else
            ' The device number comes from the item text, so it must match the text LoadMap adds
            ' exactly; text matching no case leaves the list empty.
            Select Case LocalRemoteArray.Item(Element).SelectedItem
                Case "Remote Device 0"
                    A = LoadDeviceID(0)
                    PopulateEachDropMenu(Element, A(0), A(1), A(2), A(3), A(4))
                Case "Remote Device 1"
                    B = LoadDeviceID(1)
                    PopulateEachDropMenu(Element, B(0), B(1), B(2), B(3), B(4))
                Case "Remote Device 2"
                    C = LoadDeviceID(2)
                    PopulateEachDropMenu(Element, C(0), C(1), C(2), C(3), C(4))
                Case "Remote Device 3"
                    D = LoadDeviceID(3)
                    PopulateEachDropMenu(Element, D(0), D(1), D(2), D(3), D(4))
                Case "Remote Device 4"
                    E = LoadDeviceID(4)
                    PopulateEachDropMenu(Element, E(0), E(1), E(2), E(3), E(4))
                Case "Remote Device 5"
                    F = LoadDeviceID(5)
                    PopulateEachDropMenu(Element, F(0), F(1), F(2), F(3), F(4))
                Case "Remote Device 6"
                    G = LoadDeviceID(6)
                    PopulateEachDropMenu(Element, G(0), G(1), G(2), G(3), G(4))
                Case "Remote Device 7"
                    H = LoadDeviceID(7)
                    PopulateEachDropMenu(Element, H(0), H(1), H(2), H(3), H(4))
                Case "Remote Device 8"
                    I = LoadDeviceID(8)
                    PopulateEachDropMenu(Element, I(0), I(1), I(2), I(3), I(4))
                Case "Remote Device 9"
                    J = LoadDeviceID(9)
                    PopulateEachDropMenu(Element, J(0), J(1), J(2), J(3), J(4))
                Case "Remote Device 10"
                    K = LoadDeviceID(10)
                    PopulateEachDropMenu(Element, K(0), K(1), K(2), K(3), K(4))
                Case "Remote Device 11"
                    L = LoadDeviceID(11)
                    PopulateEachDropMenu(Element, L(0), L(1), L(2), L(3), L(4))
                Case "Remote Device 12"
                    M = LoadDeviceID(12)
                    PopulateEachDropMenu(Element, M(0), M(1), M(2), M(3), M(4))
                Case "Remote Device 13"
                    N = LoadDeviceID(13)
                    PopulateEachDropMenu(Element, N(0), N(1), N(2), N(3), N(4))
                Case "Remote Device 14"
                    O = LoadDeviceID(14)
                    PopulateEachDropMenu(Element, O(0), O(1), O(2), O(3), O(4))
                Case "Remote Device 15"
                    P = LoadDeviceID(15)
                    PopulateEachDropMenu(Element, P(0), P(1), P(2), P(3), P(4))
            End Select
        End If

        DataSources.Item(Element).refresh()

    End Sub
    ''' <summary>
    ''' Reads a remote device's 17-byte record at address 2048 plus twice the number plus one; for
    ''' example, device 3 gives 2048 + 7 = 2055, and device 15 gives 2079.
    ''' </summary>
    Public Function LoadDeviceID(ByVal Block As Integer)
        LoadDeviceID = New Byte(16) {}
        Block = 2048 + (Block * 2 + 1)
        ' Command bytes &H0, &H3 are followed by the address split into low and high bytes, the
        ' same read pattern used by LoadMap and LoadPushSettings.
        WriteBytesAPI(NCDComponent1, True, &H0, &H3, GetLSB(Block), GetMSB(Block))
        LoadDeviceID = ReadBytesAPI(NCDComponent1, True, 17)
        ' With no reply, a fresh 17-byte array replaces Nothing, so callers indexing bytes 0–4 get
        ' zeros rather than an exception.
        If LoadDeviceID Is Nothing Then
            LoadDeviceID = New Byte(16) {}
            Exit Function
        End If
    End Function

    Private Sub SensorCell(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Element As Integer
        Dim Selection As Integer
        If LoadingForm = True Then Exit Sub
        Element = CInt(Int(sender.tag) - 1)
        Selection = sender.SelectedIndex
    End Sub
    Public Sub LoadMap()
        Dim Data() As Byte
        Dim ID As Integer
        Dim Local As Integer
        Dim Block As Integer
        Dim A As Integer
        ' The form is shown and painted before the blocking device read.
        Visible = True
        Refresh()
        A = 0
        ' Every list gets the local entry first so it sits at index 0, the index
        ' PopulateDataSource tests for a local choice.
        Do While A <= 15
            LocalRemoteArray.Item(A).Items.Add("Read Local Sensor")
            A = A + 1
        Loop
        Block = 0
        Data = New Byte(16) {}
        ' Bytes 0–15 of this block are presence flags for remote IDs 0–15.
        Block = 2032 + Block                            'devices present on local network
        WriteBytesAPI(NCDComponent1, True, &H0, &H3, GetLSB(Block), GetMSB(Block))
        Data = ReadBytesAPI(NCDComponent1, True, 17)
        ' With no reply, each list keeps only its local entry.
        If Data Is Nothing Then
        Else
            Local = 0
            ' The same present devices are added to all 16 lists, and only a flag of exactly 1
            ' counts. For example, if only bytes 2 and 5 are 1, each list becomes the local entry,
            ' "Remote Device 2" and "Remote Device 5".
            Do While Local <= 15
                ID = 0
                Do While ID <= 15
                    If Data(ID) = 1 Then
                        LocalRemoteArray.Item(Local).Items.Add("Remote Device " & ID.ToString)
                    End If
                    ID = ID + 1
                Loop
                Local = Local + 1
            Loop
        End If
    End Sub

    Public Sub LoadPushSettings()
        Dim A As Integer
        Dim B As Array
        A = 2680   ' end of local share memory block
        WriteBytesAPI(NCDComponent1, True, &H0, &H3, GetLSB(A), GetMSB(A))
        B = ReadBytesAPI(NCDComponent1, True, 17)
        If B Is Nothing Then
            Exit Sub
        Else
            ' A block with &HFF in byte 15 and &HF0 in byte 16 is not applied, so the controls
            ' keep their current values.
            If B(0 + 16) = &HF0 AndAlso B(0 + 15) = &HFF Then
                Exit Sub
            End If

            ' Bytes 0–3 go to the four PubMem controls through Limit_8BIT.
            PubMem1.Value = Limit_8BIT(CInt(B(0)))
            PubMem2.Value = Limit_8BIT(CInt(B(1)))
            PubMem3.Value = Limit_8BIT(CInt(B(2)))
            PubMem4.Value = Limit_8BIT(CInt(B(3)))
            ' A 1 in byte 4 selects port 1 and any other value selects port 2, matching the 1 or 2
            ' that StorePushSettings writes.
            If B(4) = 1 Then
                PushPort1.Checked = True
            Else
                PushPort2.Checked = True
            End If
            ' Byte 5 is a bit mask: bit 0 is the header, bits 1–4 are sensors 1–4 and bit 5 is
            ' relay status, the same bits StorePushSettings sets.
            If (B(5) And &H1) = &H1 Then
                IncludeHeader.Checked = True
            Else
                IncludeHeader.Checked = False
            End If
            If (B(5) And &H2) = &H2 Then
                IncludeSensor1.Checked = True
            Else
                IncludeSensor1.Checked = False
            End If
            If (B(5) And &H4) = &H4 Then
                IncludeSensor2.Checked = True
            Else
                IncludeSensor2.Checked = False
            End If
            If (B(5) And &H8) = &H8 Then
                IncludeSensor3.Checked = True
            Else
                IncludeSensor3.Checked = False
            End If
            If (B(5) And &H10) = &H10 Then
                IncludeSensor4.Checked = True
            Else
                IncludeSensor4.Checked = False
            End If
            If (B(5) And &H20) = &H20 Then
                IncludeRelayStatus.Checked = True
            Else
                IncludeRelayStatus.Checked = False
            End If
        End If
    End Sub

    Public Sub StorePushSettings()
        Dim A As Integer
        Dim B As Integer
        Dim C As Integer
        Dim D(16) As Integer
        Dim E As Integer
        D(0) = CInt(PubMem1.Value)
        D(1) = CInt(PubMem2.Value)
        D(2) = CInt(PubMem3.Value)
        D(3) = CInt(PubMem4.Value)
        If PushPort1.Checked = True Then   'push port 1 is on the local network
            D(4) = 1
        Else                                'push port 2 
            D(4) = 2
        End If
        C = 0
        PacketSize = 0
        ' C builds the byte-5 mask while PacketSize adds each part's length: header 4, sensors 1
        ' and 2 4 each, sensor 3 8, sensor 4 16, relay 4. For example, header plus sensor 3 gives
        ' C = 9 and PacketSize = 12, and all six give 63 and 40. PacketSize is not local, so the
        ' value stays on the form.
        If IncludeHeader.Checked = True Then C = C + 1 : PacketSize = PacketSize + 4

        If IncludeSensor1.Checked = True Then C = C + 2 : PacketSize = PacketSize + 4
        If IncludeSensor2.Checked = True Then C = C + 4 : PacketSize = PacketSize + 4
        If IncludeSensor3.Checked = True Then C = C + 8 : PacketSize = PacketSize + 8
        If IncludeSensor4.Checked = True Then C = C + 16 : PacketSize = PacketSize + 16
        If IncludeRelayStatus.Checked = True Then C = C + 32 : PacketSize = PacketSize + 4

        D(5) = C
        D(6) = PacketSize
        D(7) = 0
        D(8) = 0
        D(9) = 0
        D(10) = 0
        D(11) = 0
        D(12) = 0
        D(13) = 0
        D(14) = 0
        D(15) = 0
        E = 0
        ' Negative entries are clamped to 0 before the CByte conversions below.
        Do While E <= 15
            If D(E) < 0 Then D(E) = 0
            E = E + 1
        Loop

        ' The checksum is the low 8 bits of the sum of the 16 data bytes; for example, a sum of
        ' 300 gives 44.
        B = 0
        Dim N2 As Integer = 0
        Do While N2 <= 15
            B = B + D(N2)
            N2 += 1
        Loop

        B = B And &HFF
        A = 2680   ' end of local share memory block
        ' Command &H0, &H4 writes the 16 data bytes and then the checksum at address 2680, the
        ' same 17-byte block LoadPushSettings reads.
        WriteBytesAPI(NCDComponent1, True, &H0, &H4, GetLSB(A), GetMSB(A), CByte(D(0)), CByte(D(1)), CByte(D(2)), CByte(D(3)), CByte(D(4)), CByte(D(5)), CByte(D(6)), CByte(D(7)), CByte(D(8)), CByte(D(9)), CByte(D(10)), CByte(D(11)), CByte(D(12)), CByte(D(13)), CByte(D(14)), CByte(D(15)), CByte(B))
    End Sub

    ''' <summary>
    ''' Pads a number with spaces: one digit gets four spaces and two digits get two, while longer
    ''' values are unchanged. For example, 7 becomes "7    " and 42 becomes "42  ".
    ''' </summary>
    Public Function Eq(ByVal Value As Integer)
        Eq = Value.ToString
        If Len(Value.ToString) = 1 Then Eq += "    "
        If Len(Value.ToString) = 2 Then Eq += "  "
        Return Eq
    End Function
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the linked quick start guide through LinkTo when the label is clicked.
        LinkTo("http://assets.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")
    End Sub
End Class
