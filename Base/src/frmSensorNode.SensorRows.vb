Partial Class frmSensorNode

    ' The 16 rows that Load, LoadMap and Timer1 use (the designer holds none), in the column left of
    ' PacketSample: where each sensor is read (local or a remote device), its data source and its
    ' live value.
    Private Sub AddRows()
        Dim X As Integer = GroupBox4.Right + 6
        Dim W As Integer = (PacketSample.Left - X - 10) \ 3
        For i As Integer = 1 To 16
            Dim Y As Integer = PacketSample.Top + (PacketSample.Height \ 16) * (i - 1)
            Dim LR As New ComboBox With {.Name = "LocalRemote" & i, .Tag = i.ToString, .DropDownStyle = ComboBoxStyle.DropDownList, .DropDownWidth = 162, .Location = New Point(X, Y), .Width = W}
            Dim DS As New ComboBox With {.Name = "DS" & i, .Tag = i.ToString, .DropDownStyle = ComboBoxStyle.DropDownList, .DropDownWidth = 450, .Location = New Point(X + W + 2, Y), .Width = W}
            Dim Sensor As New TextBox With {.Name = "Sensor" & i, .ReadOnly = True, .Location = New Point(X + 2 * W + 4, Y), .Width = W}
            AddHandler LR.SelectedIndexChanged, AddressOf LocalRemote
            GroupBox1.Controls.AddRange({LR, DS, Sensor})
            LocalRemoteArray.Add(LR) : DataSources.Add(DS) : SensorSummary.Add(Sensor)
        Next
    End Sub

End Class
