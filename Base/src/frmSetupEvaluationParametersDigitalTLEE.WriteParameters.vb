' Pushes the evaluator settings chosen on this form into the controller's memory and then asks the
' controller to reload them. WriteDrops collects combo-box indices and match values for one
' evaluator into three blocks. The first block holds twelve bytes stored through
' StoreExtendedEEPROMonCPU. The other two each hold sixteen bytes sent through WriteBytesAPI with
' a trailing checksum. The match-value handlers refresh a binary display, then call WriteDrops for
' the current Evaluator followed by ReloadLimits, so new data reaches the device before the reload
' request.
Imports ConfigurationUtility

Partial Public Class frmSetupEvaluationParametersDigitalTLEE
    Inherits System.Windows.Forms.Form

#Region "Drivers for Evaluators"

#Region "Setup Parameters"

    ''' <summary>
    ''' Index selects the evaluator, and the address of each of the three blocks is derived from it.
    ''' </summary>
    Public Sub WriteDrops(ByVal Index As Integer)
        ' While the form is loading, controls are being filled from stored data, so their change
        ' events must not write those values back.
        If FormLoading = True Then Exit Sub
        ' Timer1 is stopped here and restarted only at the end, so its tick cannot run between the
        ' three writes. Refresh repaints the form before the blocking device I/O begins.
        Timer1.Enabled = False
        Refresh()


        Dim Message(), Checksum, Address, x As Integer
        Dim DeviceBytes(16) As Integer

        DeviceBytes(0) = GEA1.SelectedIndex
        DeviceBytes(1) = GEA2.SelectedIndex
        DeviceBytes(2) = GEA3.SelectedIndex
        DeviceBytes(3) = GEA4.SelectedIndex

        DeviceBytes(4) = EventBG1_ON_B0.SelectedIndex
        DeviceBytes(5) = EventBG1_ON_B1.SelectedIndex
        DeviceBytes(6) = EventBG1_ON_B2.SelectedIndex
        DeviceBytes(7) = EventBG1_ON_B3.SelectedIndex
        DeviceBytes(8) = EventBG1_ON_B4.SelectedIndex
        DeviceBytes(9) = EventBG1_ON_B5.SelectedIndex
        DeviceBytes(10) = EventBG1_ON_B6.SelectedIndex
        DeviceBytes(11) = EventBG1_ON_B7.SelectedIndex

        ' SelectedIndex is -1 when nothing is chosen, and clamping it to 0 keeps every byte sent
        ' non-negative.
        For x = 0 To 11
            If DeviceBytes(x) < 0 Then DeviceBytes(x) = 0
        Next


        ' Evaluator blocks in this area are 32 apart, so Index 2 gives 315 + 64 = 379.
        Address = 315 + (32 * Index)
        NCDLib.StoreExtendedEEPROMonCPU(NCDComponent1, Address, DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4), DeviceBytes(5), DeviceBytes(6), DeviceBytes(7), DeviceBytes(8), DeviceBytes(9), DeviceBytes(10), DeviceBytes(11))


        ' The same array is reused, with each numeric match value paired with its GEB selection
        ' ahead of the eight OFF selections.
        DeviceBytes(0) = MatchValue1.Value
        DeviceBytes(1) = GEB1.SelectedIndex
        DeviceBytes(2) = MatchValue2.Value
        DeviceBytes(3) = GEB2.SelectedIndex
        DeviceBytes(4) = MatchValue3.Value
        DeviceBytes(5) = GEB3.SelectedIndex
        DeviceBytes(6) = MatchValue4.Value
        DeviceBytes(7) = GEB4.SelectedIndex
        DeviceBytes(8) = EventBG1_OFF_B0.SelectedIndex
        DeviceBytes(9) = EventBG1_OFF_B1.SelectedIndex
        DeviceBytes(10) = EventBG1_OFF_B2.SelectedIndex
        DeviceBytes(11) = EventBG1_OFF_B3.SelectedIndex
        DeviceBytes(12) = EventBG1_OFF_B4.SelectedIndex
        DeviceBytes(13) = EventBG1_OFF_B5.SelectedIndex
        DeviceBytes(14) = EventBG1_OFF_B6.SelectedIndex
        DeviceBytes(15) = EventBG1_OFF_B7.SelectedIndex

        For x = 0 To 15
            If DeviceBytes(x) < 0 Then DeviceBytes(x) = 0
        Next

        'Compute Checksum
        Checksum = 0
        ' The checksum is the plain sum of all sixteen data bytes.
        For x = 0 To 15
            Checksum = Checksum + DeviceBytes(x)
        Next
        ' Only the low eight bits of the sum are kept, so a total of 300 becomes 44.
        Checksum = (Checksum And 255)

        ' These addresses step by one per evaluator, not by 32, so Index 2 gives 2618. GetLSB and
        ' GetMSB split the address into the two bytes that precede the data.
        Address = 2616 + Index
        NCDLib.WriteBytesAPI(NCDComponent1, True, 0, 4, NCDLib.Math.GetLSB(Address), NCDLib.Math.GetMSB(Address), DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4), DeviceBytes(5), DeviceBytes(6), _
        DeviceBytes(7), DeviceBytes(8), DeviceBytes(9), DeviceBytes(10), DeviceBytes(11), DeviceBytes(12), DeviceBytes(13), _
        DeviceBytes(14), DeviceBytes(15), Checksum)


        ' The third block has the same layout and checksum, but holds the group-two ON and OFF
        ' selections at 2632 + Index.
        DeviceBytes(0) = EventBG2_ON_B0.SelectedIndex
        DeviceBytes(1) = EventBG2_ON_B1.SelectedIndex
        DeviceBytes(2) = EventBG2_ON_B2.SelectedIndex
        DeviceBytes(3) = EventBG2_ON_B3.SelectedIndex
        DeviceBytes(4) = EventBG2_ON_B4.SelectedIndex
        DeviceBytes(5) = EventBG2_ON_B5.SelectedIndex
        DeviceBytes(6) = EventBG2_ON_B6.SelectedIndex
        DeviceBytes(7) = EventBG2_ON_B7.SelectedIndex
        DeviceBytes(8) = EventBG2_OFF_B0.SelectedIndex
        DeviceBytes(9) = EventBG2_OFF_B1.SelectedIndex
        DeviceBytes(10) = EventBG2_OFF_B2.SelectedIndex
        DeviceBytes(11) = EventBG2_OFF_B3.SelectedIndex
        DeviceBytes(12) = EventBG2_OFF_B4.SelectedIndex
        DeviceBytes(13) = EventBG2_OFF_B5.SelectedIndex
        DeviceBytes(14) = EventBG2_OFF_B6.SelectedIndex
        DeviceBytes(15) = EventBG2_OFF_B7.SelectedIndex

        For x = 0 To 15
            If DeviceBytes(x) < 0 Then DeviceBytes(x) = 0
        Next

        'Compute Checksum
        Checksum = 0
        For x = 0 To 15
            Checksum = Checksum + DeviceBytes(x)
        Next
        Checksum = (Checksum And 255)

        Address = 2632 + Index
        NCDLib.WriteBytesAPI(NCDComponent1, True, 0, 4, NCDLib.Math.GetLSB(Address), NCDLib.Math.GetMSB(Address), DeviceBytes(0), DeviceBytes(1), DeviceBytes(2), DeviceBytes(3), DeviceBytes(4), DeviceBytes(5), DeviceBytes(6), _
        DeviceBytes(7), DeviceBytes(8), DeviceBytes(9), DeviceBytes(10), DeviceBytes(11), DeviceBytes(12), DeviceBytes(13), _
        DeviceBytes(14), DeviceBytes(15), Checksum)


        Timer1.Enabled = True
    End Sub

#End Region

    ''' <summary>
    ''' Sends the two-byte command up to four times and stops at the first reply other than -1. If
    ''' every attempt returns -1, the method returns without any signal to the caller.
    ''' </summary>
    Public Sub ReloadLimits()
        Dim x, Response As Integer

        For x = 1 To 4
            NCDLib.WriteBytesAPI(NCDComponent1, True, 233, 104)
            Response = NCDLib.ReadByteAPI(NCDComponent1, True)
            If Response <> -1 Then Exit Sub
        Next

    End Sub
    Private Sub EventA2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only MatchValue4 is handled here despite the generic name. The colon places both calls under
    ''' the If, so ReloadLimits runs only after WriteDrops has finished.
    ''' </summary>
    Private Sub MatchValue_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatchValue4.ValueChanged
        Bin4.Text = NCDLib.Math.DecToBinaryStringStandard(MatchValue4.Value)
        If FormLoading = False Then WriteDrops(Evaluator) : ReloadLimits()
    End Sub

    Private Sub MatchValue3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatchValue3.ValueChanged
        Bin3.Text = NCDLib.Math.DecToBinaryStringStandard(MatchValue3.Value)
        If FormLoading = False Then WriteDrops(Evaluator) : ReloadLimits()
    End Sub

    Private Sub MatchValue2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatchValue2.ValueChanged
        Bin2.Text = NCDLib.Math.DecToBinaryStringStandard(MatchValue2.Value)
        If FormLoading = False Then WriteDrops(Evaluator) : ReloadLimits()
    End Sub

    Private Sub MatchValue1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatchValue1.ValueChanged
        Bin1.Text = NCDLib.Math.DecToBinaryStringStandard(MatchValue1.Value)
        If FormLoading = False Then WriteDrops(Evaluator) : ReloadLimits()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Goes through LinkTo, so a failure to open the document is silent.
        LinkTo("http://assets.vendor.example/QSG/Fusion_Reactor_Quick_Start_Guide.pdf")

    End Sub
    ''' <summary>
    ''' Opens the address with the system's default handler. Any exception is caught and discarded,
    ''' so a failed launch leaves the form running.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
