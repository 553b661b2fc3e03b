' Runs factory tests on up to three analog input boards, chosen by the MD0, MD1 and MD2 check
' boxes. Each board is polled by sending 254 and a per-board command byte and reading back a
' frame: a 254 header, the channel readings and a checksum byte. Only frames that pass the
' checksum move the meters through SetLevel. The BIT8C and BIT12C buttons poll in a loop that
' stays responsive through Application.DoEvents. Timer1_Tick reads 8-bit values once per tick and
' runs the jumper and per-channel tests, which read ADInputArray and flip FAIL labels to PASS
' until every channel of a board has passed.
Imports System.Threading
Imports System.Collections

Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls the checked boards in 8-bit mode until chkLoop is cleared, or only once if it is
    ''' already clear, because the loop condition is checked after the body.
    ''' </summary>
    Private Sub BIT8C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8C.Click
        ' Buttons and board boxes stay disabled while this loop runs, since DoEvents would
        ' otherwise let a second click start a nested loop or change the board choice partway
        ' through a pass.
        DisableInterface()

        Setup8BitMeters()

        ' Scratch buffer reused by every board: each block overwrites slots 0 to 15 before it
        ' calls SetLevel, so only those slots are used.
        Dim ADInput(64) As Integer

        Do

            ' Board 0 uses ADdev 8, so the command sent is 254, 200, and its 16 readings go to
            ' meters 0 to 15.
            If MD0.Checked = True Then
                Dim ADdev As Byte
                ADdev = 8
                ' Checksum is a form-level field shared by every read routine, so it is reset
                ' before each frame.
                Checksum = 0

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

                Dim A() As Byte
                ' Expected frame: byte 0 is the 254 header, bytes 1 to 16 are one 8-bit reading
                ' per channel, and byte 17 is the checksum.
                A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

                ' A missing reply or a wrong header skips this board for the pass, and its meters
                ' keep their last values.
                If Not A Is Nothing Then
                    If A(0) = 254 Then

                        Checksum = Checksum + 254

                        For i = 0 To 15
                            ADInput(i) = A(i + 1)
                            Checksum = Checksum + ADInput(i)
                        Next

                        ' Only the low byte of the sum of header and readings is compared. For
                        ' example, 254 plus sixteen readings of 10 gives 414, and 414 And 255 is
                        ' 158, so byte 17 must be 158. On a mismatch the frame is dropped
                        ' silently.
                        If (Checksum And 255) = A(17) Then
                            For i = 0 To 15
                                ' 255 is the full-scale value for 8-bit readings.
                                SetLevel(i, ADInput(i), 255)
                            Next
                        End If

                    End If

                End If

            End If


            ' Board 1 is the same exchange with ADdev 9 (command 201), and its meters are offset
            ' by 16.
            If MD1.Checked = True Then
                Dim ADdev As Byte
                ADdev = 9
                Checksum = 0

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

                Dim A() As Byte
                A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

                If Not A Is Nothing Then
                    If A(0) = 254 Then

                        Checksum = Checksum + 254

                        For i = 0 To 15
                            ADInput(i) = A(i + 1)
                            Checksum = Checksum + ADInput(i)
                        Next

                        If (Checksum And 255) = A(17) Then
                            For i = 0 To 15
                                SetLevel(i + 16, ADInput(i), 255)
                            Next
                        End If

                    End If

                End If

            End If


            ' Board 2 uses ADdev 10 (command 202), and its meters are offset by 32.
            If MD2.Checked = True Then
                Dim ADdev As Byte
                ADdev = 10
                Checksum = 0

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

                Dim A() As Byte
                A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

                If Not A Is Nothing Then
                    If A(0) = 254 Then

                        Checksum = Checksum + 254

                        For i = 0 To 15
                            ADInput(i) = A(i + 1)
                            Checksum = Checksum + ADInput(i)
                        Next

                        If (Checksum And 255) = A(17) Then
                            For i = 0 To 15
                                SetLevel(i + 32, ADInput(i), 255)
                            Next
                        End If

                    End If

                End If

            End If

            Refresh()

            ' Lets the form repaint and handle clicks, including clearing chkLoop, which is the
            ' only way out of the loop.
            Application.DoEvents()

        Loop While chkLoop.Checked = True

        EnableInterface()

    End Sub

    ''' <summary>
    ''' Same polling loop as BIT8C_Click, but in 12-bit mode with ADdev 12, 13 and 14 (commands 204,
    ''' 205 and 206) and longer frames.
    ''' </summary>
    Private Sub BIT12C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12C.Click

        DisableInterface()

        Setup12BitMeters()

        Dim Slot As Integer
        Dim ADInput(64) As Integer

        Do

            'Do AD1216-0
            If MD0.Checked = True Then
                Dim ADdev As Byte

                ADdev = 12

                Checksum = 0

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

                Dim A() As Byte
                ' 12-bit frame: header 254, then 16 two-byte readings in bytes 1 to 32, then the
                ' checksum in byte 33.
                A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)

                If Not A Is Nothing Then

                    If A(0) = 254 Then
                        ' Setting the field straight to 254 has the same effect as resetting it
                        ' and then adding the header, as the 8-bit code does.
                        Checksum = 254

                        Slot = 0

                        ' j walks the byte pairs (1,2), (3,4) … (31,32), while Slot counts
                        ' channels 0 to 15. ConvertWord turns each pair into one reading.
                        For j = 1 To 32 Step 2

                            ADInput(Slot) = ConvertWord(A(j), A(j + 1))

                            Checksum = Checksum + A(j)
                            Checksum = Checksum + A(j + 1)
                            Slot = Slot + 1
                        Next

                        ' Both bytes of every reading are summed with the header, and only the low
                        ' 8 bits must match byte 33.
                        If (Checksum And 255) = A(33) Then
                            For i = 0 To 15
                                ' 4095 is the full-scale value for 12-bit readings.
                                SetLevel(i, ADInput(i), 4095)
                            Next
                        End If

                    End If

                End If

            End If

            'Do AD1216-1
            If MD1.Checked = True Then
                ' Board 1 in 12-bit mode: command 205, with meters offset by 16.
                Dim ADdev As Byte

                ADdev = 13

                Checksum = 0

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

                Dim A() As Byte
                A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)

                If Not A Is Nothing Then

                    If A(0) = 254 Then
                        Checksum = 254

                        Slot = 0

                        For j = 1 To 32 Step 2

                            ADInput(Slot) = ConvertWord(A(j), A(j + 1))

                            Checksum = Checksum + A(j)
                            Checksum = Checksum + A(j + 1)
                            Slot = Slot + 1
                        Next

                        If (Checksum And 255) = A(33) Then
                            For i = 0 To 15
                                SetLevel(i + 16, ADInput(i), 4095)
                            Next
                        End If

                    End If

                End If

            End If


            'Do AD1216-2
            If MD2.Checked = True Then
                ' Board 2 in 12-bit mode: command 206, with meters offset by 32.
                Dim ADdev As Byte

                ADdev = 14

                Checksum = 0

                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

                Dim A() As Byte
                A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)

                If Not A Is Nothing Then

                    If A(0) = 254 Then
                        Checksum = 254

                        Slot = 0

                        For j = 1 To 32 Step 2

                            ADInput(Slot) = ConvertWord(A(j), A(j + 1))

                            Checksum = Checksum + A(j)
                            Checksum = Checksum + A(j + 1)
                            Slot = Slot + 1
                        Next

                        If (Checksum And 255) = A(33) Then
                            For i = 0 To 15
                                SetLevel(i + 32, ADInput(i), 4095)
                            Next
                        End If
                    End If

                End If

            End If

            Refresh()

            Application.DoEvents()

        Loop While chkLoop.Checked = True
        ' Runs only after chkLoop is cleared, so the controls come back once the last pass is
        ' done.
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Locks board selection and all six read buttons. chkLoop stays enabled so the user can still
    ''' stop a running loop.
    ''' </summary>
    Public Sub DisableInterface()
        MD0.Enabled = False
        MD1.Enabled = False
        MD2.Enabled = False

        BIT8A.Enabled = False
        BIT8B.Enabled = False
        BIT8C.Enabled = False

        BIT12A.Enabled = False
        BIT12B.Enabled = False
        BIT12C.Enabled = False

    End Sub

    ''' <summary>
    ''' Undoes DisableInterface for the same nine controls.
    ''' </summary>
    Public Sub EnableInterface()
        MD0.Enabled = True
        MD1.Enabled = True
        MD2.Enabled = True

        BIT8A.Enabled = True
        BIT8B.Enabled = True
        BIT8C.Enabled = True

        BIT12A.Enabled = True
        BIT12B.Enabled = True
        BIT12C.Enabled = True
    End Sub

    ''' <summary>
    ''' Each tick checks the PF0 exchange, updates which boards show their jumper results, reads all
    ''' checked boards once in 8-bit mode, then runs the tests in a fixed order.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Until PF0 shows PASS, every tick sends 254, 33 and reads one byte back. PF0 passes only
        ' after both 85 and 86 have been seen, which can happen on different ticks, since the
        ' flags only ever get set to True here.
        If PF0.Text <> "PASS" Then

            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, &H21})

            Dim Result As Integer

            Result = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

            If Result = 85 Then
                Test85 = True
            End If
            If Result = 86 Then
                Test86 = True
            End If
            If Test85 And Test86 = True Then
                PF0.Text = "PASS"
                Console.Beep()
                PF0.ForeColor = Color.Green
            End If

        End If

        ' The down and up results appear only for boards being tested. SetActive is called on each
        ' tick while Active0 is False and both jumper labels read PASS.
        If MD0.Checked = True Then
            DOWN0.Visible = True
            UP0.Visible = True
            If Active0 = False Then
                If DOWN0.Text = "PASS" And UP0.Text = "PASS" Then
                    SetActive(0)
                End If
            End If
        End If

        If MD1.Checked = True Then
            DOWN1.Visible = True
            UP1.Visible = True
            If Active1 = False Then
                If DOWN1.Text = "PASS" And UP1.Text = "PASS" Then
                    SetActive(1)
                End If
            End If
        End If

        If MD2.Checked = True Then
            DOWN2.Visible = True
            UP2.Visible = True
            If Active2 = False Then
                If DOWN2.Text = "PASS" And UP2.Text = "PASS" Then
                    SetActive(2)
                End If
            End If
        End If

        Refresh()

        ' Timer1 stays off while the boards are read and tested and is turned back on at the end,
        ' so no tick starts another pass in the middle of this one.
        Timer1.Enabled = False

        Dim ADInput(64) As Integer


        ' Same one-pass 8-bit read as in BIT8C_Click: ADdev 8, 9 and 10, with meter offsets 0, 16
        ' and 32.
        If MD0.Checked = True Then
            Dim ADdev As Byte
            ADdev = 8
            Checksum = 0

            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

            Dim A() As Byte
            A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

            If Not A Is Nothing Then
                If A(0) = 254 Then

                    Checksum = Checksum + 254

                    For i = 0 To 15
                        ADInput(i) = A(i + 1)
                        Checksum = Checksum + ADInput(i)
                    Next

                    If (Checksum And 255) = A(17) Then
                        For i = 0 To 15
                            SetLevel(i, ADInput(i), 255)
                        Next
                    End If

                End If

            End If

        End If


        If MD1.Checked = True Then
            Dim ADdev As Byte
            ADdev = 9
            Checksum = 0

            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

            Dim A() As Byte
            A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

            If Not A Is Nothing Then
                If A(0) = 254 Then

                    Checksum = Checksum + 254

                    For i = 0 To 15
                        ADInput(i) = A(i + 1)
                        Checksum = Checksum + ADInput(i)
                    Next

                    If (Checksum And 255) = A(17) Then
                        For i = 0 To 15
                            SetLevel(i + 16, ADInput(i), 255)
                        Next
                    End If

                End If

            End If

        End If


        If MD2.Checked = True Then
            Dim ADdev As Byte
            ADdev = 10
            Checksum = 0

            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 192 + ADdev})

            Dim A() As Byte
            A = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

            If Not A Is Nothing Then
                If A(0) = 254 Then

                    Checksum = Checksum + 254

                    For i = 0 To 15
                        ADInput(i) = A(i + 1)
                        Checksum = Checksum + ADInput(i)
                    Next

                    If (Checksum And 255) = A(17) Then
                        For i = 0 To 15
                            SetLevel(i + 32, ADInput(i), 255)
                        Next
                    End If

                End If

            End If

        End If

        ' The tests run after the reads so they see this tick's values in ADInputArray. TestPass
        ' runs last so channels that passed on this tick count toward clearing the board.
        TestPullDownJumperDevice0()
        TestPullDownJumperDevice1()
        TestPullDownJumperDevice2()

        TestPullUpJumperDevice0()
        TestPullUpJumperDevice1()
        TestPullUpJumperDevice2()

        TestSingleChannelDevice0()
        TestSingleChannelDevice1()
        TestSingleChannelDevice2()

        TestPass0()
        TestPass1()
        TestPass2()


        Refresh()

        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Board 0's pull-down test reads ADInputArray 1 to 16. It runs only while DOWN0 still reads
    ''' FAIL, so once it passes it is never repeated.
    ''' </summary>
    Public Sub TestPullDownJumperDevice0()

        If MD0.Checked = True Then
            Dim pass As Boolean
            pass = True
            If DOWN0.Text = "FAIL" Then
                For i = 1 To 16 Step 1
                    ' Every channel must read 10 or less. A single channel at 11 keeps the label
                    ' at FAIL for this tick, and the test is tried again on the next tick.
                    If ADInputArray(i).value > 10 Then
                        pass = False
                    End If
                Next

                If pass = True Then
                    DOWN0.ForeColor = Color.Green
                    DOWN0.Text = "PASS"
                    SoundPASS()
                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' Same pull-down check for board 1, over ADInputArray 17 to 32.
    ''' </summary>
    Public Sub TestPullDownJumperDevice1()

        If MD1.Checked = True Then
            Dim pass As Boolean

            pass = True
            If DOWN1.Text = "FAIL" Then

                For i = 17 To 32 Step 1
                    If ADInputArray(i).value > 10 Then
                        pass = False
                    End If
                Next

                If pass = True Then
                    DOWN1.ForeColor = Color.Green
                    DOWN1.Text = "PASS"
                    SoundPASS()
                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' Same pull-down check for board 2, over ADInputArray 33 to 48.
    ''' </summary>
    Public Sub TestPullDownJumperDevice2()

        If MD2.Checked = True Then
            Dim pass As Boolean

            pass = True
            If DOWN2.Text = "FAIL" Then
                For i = 33 To 48 Step 1
                    If ADInputArray(i).value > 10 Then
                        pass = False
                    End If
                Next

                If pass = True Then
                    DOWN2.ForeColor = Color.Green
                    DOWN2.Text = "PASS"
                    SoundPASS()
                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' Board 0's pull-up test passes only when all 16 channels read 245 or more. Like the pull-down
    ''' test, it runs only while UP0 reads FAIL.
    ''' </summary>
    Public Sub TestPullUpJumperDevice0()

        If MD0.Checked = True Then
            Dim pass As Boolean
            pass = True
            If UP0.Text = "FAIL" Then
                For i = 1 To 16 Step 1
                    If ADInputArray(i).value < 245 Then
                        pass = False
                    End If
                Next

                If pass = True Then
                    UP0.ForeColor = Color.Green
                    UP0.Text = "PASS"
                    SoundPASS()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same pull-up check for board 1, over channels 17 to 32.
    ''' </summary>
    Public Sub TestPullUpJumperDevice1()

        If MD1.Checked = True Then
            Dim pass As Boolean
            pass = True
            If UP1.Text = "FAIL" Then
                For i = 17 To 32 Step 1
                    If ADInputArray(i).value < 245 Then
                        pass = False
                    End If
                Next

                If pass = True Then
                    UP1.ForeColor = Color.Green
                    UP1.Text = "PASS"
                    SoundPASS()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same pull-up check for board 2, over channels 33 to 48.
    ''' </summary>
    Public Sub TestPullUpJumperDevice2()

        If MD2.Checked = True Then
            Dim pass As Boolean
            pass = True
            If UP2.Text = "FAIL" Then
                For i = 33 To 48 Step 1
                    If ADInputArray(i).value < 245 Then
                        pass = False
                    End If
                Next

                If pass = True Then
                    UP2.ForeColor = Color.Green
                    UP2.Text = "PASS"
                    SoundPASS()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Checks that exactly one channel of board 0 is pulled low while the other 15 stay high, and
    ''' then marks that channel as passed. PassFailArray is indexed by the same global channel
    ''' number as ADInputArray.
    ''' </summary>
    Public Sub TestSingleChannelDevice0()

        If MD0.Checked = True Then

            Dim pass As Boolean
            pass = True
            Dim count As Integer
            count = 0
            Dim countGreaterThen245 As Integer
            countGreaterThen245 = 0
            Dim passslot As Integer
            passslot = 0
            If pass = True Then

                For i = 1 To 16
                    ' passslot ends up as the last channel below 10. That only matters when
                    ' exactly one such channel exists.
                    If ADInputArray(i).value < 10 Then
                        count = count + 1
                        passslot = i

                    End If

                    If ADInputArray(i).value > 245 Then
                        countGreaterThen245 = countGreaterThen245 + 1
                    End If
                Next

                ' Readings of exactly 10 or 245, or anything in between, count in neither tally,
                ' so the test fails. For example, channel 5 at 3 with the rest at 250 gives count
                ' 1 and 15 high, and PassFailArray(5) becomes PASS. If two channels are low, count
                ' is 2 and nothing changes.
                If countGreaterThen245 = 15 Then
                    If count = 1 Then
                        ' Only a FAIL label is changed, so the sound plays once per channel.
                        If PassFailArray(passslot).Text = "FAIL" Then
                            PassFailArray(passslot).forecolor = Color.Green
                            PassFailArray(passslot).text = "PASS"
                            SoundPASS()
                        End If

                    End If
                End If

            End If

        End If

    End Sub


    ''' <summary>
    ''' Same single-channel check for board 1. passslot falls in 17 to 32, so it indexes
    ''' PassFailArray directly.
    ''' </summary>
    Public Sub TestSingleChannelDevice1()

        If MD1.Checked = True Then

            Dim pass As Boolean
            pass = True
            Dim count As Integer
            count = 0
            Dim countGreaterThen245 As Integer
            countGreaterThen245 = 0
            Dim passslot As Integer
            passslot = 0
            If pass = True Then

                For i = 17 To 32
                    If ADInputArray(i).value < 10 Then
                        count = count + 1
                        passslot = i

                    End If

                    If ADInputArray(i).value > 245 Then
                        countGreaterThen245 = countGreaterThen245 + 1
                    End If
                Next

                If countGreaterThen245 = 15 Then
                    If count = 1 Then
                        If PassFailArray(passslot).Text = "FAIL" Then
                            PassFailArray(passslot).forecolor = Color.Green
                            PassFailArray(passslot).text = "PASS"
                            SoundPASS()
                        End If

                    End If
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same single-channel check for board 2, over channels 33 to 48.
    ''' </summary>
    Public Sub TestSingleChannelDevice2()

        If MD2.Checked = True Then
            Dim pass As Boolean
            pass = True
            Dim count As Integer
            count = 0
            Dim countGreaterThen245 As Integer
            countGreaterThen245 = 0
            Dim passslot As Integer
            passslot = 0
            If pass = True Then

                For i = 33 To 48
                    If ADInputArray(i).value < 10 Then
                        count = count + 1
                        passslot = i

                    End If
                    If ADInputArray(i).value > 245 Then
                        countGreaterThen245 = countGreaterThen245 + 1
                    End If
                Next

                If countGreaterThen245 = 15 Then

                    If count = 1 Then
                        If PassFailArray(passslot).Text = "FAIL" Then
                            PassFailArray(passslot).forecolor = Color.Green
                            PassFailArray(passslot).text = "PASS"
                            SoundPASS()
                        End If
                    End If

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Once no channel label from 1 to 16 reads FAIL, board 0 is unchecked.
    ''' </summary>
    Public Sub TestPass0()

        If MD0.Checked = True Then
            Dim pass As Boolean
            pass = True
            For i = 1 To 16
                If PassFailArray(i).Text = "FAIL" Then
                    pass = False
                End If
            Next

            If pass = True Then
                ' Every read and test is gated on MD0, so unchecking it stops all further polling
                ' of board 0 and freezes its results.
                MD0.Checked = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same completion check for board 1, over labels 17 to 32.
    ''' </summary>
    Public Sub TestPass1()

        If MD1.Checked = True Then
            Dim pass As Boolean
            pass = True
            For i = 17 To 32
                If PassFailArray(i).Text = "FAIL" Then
                    pass = False
                End If
            Next
            If pass = True Then
                MD1.Checked = False
            End If
        End If

    End Sub


    ''' <summary>
    ''' Same completion check for board 2, over labels 33 to 48.
    ''' </summary>
    Public Sub TestPass2()

        If MD2.Checked = True Then
            Dim pass As Boolean
            pass = True
            For i = 33 To 48
                If PassFailArray(i).Text = "FAIL" Then
                    pass = False
                End If
            Next
            If pass = True Then
                MD2.Checked = False
            End If
        End If

    End Sub


    ''' <summary>
    ''' Does nothing while any board is still checked, that is, while any board still has a failing
    ''' channel or was never finished.
    ''' </summary>
    Public Sub TestPassAll()
        If MD0.Checked = True Then
            Return
        End If

        If MD1.Checked = True Then
            Return
        End If

        If MD2.Checked = True Then
            Return
        End If

        ' Each board whose down and up tests both passed triggers SoundFinished separately, so it
        ' can play up to three times in one call.
        If (DOWN0.Text = "PASS") And (UP0.Text = "PASS") Then
            SoundFinished()
        End If


        If (DOWN1.Text = "PASS") And (UP1.Text = "PASS") Then
            SoundFinished()
        End If


        If (DOWN2.Text = "PASS") And (UP2.Text = "PASS") Then
            SoundFinished()
        End If

        ' When all six jumper tests have passed, polling stops. Setting DialogResult on a form
        ' shown with ShowDialog closes it.
        If (DOWN0.Text = "PASS") And (DOWN1.Text = "PASS") And (DOWN2.Text = "PASS") Then
            If (UP0.Text = "PASS") And (UP1.Text = "PASS") And (UP2.Text = "PASS") Then
                Timer1.Enabled = False
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stops polling when the form closes.
    ''' </summary>
    Private Sub frmAD1216_Quality_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
        ' Clearing chkLoop lets a BIT8C or BIT12C loop that is still running under DoEvents leave
        ' its Do loop on its next check.
        chkLoop.Checked = False
        ' Resetting both flags means the PF0 exchange must see 85 and 86 again before it can pass.
        Test85 = False
        Test86 = False
    End Sub

End Class
