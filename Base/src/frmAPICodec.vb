' A Windows Forms panel that lets the user type up to 24 decimal byte values, send them to a
' controller through NCDLib as one API command, and read back and check the framed reply. Load
' collects the entry boxes into TxBytes, queries the controller's mode once, and only then sets
' Ready, which gates the validation that every entry box's TextChanged runs. CommandBytes sets how
' many boxes are visible and sent, and changing it hides the result group boxes until Encode runs
' again. Preset buttons clear the outputs, fill the first boxes and call Encode. Encode sends the
' bytes, shows the transmitted string, reads the reply frame, verifies its checksum and fills the
' raw and decoded result boxes.
Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports ConfigurationUtility
Imports System.Diagnostics

Public Class frmAPICodec
    ''' <summary>
    ''' Indexed so that item i is box Tx i for i from 1 to 24. Item 0 is TextBox1, which only
    ''' mirrors the CommandBytes count and is never sent as a byte, so every loop over the list
    ''' starts at 1.
    ''' </summary>
    Dim TxBytes As ArrayList
    ''' <summary>
    ''' Connection used for all traffic, and it is handed on to frmDeviceMode. It has to be set
    ''' before the form loads, because Load already sends a mode query through it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Taken from frmBASE.APISupport when the form is created. Only CheckMode reads it, while
    ''' Encode always writes with the API flag set to True.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Stays False until Load has filled TxBytes. Before that, CheckEntries returns at once,
    ''' because TextChanged can fire while TxBytes is still Nothing.
    ''' </summary>
    Public Ready As Boolean = False

    ''' <summary>
    ''' Ready is set last so that CheckEntries never indexes TxBytes before all 25 entries are in
    ''' place.
    ''' </summary>
    Private Sub frmDeviceMemory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxBytes = New ArrayList
        ' Position 0 is filled with TextBox1 so that the box numbers Tx1 to Tx24 match their list
        ' indices.
        TxBytes.Add(TextBox1)
        TxBytes.Add(Tx1)
        TxBytes.Add(Tx2)
        TxBytes.Add(Tx3)
        TxBytes.Add(Tx4)
        TxBytes.Add(Tx5)
        TxBytes.Add(Tx6)
        TxBytes.Add(Tx7)
        TxBytes.Add(Tx8)
        TxBytes.Add(Tx9)
        TxBytes.Add(Tx10)
        TxBytes.Add(Tx11)
        TxBytes.Add(Tx12)
        TxBytes.Add(Tx13)
        TxBytes.Add(Tx14)
        TxBytes.Add(Tx15)
        TxBytes.Add(Tx16)
        TxBytes.Add(Tx17)
        TxBytes.Add(Tx18)
        TxBytes.Add(Tx19)
        TxBytes.Add(Tx20)

        TxBytes.Add(Tx21)
        TxBytes.Add(Tx22)
        TxBytes.Add(Tx23)
        TxBytes.Add(Tx24)

        ' Paints the mode button from the controller's answer. If there is no answer, it shows a
        ' message and Load still goes on to set Ready.
        CheckMode()
        Ready = True
    End Sub

    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim modeForm As New frmDeviceMode()
        modeForm.NCDComponent1 = NCDComponent1
        modeForm.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Asks the controller for its mode by sending 254, 33 and reading one reply byte, then
    ''' recolors and relabels btnChangeMode. A reply of -1 is treated as no communication, 85
    ''' selects the locked run label and 86 the configuration label. Any other value leaves the
    ''' button as it was.
    ''' </summary>
    Public Sub CheckMode()

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 33})
        Dim b As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        If (b = -1) Then
            MsgBox("Unable to Communicate with Controller.")
            Return
        End If

        If (b = 85) Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If
        If (b = 86) Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If

    End Sub

    ''' <summary>
    ''' Opens frmDeviceMode modally on the same connection. Once the dialog closes, it queries the
    ''' mode again so the button reflects whatever the dialog changed.
    ''' </summary>
    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim modeForm As New frmDeviceMode()
        modeForm.NCDComponent1 = NCDComponent1
        modeForm.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Same steps as CommandBytes_ValueChanged. Hiding the result group boxes keeps old results
    ''' from showing next to a changed byte count until Encode runs.
    ''' </summary>
    Private Sub CommandBytes_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles CommandBytes.Scroll
        GroupBox1.Visible = False
        GroupBox3.Visible = False
        GroupBox4.Visible = False
        TextBox1.Text = CommandBytes.Value.ToString
        RedrawInterface()
    End Sub

    ''' <summary>
    ''' Shows Tx1 through TxN, where N is CommandBytes.Value, and hides the rest. For example, a
    ''' value of 3 leaves Tx1 to Tx3 visible and Tx4 to Tx24 hidden, and hidden boxes keep their
    ''' text.
    ''' </summary>
    Sub RedrawInterface()
        ' Under Mono, setting CommandBytes.Value in InitializeComponent raises ValueChanged before
        ' Load builds TxBytes.
        If TxBytes Is Nothing Then Return
        For i As Integer = 1 To 24 Step 1
            If (i <= CommandBytes.Value) Then
                TxBytes.Item(i).visible = True
            Else
                TxBytes.Item(i).visible = False
            End If
        Next
    End Sub

    Private Sub APIEncode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles APIEncode.Click
        Encode()
    End Sub

    ''' <summary>
    ''' Sends the first CommandBytes.Value box texts as one command, then reads and validates the
    ''' reply frame. The reply must be 170, then a length byte, that many data bytes, and a checksum
    ''' equal to the sum of all preceding bytes modulo 256. Any break in that shape ends the method
    ''' early, leaving RxAPI1 unchanged and Rx1 empty. A count below 2 matches no send branch, but a
    ''' reply is still read.
    ''' </summary>
    Sub Encode()
        Dim returnString As String = ""
        Dim i As Integer

        ' Only the decoded box is cleared here. RxAPI1 is overwritten only once a full frame
        ' checks out, so on an early return it still shows the previous reply unless ClearEntries
        ' ran first.
        Rx1.Text = ""

        RedrawInterface()

        ' The result boxes are shown before any reply arrives, so a failed read leaves them
        ' visible with whatever they held.
        GroupBox1.Visible = True
        GroupBox3.Visible = True
        GroupBox4.Visible = True

        ' There is one branch per count from 2 to 24, each passing boxes 1 to N in order. True
        ' forces the API form whatever UsingAPI holds. The box texts are passed as they stand, so
        ' they rely on CheckEntries having kept each within 0 to 255.
        If CommandBytes.Value = 2 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text()})
        End If

        If CommandBytes.Value = 3 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text()})
        End If

        If CommandBytes.Value = 4 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text()})
        End If

        If CommandBytes.Value = 5 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text()})
        End If

        If CommandBytes.Value = 6 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text()})
        End If

        If CommandBytes.Value = 7 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text()})
        End If

        If CommandBytes.Value = 8 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text()})
        End If

        If CommandBytes.Value = 9 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text()})
        End If

        If CommandBytes.Value = 10 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text()})
        End If

        If CommandBytes.Value = 11 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text()})
        End If

        If CommandBytes.Value = 12 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text()})
        End If

        If CommandBytes.Value = 13 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text()})
        End If

        If CommandBytes.Value = 14 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text()})
        End If

        If CommandBytes.Value = 15 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text()})
        End If

        If CommandBytes.Value = 16 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text()})
        End If

        If CommandBytes.Value = 17 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text(), TxBytes.Item(17).Text()})
        End If

        If CommandBytes.Value = 18 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text(), TxBytes.Item(17).Text(), TxBytes.Item(18).Text()})
        End If

        If CommandBytes.Value = 19 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text(), TxBytes.Item(17).Text(), TxBytes.Item(18).Text(), TxBytes.Item(19).Text()})
        End If

        If CommandBytes.Value = 20 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text(), TxBytes.Item(17).Text(), TxBytes.Item(18).Text(), TxBytes.Item(19).Text(), TxBytes.Item(20).Text()})
        End If

        If CommandBytes.Value = 21 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text(), TxBytes.Item(17).Text(), TxBytes.Item(18).Text(), TxBytes.Item(19).Text(), TxBytes.Item(20).Text(), TxBytes.Item(21).Text()})
        End If

        If CommandBytes.Value = 22 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text(), TxBytes.Item(17).Text(), TxBytes.Item(18).Text(), TxBytes.Item(19).Text(), TxBytes.Item(20).Text(), TxBytes.Item(21).Text(), TxBytes.Item(22).Text()})
        End If

        If CommandBytes.Value = 23 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text(), TxBytes.Item(17).Text(), TxBytes.Item(18).Text(), TxBytes.Item(19).Text(), TxBytes.Item(20).Text(), TxBytes.Item(21).Text(), TxBytes.Item(22).Text(), TxBytes.Item(23).Text()})
        End If

        If CommandBytes.Value = 24 Then
            NCDLib.WriteBytesAPI(NCDComponent1, True, {TxBytes.Item(1).Text(), TxBytes.Item(2).Text(), TxBytes.Item(3).Text(), TxBytes.Item(4).Text(), TxBytes.Item(5).Text(), TxBytes.Item(6).Text(), TxBytes.Item(7).Text(), TxBytes.Item(8).Text(), TxBytes.Item(9).Text(), TxBytes.Item(10).Text(), TxBytes.Item(11).Text(), TxBytes.Item(12).Text(), TxBytes.Item(13).Text(), TxBytes.Item(14).Text(), TxBytes.Item(15).Text(), TxBytes.Item(16).Text(), TxBytes.Item(17).Text(), TxBytes.Item(18).Text(), TxBytes.Item(19).Text(), TxBytes.Item(20).Text(), TxBytes.Item(21).Text(), TxBytes.Item(22).Text(), TxBytes.Item(23).Text(), TxBytes.Item(24).Text()})
        End If

        ' Shows NCDLib's record of the last transmission next to the typed bytes, so the request
        ' can be compared with the reply below.
        TxAPI1.Text = NCDLib.GetLastTransmitString

        Dim RxCommand As New ArrayList
        Dim NewByte As Integer
        Dim Bytes As Integer
        Dim ValueSum As Integer
        Dim CheckByte As Integer

        ' The first reply byte must be the 170 header. Anything else, including -1 for no byte,
        ' calls Purge on the connection and abandons the reply.
        Bytes = NCDComponent1.ReadByte()

        If Bytes <> 170 Then
            NCDComponent1.Purge()
            Return
        End If

        returnString += GetShowString(170)

        ' The second byte is the payload length, which sets the loop count and also seeds the
        ' running checksum.
        Bytes = NCDComponent1.ReadByte()

        ' With a zero length, RxAPI1 ends up showing only "170 " and the decode loop at the end
        ' runs zero times.
        If Bytes = 0 Then
            'Unsuported command
        Else
            returnString += GetShowString(Bytes)

            ' The checksum covers the header and length as well as the data. For example, a reply
            ' 170, 1, 85 sums to 256, so its checksum byte must be 0, and 170, 2, 10, 20 needs
            ' 202.
            ValueSum = 170 + Bytes

            For i = 0 To Bytes - 1 Step 1 'Bytes holds the number of bytes we are about to reveive
                NewByte = NCDComponent1.ReadByte()
                ' A -1 means a data byte did not arrive. The method stops without purging and
                ' without touching RxAPI1 or Rx1.
                If NewByte = -1 Then
                    Return
                End If
                RxCommand.Add(NewByte)
                ValueSum += NewByte
                returnString += GetShowString(NewByte)
            Next

            CheckByte = NCDComponent1.ReadByte()

            ' Or evaluates both sides, which is harmless here. A missing or mismatched checksum
            ' purges and discards the whole reply, so no partial frame is displayed.
            If CheckByte = -1 Or CheckByte <> (ValueSum Mod 256) Then
                NCDComponent1.Purge()
                Return
            End If

            returnString += GetShowString(CheckByte)
        End If

        ' Display Raw Returned Hex
        RxAPI1.Text = returnString

        'Display the Decoded Return
        For i = 0 To Bytes - 1 Step 1
            ' RxCommand holds exactly Bytes items here, because every path that would leave it
            ' short has already returned.
            Rx1.Text += RxCommand.Item(i).ToString + " "
        Next

    End Sub

    ''' <summary>
    ''' Formats one byte for the raw display as decimal plus a trailing space, so 170 becomes "170 "
    ''' and successive calls build a space-separated list.
    ''' </summary>
    Private Shared Function GetShowString(ByVal num As Integer) As String
        Return num.ToString + " "
    End Function

    ''' <summary>
    ''' Also fires when code sets CommandBytes.Value, as the preset buttons do. So each preset hides
    ''' the results, updates TextBox1 and sets the visible boxes before Encode shows the results
    ''' again.
    ''' </summary>
    Private Sub CommandBytes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommandBytes.ValueChanged
        GroupBox1.Visible = False
        GroupBox3.Visible = False
        GroupBox4.Visible = False
        TextBox1.Text = CommandBytes.Value.ToString
        RedrawInterface()
    End Sub

    ''' <summary>
    ''' Every Tx box handler does only this, so any edit revalidates all 24 boxes, not just the
    ''' edited one.
    ''' </summary>
    Private Sub Tx1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx1.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx2.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx3.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx4.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx5.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx6.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx7.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx8.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx9.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx10.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx11.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx12.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx13.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx14.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx15.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx16.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx17.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx18.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx19.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx20.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx21.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx22.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx23.TextChanged
        CheckEntries()
    End Sub

    Private Sub Tx24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx24.TextChanged
        CheckEntries()
    End Sub

    ''' <summary>
    ''' Marks red each box whose text is not a whole number from 0 to 255, and disables APIEncode
    ''' while any box is red. All 24 boxes are checked, visible or not, so a hidden box with bad
    ''' text still blocks the button.
    ''' </summary>
    Sub CheckEntries()
        If Ready = False Then
            Return
        End If
        Dim placeHolder As Integer
        ' APIEncode is enabled first and then switched off by any failing box, so its final state
        ' reflects the whole set of boxes at once.
        APIEncode.Enabled = True
        For i As Integer = 1 To 24 Step 1
            Try
                ' Int rounds numeric text down, so a fractional entry is judged by its floor. Text
                ' that cannot be converted, such as an empty box, throws.
                placeHolder = Int(TxBytes.Item(i).Text)
            Catch
                ' 256 lies just outside the byte range, so unconvertible text is flagged by the
                ' same range test as out-of-range numbers.
                placeHolder = 256
            End Try
            If placeHolder < 0 Or placeHolder > 255 Then
                TxBytes.Item(i).BackColor = Color.Red
                APIEncode.Enabled = False
            Else
                TxBytes.Item(i).BackColor = Color.White
            End If
        Next
    End Sub

    ''' <summary>
    ''' Presets follow one pattern: clear the outputs, set the byte count, fill the boxes and
    ''' encode. They call Encode directly, so they send even while APIEncode is disabled by some
    ''' other box. Here the count is 3 and the bytes are 254, 108, 1.
    ''' </summary>
    Private Sub R1On_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R1On.Click
        ClearEntries()
        ' Setting the count raises ValueChanged, which hides the results and shows exactly Tx1 to
        ' Tx3 before the texts are written.
        CommandBytes.Value = 3
        ' Each text assignment raises TextChanged, so CheckEntries recolors the boxes as the
        ' preset fills them.
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "108"
        TxBytes.Item(3).Text = "1"
        Encode()
    End Sub

    ''' <summary>
    ''' Same three-byte pattern as the other relay presets, differing only in the second byte.
    ''' </summary>
    Private Sub R1Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R1Off.Click
        ClearEntries()
        CommandBytes.Value = 3
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "100"
        TxBytes.Item(3).Text = "1"
        Encode()
    End Sub

    Private Sub R2On_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R2On.Click
        ClearEntries()
        CommandBytes.Value = 3
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "109"
        TxBytes.Item(3).Text = "1"
        Encode()
    End Sub

    Private Sub R2Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R2Off.Click
        ClearEntries()
        CommandBytes.Value = 3
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "101"
        TxBytes.Item(3).Text = "1"
        Encode()
    End Sub

    Private Sub R3On_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R3On.Click
        ClearEntries()
        CommandBytes.Value = 3
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "110"
        TxBytes.Item(3).Text = "1"
        Encode()
    End Sub

    Private Sub R3Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R3Off.Click
        ClearEntries()
        CommandBytes.Value = 3
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "102"
        TxBytes.Item(3).Text = "1"
        Encode()
    End Sub

    Private Sub R4On_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R4On.Click
        ClearEntries()
        CommandBytes.Value = 3
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "111"
        TxBytes.Item(3).Text = "1"
        Encode()
    End Sub

    Private Sub R4Off_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles R4Off.Click
        ClearEntries()
        CommandBytes.Value = 3
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "103"
        TxBytes.Item(3).Text = "1"
        Encode()
    End Sub

    ''' <summary>
    ''' Two-byte preset. With the count at 2, only Tx1 and Tx2 are sent, while Tx3 onward keep any
    ''' old text but stay hidden.
    ''' </summary>
    Private Sub AD8x8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AD8x8.Click
        ClearEntries()
        CommandBytes.Value = 2
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "166"
        Encode()
    End Sub

    Private Sub AD10x8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AD10x8.Click
        ClearEntries()
        CommandBytes.Value = 2
        TxBytes.Item(1).Text = "254"
        TxBytes.Item(2).Text = "167"
        Encode()
    End Sub

    ''' <summary>
    ''' Resets only the output side. The Tx boxes and CommandBytes are left for the caller to set.
    ''' </summary>
    Sub ClearEntries()
        GroupBox1.Visible = False
        GroupBox3.Visible = False
        GroupBox4.Visible = False
        TxAPI1.Text = ""
        RxAPI1.Text = ""
        Rx1.Text = ""
    End Sub

    ''' <summary>
    ''' Hands the address to Process.Start. Any failure to start it is caught and ignored, so the
    ''' click simply has no effect.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the quick start guide through LinkTo, so a failure to open it is silently ignored.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/API_Codec_Quick_Start_Guide.pdf")
    End Sub
End Class
