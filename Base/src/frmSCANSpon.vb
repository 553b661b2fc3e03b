''' <summary>
''' Reads, edits and writes two packet-format settings kept on the device at locations 128 and 129,
''' and shows the bytes the device sends on its own. Load and LoadSCANSet read both values with
''' GetEE and unpack them into the speed slider and check boxes. SaveSCANSet packs the controls back
''' and writes them with PutEE, and Disable writes zeros instead. All three flows share the
''' rxFormatA and rxFormatB fields with Timer1_Tick, which reads incoming bytes into rxPacket only
''' while rxFormatA is nonzero. The CheckedChanged handlers keep CheckBox1 and CheckBox10 tied to
''' CheckBox2 through CheckBox9, and they renumber the packet-byte labels through RefreshByteCount.
''' </summary>
Public Class frmSCANSpon
    ''' <summary>
    ''' The caller must assign this before the form loads, because Load calls CheckMode and GetEE
    ''' through it straight away. The same object is passed to frmDeviceMode, so both forms use one
    ''' connection.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    Dim SCANSet As Integer
    ''' <summary>
    ''' Holds the value last read from or written to location 128. Timer1_Tick polls the port only
    ''' while this is above zero, so after Disable, or when a stored zero is loaded, incoming bytes
    ''' are not read.
    ''' </summary>
    Dim rxFormatA As Integer = 0
    ''' <summary>
    ''' Holds the value last read from or written to location 129. Load, LoadSCANSet, SaveSCANSet
    ''' and Disable keep it in step with the device.
    ''' </summary>
    Dim rxFormatB As Integer = 0
    Dim ByteCount As Integer = 0

    Private Sub frmSCANSpon_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Stops Tick from reading the port or writing to rxPacket after the window closes, and turns
        ' the spontaneous output off, as the window's note says.
        Timer1.Enabled = False
        SponOff_Click(Nothing, Nothing)
    End Sub

    Private Sub frmDeviceMemory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These locals hide the fields of the same name. The fields are set only at the end of the
        ' method, just before the timer starts.
        Dim rxFormatA As Integer
        Dim rxFormatB As Integer

        CheckMode()
        Me.Refresh()

        ' GetEE returns an Object, which CInt converts here. If all retries fail it returns -1.
        ' Every bit of -1 is set, so the speed becomes 15 (-1 And 15) and every box below is
        ' ticked.
        rxFormatA = CInt(GetEE(128))
        rxFormatB = CInt(GetEE(129))

        Dim i As Integer
        Dim TempSet As Integer
        ' The low four bits of the first byte hold the speed, and bits 16, 32 and 64 map to
        ' CheckBox16, CheckBox1 and CheckBox10. For example, 101 = 64 + 32 + 5, which gives speed
        ' 5 with CheckBox1 and CheckBox10 checked and CheckBox16 clear.
        TempSet = (rxFormatA) And 15
        SetSpeed.Value = TempSet

        i = rxFormatA
        If (i And 16) = 16 Then
            CheckBox16.Checked = True
        Else
            CheckBox16.Checked = False
        End If
        If (i And 32) = 32 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If (i And 64) = 64 Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If

        i = rxFormatB

        ' Bits 1 through 128 of the second byte map in order to CheckBox2 through CheckBox9.
        ' Setting any of these boxes raises its CheckedChanged handler, which also checks
        ' CheckBox1 and CheckBox10 even when their bits are clear.
        If (i And 1) = 1 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If (i And 2) = 2 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If (i And 4) = 4 Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If (i And 8) = 8 Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If (i And 16) = 16 Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If
        If (i And 32) = 32 Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If (i And 64) = 64 Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If (i And 128) = 128 Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If
        Me.rxFormatA = rxFormatA
        Me.rxFormatB = rxFormatB
        ' The timer starts only once the fields hold the loaded values, so Tick's rxFormatA test
        ' sees the device's setting.
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' These helpers build a running trace in the TX label. TXNew starts a new line of text, and
    ''' the others append labels, sent bytes or a received byte.
    ''' </summary>
    Public Sub TXNew(ByVal Label As String)
        TX.Text = Label + "  TX: "
    End Sub
    Public Sub TXLabel(ByVal Label As String)
        TX.Text = TX.Text + "  " + Label
    End Sub
    Public Sub TXByte(ByVal Label As Integer)
        TX.Text = TX.Text + Label.ToString + " "
    End Sub
    Public Sub RXByte(ByVal Label As Integer)
        TX.Text = TX.Text + "  RX: " + Label.ToString
    End Sub
    ''' <summary>
    ''' Returns the next byte from the device, or -1, which the code treats everywhere as no reply.
    ''' </summary>
    Function Confirm()
        Return NCDComponent1.ReadByte
    End Function

    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Form3 As New frmDeviceMode
        Form3.NCDComponent1 = NCDComponent1
        Form3.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Clears the input, sends 254 then 33, and colours the mode button from the one-byte reply. If
    ''' there is no reply, the method shows a message and leaves the button as it was. Replies other
    ''' than 85 or 86 also leave the button unchanged.
    ''' </summary>
    Public Sub CheckMode()
        Dim Dat As Integer
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(33)
        Dat = NCDComponent1.ReadByte
        If (Dat = -1) Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If

        ' A reply of 85 shows the locked run-mode text in green, and 86 shows the changeable
        ' configuration-mode text in pink.
        If (Dat = 85) Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration " + _
                "Settings are Locked"
        End If
        If (Dat = 86) Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If

    End Sub

    ''' <summary>
    ''' Opens the mode dialog modally on the same connection, then calls CheckMode once the dialog
    ''' closes so the button shows whatever mode the dialog left.
    ''' </summary>
    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim Form3 As New frmDeviceMode
        Form3.NCDComponent1 = NCDComponent1
        Form3.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Before the writes, this sends the same five-byte sequence that Disable sends. After the
    ''' writes, it sends the 140, 99 sequence and waits before CheckMode queries the device again.
    ''' </summary>
    Private Sub SaveSCANSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSCANSet.Click
        Dim Dat As Integer
        Dim ReadFormatA As Integer = 0
        Dim ReadFormatB As Integer = 0
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(33)
        NCDComponent1.WriteByte(140)
        NCDComponent1.WriteByte(86)
        NCDComponent1.WriteByte(120)
        Dat = Confirm()
        CheckMode()
        Me.Refresh()
        ' Tick is stopped so it does not take the reply bytes that PutEE waits for. The button is
        ' disabled until the save finishes, which blocks a second click.
        Timer1.Enabled = False
        SaveSCANSet.Enabled = False

        ' Packing is the reverse of Load's decoding. For example, speed 5 with CheckBox1 and
        ' CheckBox10 checked gives 5 + 32 + 64 = 101. With CheckBox2 and CheckBox9 checked, the
        ' second byte is 1 + 128 = 129.
        ReadFormatA = ReadFormatA + SetSpeed.Value

        If CheckBox16.Checked Then
            ReadFormatA = ReadFormatA + 16
        End If

        If CheckBox1.Checked Then
            ReadFormatA = ReadFormatA + 32
        End If
        If CheckBox10.Checked Then
            ReadFormatA = ReadFormatA + 64
        End If
        If CheckBox2.Checked Then
            ReadFormatB = ReadFormatB + 1
        End If
        If CheckBox3.Checked Then
            ReadFormatB = ReadFormatB + 2
        End If
        If CheckBox4.Checked Then
            ReadFormatB = ReadFormatB + 4
        End If
        If CheckBox5.Checked Then
            ReadFormatB = ReadFormatB + 8
        End If
        If CheckBox6.Checked Then
            ReadFormatB = ReadFormatB + 16
        End If
        If CheckBox7.Checked Then
            ReadFormatB = ReadFormatB + 32
        End If
        If CheckBox8.Checked Then
            ReadFormatB = ReadFormatB + 64
        End If
        If CheckBox9.Checked Then
            ReadFormatB = ReadFormatB + 128
        End If

        ' PutEE converts with CByte, which throws an OverflowException for values outside 0 to
        ' 255. The second byte can reach at most 255.
        PutEE(128, ReadFormatA)
        PutEE(129, ReadFormatB)

        ' The fields are updated only after the writes, so Tick starts polling with the newly
        ' stored first byte once the timer restarts.
        rxFormatA = ReadFormatA
        rxFormatB = ReadFormatB

        ' Flush pushes out the closing sequence, and the half-second pause comes before CheckMode
        ' talks to the device again.
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(33)
        NCDComponent1.WriteByte(140)
        NCDComponent1.WriteByte(99)
        NCDComponent1.Flush()
        NCDComponent1.Sleep(500)

        CheckMode()
        Me.Refresh()

        SaveSCANSet.Enabled = True
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Decodes the stored bytes the same way Load does, but with the timer and button disabled,
    ''' because the form is already running and Tick would otherwise read the GetEE replies.
    ''' </summary>
    Private Sub LoadSCANSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSCANSet.Click
        Timer1.Enabled = False
        LoadSCANSet.Enabled = False
        Dim rxFormatA As Integer
        Dim rxFormatB As Integer
        rxFormatA = CInt(GetEE(128))
        rxFormatB = CInt(GetEE(129))
        Dim i As Integer
        Dim TempSet As Integer
        TempSet = (rxFormatA) And 15
        SetSpeed.Value = TempSet

        i = rxFormatA


        If (i And 16) = 16 Then
            CheckBox16.Checked = True
        Else
            CheckBox16.Checked = False
        End If
        If (i And 32) = 32 Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If (i And 64) = 64 Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If

        i = rxFormatB

        If (i And 1) = 1 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If (i And 2) = 2 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If (i And 4) = 4 Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If (i And 8) = 8 Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If (i And 16) = 16 Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If
        If (i And 32) = 32 Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If (i And 64) = 64 Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If (i And 128) = 128 Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If

        Me.rxFormatA = rxFormatA
        Me.rxFormatB = rxFormatB
        ' These lines clear CheckBox10 and CheckBox1 again when their stored bits are zero,
        ' because the earlier CheckedChanged cascades may have turned them on. If any of CheckBox2
        ' through CheckBox9 is still checked, the handlers check them again.
        If (rxFormatA And 64) = 0 Then CheckBox10.Checked = False
        If (rxFormatA And 32) = 0 Then CheckBox1.Checked = False

        LoadSCANSet.Enabled = True
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Each tick reads at most one byte and appends it as a decimal number followed by a space. A
    ''' read of -1 adds nothing.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Dat As Integer = -1
        If rxFormatA > 0 Then
            Dat = NCDComponent1.ReadByte
            If (Dat <> -1) Then
                rxPacket.Text = rxPacket.Text + Dat.ToString + " "
            End If
        End If
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Each box cleared here raises its handler, which calls RefreshByteCount, so the byte labels
    ''' hide as the boxes clear. The speed reset raises ValueChanged, which updates ShowSpeed.
    ''' </summary>
    Private Sub Disable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Disable.Click
        Dim Dat As Integer
        Disable.Enabled = False
        Timer1.Enabled = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox16.Checked = False
        SetSpeed.Value = 0
        CheckBox1.Checked = False
        Disable.Enabled = False
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(33)
        NCDComponent1.WriteByte(140)
        NCDComponent1.WriteByte(86)
        NCDComponent1.WriteByte(120)
        Dat = Confirm()
        CheckMode()
        Me.Refresh()


        ' Both stored bytes become zero. Because rxFormatA is also set to zero, Tick stops reading
        ' the port after the timer restarts.
        PutEE(128, 0)
        PutEE(129, 0)

        rxFormatA = 0
        rxFormatB = 0


        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(33)
        NCDComponent1.WriteByte(140)
        NCDComponent1.WriteByte(99)
        NCDComponent1.Flush()
        NCDComponent1.Sleep(500)

        CheckMode()
        Me.Refresh()

        Disable.Enabled = True
        Timer1.Enabled = True
    End Sub


    ''' <summary>
    ''' CheckBox1 cannot stay unchecked while any of CheckBox2 through CheckBox10 is checked.
    ''' Checking CheckBox1 always checks CheckBox10 too.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = False Then


            If CheckBox2.Checked Then
                ' Setting Checked to True inside this handler raises the same event again. The
                ' nested call takes the Else branch, checks CheckBox10 and shows the labels before
                ' this outer call continues.
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox3.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox4.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox5.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox6.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox7.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox8.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox9.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox10.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
        Else
            CheckBox10.Checked = True
        End If
        If CheckBox1.Checked Then
            Disable.Enabled = True
        End If
        ' Label3 and Label4, including the packet-length text set by RefreshByteCount, are shown
        ' only while CheckBox1 is checked.
        If CheckBox1.Checked = False Then
            Label4.Visible = False
            Label3.Visible = False
        Else
            Label4.Visible = True
            Label3.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' CheckBox3 through CheckBox9 follow this same pattern: checking any of them enables Disable
    ''' and forces CheckBox1 and CheckBox10 on. Unchecking only triggers the recount.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            Disable.Enabled = True
            CheckBox1.Checked = True
            CheckBox10.Checked = True
        End If
        RefreshByteCount()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            Disable.Enabled = True
            CheckBox1.Checked = True
            CheckBox10.Checked = True
        End If
        RefreshByteCount()
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            Disable.Enabled = True
            CheckBox1.Checked = True
            CheckBox10.Checked = True
        End If
        RefreshByteCount()
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            Disable.Enabled = True
            CheckBox1.Checked = True
            CheckBox10.Checked = True
        End If
        RefreshByteCount()
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked Then
            Disable.Enabled = True
            CheckBox1.Checked = True
            CheckBox10.Checked = True
        End If
        RefreshByteCount()
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked Then
            Disable.Enabled = True
            CheckBox1.Checked = True
            CheckBox10.Checked = True
        End If
        RefreshByteCount()
    End Sub

    Private Sub CheckBox8_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked Then
            Disable.Enabled = True
            CheckBox1.Checked = True
            CheckBox10.Checked = True
        End If
        RefreshByteCount()
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked Then
            Disable.Enabled = True
            CheckBox1.Checked = True
            CheckBox10.Checked = True
        End If
        RefreshByteCount()
    End Sub

    ''' <summary>
    ''' CheckBox10 is re-checked whenever it is cleared while any of CheckBox2 through CheckBox9 is
    ''' checked. Checking it forces CheckBox1 on, and then the recount runs.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = False Then
            If CheckBox2.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox3.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox4.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox5.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox6.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox7.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox8.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
            If CheckBox9.Checked Then
                CheckBox1.Checked = True
                CheckBox10.Checked = True
            End If
        Else
            CheckBox1.Checked = True
        End If
        RefreshByteCount()
    End Sub
    ''' <summary>
    ''' The count starts at 2, and each checked box from CheckBox2 to CheckBox10 takes the next byte
    ''' number in that order. CheckBox1 and CheckBox16 do not add a byte. For example, with
    ''' CheckBox3 and CheckBox10 checked, L2 reads Byte 3, L9 reads Byte 4 and the count is 4.
    ''' </summary>
    Sub RefreshByteCount()
        ByteCount = 2

        If CheckBox2.Checked Then
            L1.Visible = True
            ByteCount = ByteCount + 1
            L1.Text = "Byte " + ByteCount.ToString
        Else
            L1.Visible = False
        End If
        If CheckBox3.Checked Then
            L2.Visible = True
            ByteCount = ByteCount + 1
            L2.Text = "Byte " + ByteCount.ToString
        Else
            L2.Visible = False
        End If
        If CheckBox4.Checked Then
            L3.Visible = True
            ByteCount = ByteCount + 1
            L3.Text = "Byte " + ByteCount.ToString
        Else
            L3.Visible = False
        End If
        If CheckBox5.Checked Then
            L4.Visible = True
            ByteCount = ByteCount + 1
            L4.Text = "Byte " + ByteCount.ToString
        Else
            L4.Visible = False
        End If
        If CheckBox6.Checked Then
            L5.Visible = True
            ByteCount = ByteCount + 1
            L5.Text = "Byte " + ByteCount.ToString
        Else
            L5.Visible = False
        End If
        If CheckBox7.Checked Then
            L6.Visible = True
            ByteCount = ByteCount + 1
            L6.Text = "Byte " + ByteCount.ToString
        Else
            L6.Visible = False
        End If
        If CheckBox8.Checked Then
            L7.Visible = True
            ByteCount = ByteCount + 1
            L7.Text = "Byte " + ByteCount.ToString
        Else
            L7.Visible = False
        End If
        If CheckBox9.Checked Then
            L8.Visible = True
            ByteCount = ByteCount + 1
            L8.Text = "Byte " + ByteCount.ToString
        Else
            L8.Visible = False
        End If
        If CheckBox10.Checked Then
            L9.Visible = True
            ByteCount = ByteCount + 1
            L9.Text = "Byte " + ByteCount.ToString
        Else
            L9.Visible = False
        End If
        ' The total counts the two leading bytes plus one for each checked box among CheckBox2 to
        ' CheckBox10.
        Label4.Text = "Byte 2 = Number of Bytes in Packet (" + ByteCount.ToString + ")"
    End Sub

    ''' <summary>
    ''' Makes up to four attempts. Each attempt waits 100 ms, clears the input, sends &amp;HFE,
    ''' &amp;H35 and the address, then reads one byte. The method returns that byte, or -1 after all
    ''' attempts fail.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)

        Dim Dat As Object = -1
        Dim RetryCount As Integer = 1
        Do
            Threading.Thread.Sleep(100)
            NCDComponent1.Purge()
            NCDComponent1.WriteByte(&HFE)
            NCDComponent1.WriteByte(&H35)
            NCDComponent1.WriteByte(CByte(Addr))
            Dat = NCDComponent1.ReadByte
            ' A successful read leaves the loop with RetryCount at 4 or less. For example, success
            ' on the second attempt leaves it at 2, so the error message is skipped.
            If Dat <> -1 Then Exit Do
            RetryCount = RetryCount + 1
        Loop Until RetryCount > 4
        ' RetryCount reaches 5 only when all four reads returned -1. The message is shown once,
        ' and -1 is returned to the caller.
        If (RetryCount > 4) Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

        Return (Dat)
    End Function
    ''' <summary>
    ''' Uses the same retry scheme as GetEE but sends &amp;HFE, &amp;H36, the address and the data
    ''' byte. It returns the device's one-byte reply, or -1 when every attempt went unanswered.
    ''' </summary>
    Public Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)

        Dim Stat As Object = -1
        Dim RetryCount As Integer = 1
        Do
            Threading.Thread.Sleep(100)
            NCDComponent1.Purge()
            NCDComponent1.WriteByte(&HFE)
            NCDComponent1.WriteByte(&H36)
            NCDComponent1.WriteByte(CByte(Addr))
            ' CByte throws an OverflowException for any address or value outside 0 to 255, which
            ' stops the method before it can retry.
            NCDComponent1.WriteByte(CByte(Dat))
            Stat = NCDComponent1.ReadByte
            If Stat <> -1 Then Exit Do
            RetryCount = RetryCount + 1
        Loop Until RetryCount > 4
        If (RetryCount > 4) Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If

        Return (Stat)
    End Function

    Private Sub SetSpeed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SetSpeed.Scroll
        ShowSpeed.Text = SetSpeed.Value.ToString
    End Sub

    ''' <summary>
    ''' The value can also be changed in code by Load, LoadSCANSet and Disable. Handling
    ''' ValueChanged as well as Scroll keeps ShowSpeed correct in those cases.
    ''' </summary>
    Private Sub SetSpeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetSpeed.ValueChanged
        ShowSpeed.Text = SetSpeed.Value.ToString
    End Sub

    ''' <summary>
    ''' Sends 254, 175, 0, 1, 2 and reads one reply byte. SponOff sends the same sequence except for
    ''' the last byte.
    ''' </summary>
    Private Sub SponOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SponOn.Click
        Dim Dat As Integer

        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(175)
        NCDComponent1.WriteByte(0)
        NCDComponent1.WriteByte(1)
        NCDComponent1.WriteByte(2)
        Dat = Confirm()
    End Sub

    ''' <summary>
    ''' The FormClosed handler also calls this with Nothing arguments. Neither argument is used.
    ''' </summary>
    Private Sub SponOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SponOff.Click
        Dim Dat As Integer
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(175)
        NCDComponent1.WriteByte(0)
        NCDComponent1.WriteByte(1)
        NCDComponent1.WriteByte(1)
        Dat = Confirm()

    End Sub

End Class
