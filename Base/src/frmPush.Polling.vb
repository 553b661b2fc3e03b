Imports ConfigurationUtility.NCDLib

Partial Public Class frmPush
    Inherits System.Windows.Forms.Form

    ' Refreshes the sensor values, polls relay banks 1 to 4 and rebuilds the packet sample (as frmSensorNode).
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The two-byte command 233, 100 is always sent with API mode forced on, unlike the relay
        ' reads below that follow UsingAPI; its reply is read next as a 32-byte block.
        Dim Bank(1) As Byte
        Bank(0) = 233
        Bank(1) = 100
        WriteBytesAPI(NCDComponent1, True, Bank)

        Dim B() As Byte
        Dim iCount As Integer
        Dim rSensor As Integer
        Dim lSensor As Integer
        Dim iSensor As Integer

        ' A 32-byte reply holds 16 values of two bytes each, one per SensorSummary box; if the
        ' read returns Nothing the whole tick is skipped and neither the boxes nor the packet
        ' sample change.
        B = ReadBytesAPI(NCDComponent1, True, 32)
        If IsNothing(B) = False Then
            iCount = 0
            For i = 0 To 31 Step 2
                rSensor = B(i)
                lSensor = B(i + 1)
                ' The even-offset byte is passed as the first argument of ConvertWord and the
                ' odd-offset byte as the second.
                iSensor = ConvertWord(rSensor, lSensor)
                ' The comparison is on the box text, so a changed reading is written and marked
                ' yellow for one tick, then turns white on the next tick if it stays the same.
                If iSensor.ToString <> (SensorSummary(iCount).text) Then
                    SensorSummary(iCount).BackColor = System.Drawing.Color.Yellow
                    SensorSummary(iCount).text = iSensor.ToString
                Else
                    SensorSummary(iCount).BackColor = System.Drawing.Color.White
                End If
                iCount += 1
            Next

            ' Each bank read sends 254, 124, bank number, 1 and expects one byte; a -1 reply ends
            ' the tick, leaving the sensor boxes already updated but the packet sample unchanged.
            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, 1, 1})
            Dim B1 As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
            If B1 = -1 Then Exit Sub

            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, 2, 1})
            Dim B2 As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
            If B2 = -1 Then Exit Sub

            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, 3, 1})
            Dim B3 As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
            If B3 = -1 Then Exit Sub

            WriteBytesAPI(NCDComponent1, UsingAPI, {254, 124, 4, 1})
            Dim B4 As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
            If B4 = -1 Then Exit Sub

            ' ByteCounter starts at 1 and is stepped past the three fixed lines, so the first
            ' optional line is labelled Byte 4.
            Dim ByteCounter As Integer = 1
            Dim PacketByteSum As Integer = 0
            Dim DataSet As Integer = 0
            Dim DataLength As Integer = 0

            Dim MyText As New System.Text.StringBuilder

            ' These bits and lengths match StorePushSettings; for example header plus relay status
            ' gives DataSet 1 + 32 = 33 and DataLength 4 + 4 = 8.
            If IncludeHeader.Checked = True Then DataSet = DataSet + 1 : DataLength = DataLength + 4
            If IncludeSensor1.Checked = True Then DataSet = DataSet + 2 : DataLength = DataLength + 4
            If IncludeSensor2.Checked = True Then DataSet = DataSet + 4 : DataLength = DataLength + 4
            If IncludeSensor3.Checked = True Then DataSet = DataSet + 8 : DataLength = DataLength + 8
            If IncludeSensor4.Checked = True Then DataSet = DataSet + 16 : DataLength = DataLength + 16
            If IncludeRelayStatus.Checked = True Then DataSet = DataSet + 32 : DataLength = DataLength + 4
            Label5.Text = "Data Set = " + DataSet.ToString

            ' With no box checked the sample shows the disabled text and PacketSize keeps its
            ' previous value.
            If DataSet = 0 Then
                PacketSample.Text = "Push Notifications Disabled."
                Exit Sub
            End If

            MyText.AppendLine("Byte 1        180   Packet Header Byte")
            ByteCounter += 1
            PacketByteSum += 180

            MyText.AppendLine("Byte 2        " + Eq(DataSet) + "   Data Set (Changes Depending on Data Included in Packet)")
            ByteCounter += 1
            PacketByteSum += DataSet

            MyText.AppendLine("Byte 3        " + Eq(DataLength) + "   Number of Data Bytes to Expect (Not Including Checksum)")
            ByteCounter += 1
            PacketByteSum += DataLength
            ' PacketSize is shared with StorePushSettings, which computes it from the same
            ' checkboxes.
            PacketSize = DataLength

            ' Sensor selections add to DataSet and DataLength but get no lines and no share of the
            ' sum here; only header and relay bytes are listed.
            If IncludeHeader.Checked = True Then
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(PubMem1.Value) + "   Custom Header Byte 1")
                ByteCounter += 1
                ' Each line shows the control's Value, while the sum adds Val of its text.
                PacketByteSum += Val(PubMem1.Text)
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(PubMem2.Value) + "   Custom Header Byte 2")
                ByteCounter += 1
                PacketByteSum += Val(PubMem2.Text)
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(PubMem3.Value) + "   Custom Header Byte 3")
                ByteCounter += 1
                PacketByteSum += Val(PubMem3.Text)
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(PubMem4.Value) + "   Custom Header Byte 4")
                ByteCounter += 1
                PacketByteSum += Val(PubMem4.Text)
            End If

            If IncludeRelayStatus.Checked = True Then
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(B1) + "   Actual State of Relay Bank 1")
                ByteCounter += 1
                PacketByteSum += B1
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(B2) + "   Actual State of Relay Bank 2")
                ByteCounter += 1
                PacketByteSum += B2
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(B3) + "   Actual State of Relay Bank 3")
                ByteCounter += 1
                PacketByteSum += B3
                MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq(B4) + "   Actual State of Relay Bank 4")
                ByteCounter += 1
                PacketByteSum += B4
            End If

            ' For example, DataSet 33, DataLength 8, header bytes 10, 20, 30, 40 and relay bytes 0
            ' give 180 + 33 + 8 + 100 = 321, and 321 And &HFF = 65.
            MyText.AppendLine("Byte " + Eq(ByteCounter) + "    " + Eq((PacketByteSum) And &HFF) + "   Checksum (8-Bit Sum of All Byte Values Listed Above)")
            PacketSample.Text = MyText.ToString
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' UserState is indexed as a pair: element 0 picks the SensorSummary box and element 1 is
        ' the value written into it.
        SensorSummary(e.UserState(0)).text = e.UserState(1).ToString
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
    End Sub

End Class
