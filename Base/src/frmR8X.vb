' A Windows Forms panel that drives an eight-relay board through NCDComponent1, closing itself on
' load unless that component exists and is open. Load collects the designer's relay buttons and
' labels into arrays indexed 0 to 7, turns report mode on and reads every relay. Each command
' handler sends its command through the R8xPro, ProXR or E3C members and then re-reads the relays
' with UpdateOneRelayStatus or UpdateAllRelayStatus, so what the screen shows comes from the board
' and not from what was sent. Read failures are caught and shown as "Read Time Out" in lbError.
Imports NCD


Public Class frmR8X

    Private Sub NCD1_OnReadData(sender As Object, e As NCD.ReadDataEventArgs) Handles NCDComponent1.OnReadData

    End Sub

    ''' <summary>
    ''' Index i holds the toggle button for relay i. Click handlers find the index from the button's
    ''' Tag, so each Tag must match its button's position here.
    ''' </summary>
    Private btnTurnRelayCollection() As Button
    Private btnReadStatusCollection() As Button
    Private lableRelayStatusCollection() As Label

    Private Sub frmR8X_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '----------------------------------------------------------------------------------
        ' If port is not open, close this form
        '----------------------------------------------------------------------------------
        If NCDComponent1 Is Nothing Then
            Me.Close()
            Exit Sub
        Else
            If Not NCDComponent1.IsOpen Then
                Me.Close()
                Exit Sub
            End If
        End If

        ' The arrays have nine slots, but only indices 0 to 7 are filled. The same index selects
        ' the button, the read button and the status label of one relay.
        btnTurnRelayCollection = New Button(8) {}
        btnTurnRelayCollection(0) = btnTurnR1
        btnTurnRelayCollection(1) = btnTurnR2
        btnTurnRelayCollection(2) = btnTurnR3
        btnTurnRelayCollection(3) = btnTurnR4
        btnTurnRelayCollection(4) = btnTurnR5
        btnTurnRelayCollection(5) = btnTurnR6
        btnTurnRelayCollection(6) = btnTurnR7
        btnTurnRelayCollection(7) = btnTurnR8

        btnReadStatusCollection = New Button(8) {}
        btnReadStatusCollection(0) = btnReadR1
        btnReadStatusCollection(1) = btnReadR2
        btnReadStatusCollection(2) = btnReadR3
        btnReadStatusCollection(3) = btnReadR4
        btnReadStatusCollection(4) = btnReadR5
        btnReadStatusCollection(5) = btnReadR6
        btnReadStatusCollection(6) = btnReadR7
        btnReadStatusCollection(7) = btnReadR8

        lableRelayStatusCollection = New Label(8) {}
        lableRelayStatusCollection(0) = lbRelayStatus1
        lableRelayStatusCollection(1) = lbRelayStatus2
        lableRelayStatusCollection(2) = lbRelayStatus3
        lableRelayStatusCollection(3) = lbRelayStatus4
        lableRelayStatusCollection(4) = lbRelayStatus5
        lableRelayStatusCollection(5) = lbRelayStatus6
        lableRelayStatusCollection(6) = lbRelayStatus7
        lableRelayStatusCollection(7) = lbRelayStatus8

        '----------------------------------------------------------------------------------
        ' Turn on Report Mode.
        '----------------------------------------------------------------------------------
        NCDComponent1.ProXR.TurnOnReportMode()
        UpdateAllRelayStatus()

    End Sub
    Private Sub UpdateOneRelayStatus(relay As Integer)
        Dim b As Boolean
        Try
            ' Any nonzero status byte counts as ON.
            b = (NCDComponent1.R8xPro.GetStatus(CType(relay, Byte)) <> 0)
            If b Then
                ' The toggle button shows the action its next click will take, so it reads the
                ' opposite of the label. btnTurnR1_Click relies on this text to choose between
                ' TurnOffRelay and TurnOnRelay.
                btnTurnRelayCollection(relay).Text = "OFF"
                lableRelayStatusCollection(relay).Text = "ON"
            Else
                btnTurnRelayCollection(relay).Text = "ON"
                lableRelayStatusCollection(relay).Text = "OFF"
            End If
            ' A successful read clears any earlier timeout message.
            lbError.Text = ""
        Catch ex As Exception
            lbError.Text = "Read Time Out"
        End Try
    End Sub
    Private Sub UpdateAllRelayStatus()
        Dim b As Boolean
        Dim regResult As Byte
        Dim i As Integer
        Try
            ' One read returns all eight states packed in a single byte. Relay i takes the bit
            ' that GetBitBoolValue returns for position i.
            regResult = NCDComponent1.R8xPro.GetStatusOfAllRelays()

            For i = 0 To 7
                b = NCD.Math.GetBitBoolValue(regResult, CType(i, Byte))
                If b Then
                    btnTurnRelayCollection(i).Text = "OFF"
                    lableRelayStatusCollection(i).Text = "ON"
                Else
                    btnTurnRelayCollection(i).Text = "ON"
                    lableRelayStatusCollection(i).Text = "OFF"
                End If
            Next
            lbError.Text = ""
        Catch ex As Exception
            lbError.Text = "Read Time Out"
        End Try
    End Sub

    Private Sub btnTurnR1_Click(sender As Object, e As EventArgs) Handles _
       btnTurnR1.Click, _
       btnTurnR2.Click, _
       btnTurnR3.Click, _
       btnTurnR4.Click, _
       btnTurnR5.Click, _
       btnTurnR6.Click, _
       btnTurnR7.Click, _
       btnTurnR8.Click

        Dim pButton As Button
        Dim relay As Byte
        pButton = CType(sender, Button)
        ' Tag is an Object converted to Byte. A numeric Tag or a string Tag such as "3" both work,
        ' and a button with no Tag converts to 0, which is relay 0.
        relay = CType(pButton.Tag, Byte)

        ' The command depends only on the current caption. Any text other than "ON" or "OFF" sends
        ' nothing, but the relay is still re-read.
        If (pButton.Text = "OFF") Then
            NCDComponent1.R8xPro.TurnOffRelay(relay)
        ElseIf (pButton.Text = "ON") Then
            NCDComponent1.R8xPro.TurnOnRelay(relay)
        End If

        ' Re-reading flips the caption, so the next click on the same button sends the opposite
        ' command.
        UpdateOneRelayStatus(relay)
    End Sub
    Private Sub btnReadR1_Click(sender As Object, e As EventArgs) Handles _
       btnReadR1.Click, _
       btnReadR2.Click, _
       btnReadR3.Click, _
       btnReadR4.Click, _
       btnReadR5.Click, _
       btnReadR6.Click, _
       btnReadR7.Click, _
       btnReadR8.Click

        Dim pButton As Button
        Dim relay As Byte

        pButton = CType(sender, Button)
        relay = CType(pButton.Tag, Byte)

        UpdateOneRelayStatus(relay)
    End Sub

    Private Sub btnReadAll_Click(sender As Object, e As EventArgs) Handles btnReadAll.Click
        UpdateAllRelayStatus()
    End Sub
    Private Sub btnReportMode_Click(sender As Object, e As EventArgs) Handles btnReportMode.Click
        ' Report mode is never read back from the board. The caption only records the last command
        ' this button sent.
        If (btnReportMode.Text = "OFF") Then
            NCDComponent1.ProXR.TurnOnReportMode()
            btnReportMode.Text = "ON"
        Else
            NCDComponent1.ProXR.TurnOffReportMode()
            btnReportMode.Text = "OFF"
        End If
    End Sub

    Private Sub btnTurnAllRelaysOff_Click(sender As Object, e As EventArgs) Handles btnTurnAllRelaysOff.Click
        ' Each bulk command is followed by a full re-read, so all eight labels and captions match
        ' the board afterward.
        NCDComponent1.R8xPro.TurnOffAllRelays()
        UpdateAllRelayStatus()
    End Sub

    Private Sub btnTurnAllRelaysOn_Click(sender As Object, e As EventArgs) Handles btnTurnAllRelaysOn.Click
        NCDComponent1.R8xPro.TurnOnAllRelays()
        UpdateAllRelayStatus()
    End Sub

    Private Sub btnInvertAllRelays_Click(sender As Object, e As EventArgs) Handles btnInvertAllRelays.Click
        NCDComponent1.R8xPro.InvertAllRelays()
        UpdateAllRelayStatus()
    End Sub

    Private Sub btnReverseAllRelays_Click(sender As Object, e As EventArgs) Handles btnReverseAllRelays.Click
        NCDComponent1.R8xPro.ReverseAllRelays()
        UpdateAllRelayStatus()
    End Sub

    Private Sub btnTest2WaysCommunication_Click(sender As Object, e As EventArgs) Handles btnTest2WaysCommunication.Click
        Try
            ' Whatever Test2Ways returns is placed directly in the label. A timeout leaves the
            ' label's previous text unchanged.
            lbTest2WaysCommunication.Text = NCDComponent1.R8xPro.Test2Ways()
            lbError.Text = ""
        Catch ex As Exception
            lbError.Text = "Read Time Out"
        End Try
    End Sub
    Private Sub HScrollBarSetStatus_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarSetStatus.Scroll
        Dim value As Byte
        ' CByte raises OverflowException for values outside 0 to 255. Nothing here catches it, so
        ' the scroll bar's range must stay inside a byte.
        value = CByte(HScrollBarSetStatus.Value)
        lbScrollSetStatus.Text = value.ToString
        ' The slider value is sent as the whole relay pattern at once. The following full read
        ' splits it back into the eight per-relay labels.
        NCDComponent1.R8xPro.SetRelayStatus(value)
        UpdateAllRelayStatus()
    End Sub

    Private Sub btnRelayAndCommunicationTest_Click(sender As Object, e As EventArgs) Handles btnRelayAndCommunicationTest.Click

    End Sub

    Private Sub btnClearToFactoryDefaultSetting_Click(sender As Object, e As EventArgs) Handles btnClearToFactoryDefaultSetting.Click
        ' The board is reset in a fixed order. All relays are turned off first, so storing the
        ' power-up status saves the all-off pattern. Then the emulation and E3C device numbers are
        ' set to 0, with a 100 ms pause after each of the first three commands.
        NCDComponent1.R8xPro.TurnOffAllRelays()
        System.Threading.Thread.Sleep(100)
        NCDComponent1.R8xPro.StorePowerUpSatus()
        System.Threading.Thread.Sleep(100)
        NCDComponent1.R8xPro.ProgramEmulationDeviceNumber(0)
        System.Threading.Thread.Sleep(100)
        NCDComponent1.E3C.ProgramDeviceNumber(0)
        UpdateAllRelayStatus()
        ' Setting Value from code does not raise Scroll, so the number labels are refreshed
        ' here by hand.
        HScrollBarEmulationDeviceNumber.Value = 0
        HScrollBarE3CDeviceNumber.Value = 0
        lbEmulationDeviceNumber.Text = HScrollBarEmulationDeviceNumber.Value.ToString()
        lbE3CDeviceNumber.Text = HScrollBarE3CDeviceNumber.Value.ToString()
    End Sub

    Private Sub btnReadDeviceIdentificationData_Click(sender As Object, e As EventArgs) Handles btnReadDeviceIdentificationData.Click

    End Sub

    Private Sub HScrollBarEmulationDeviceNumber_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarEmulationDeviceNumber.Scroll
        lbEmulationDeviceNumber.Text = HScrollBarEmulationDeviceNumber.Value.ToString()
    End Sub

    Private Sub btnProgramEmulationDeviceNumber_Click(sender As Object, e As EventArgs) Handles btnProgramEmulationDeviceNumber.Click
        ' The slider value is sent as-is and is not read back. The same byte range limit as the
        ' set-status slider applies.
        NCDComponent1.R8xPro.ProgramEmulationDeviceNumber(CByte(HScrollBarEmulationDeviceNumber.Value))
    End Sub

    Private Sub HScrollBarMemoryBank_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarMemoryBank.Scroll
        ' An Integer is assigned to Text here, which relies on implicit conversion.
        lbMemoryBank.Text = HScrollBarMemoryBank.Value
    End Sub

    Private Sub btnStoreCurrentPattern_Click(sender As Object, e As EventArgs) Handles btnStoreCurrentPattern.Click
        ' Saves the relay pattern currently on the board into the bank chosen by the slider.
        NCDComponent1.R8xPro.StoreRelayPatternInMemoryBank(CByte(HScrollBarMemoryBank.Value))
    End Sub

    Private Sub btnGetCurrentPattern_Click(sender As Object, e As EventArgs) Handles btnGetCurrentPattern.Click
        Try
            Dim temp As Byte
            ' The recalled pattern only moves HScrollBarSetStatus. Setting Value from code does
            ' not raise Scroll, so the pattern is not applied to the relays and lbScrollSetStatus
            ' is not refreshed. A value above the slider's Maximum throws inside this Try and is
            ' reported as a timeout.
            temp = CByte(NCDComponent1.R8xPro.RecallRelayPatternFromMemoryBank(CByte(HScrollBarMemoryBank.Value)))
            HScrollBarSetStatus.Value = CInt(temp)
            lbError.Text = ""

        Catch ex As Exception
            lbError.Text = "Read Time Out"
        End Try
    End Sub

    Private Sub btnStorePowerUpDefault_Click(sender As Object, e As EventArgs) Handles btnStorePowerUpDefault.Click
        NCDComponent1.R8xPro.StorePowerUpSatus()
    End Sub

    Private Sub btnGetPowerUpDefault_Click(sender As Object, e As EventArgs) Handles btnGetPowerUpDefault.Click
        Dim temp As Byte
        Try
            ' Shows the stored power-up pattern as a plain number, not as eight separate relay
            ' states.
            temp = NCDComponent1.R8xPro.ReadPowerUpDefaultStatus()
            lbPowerUp.Text = temp.ToString
            lbError.Text = ""
        Catch ex As Exception
            lbError.Text = "Read Time Out"
        End Try
    End Sub

    Private Sub HScrollBarE3CDeviceNumber_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBarE3CDeviceNumber.Scroll
        lbE3CDeviceNumber.Text = HScrollBarE3CDeviceNumber.Value.ToString()
    End Sub

    Private Sub btnProgramE3CNumber_Click(sender As Object, e As EventArgs) Handles btnProgramE3CNumber.Click
        ' Writes the E3C device number chosen on the slider.
        NCDComponent1.E3C.ProgramDeviceNumber(CByte(HScrollBarE3CDeviceNumber.Value))
    End Sub

    Private Sub btnReadE3CNumber_Click(sender As Object, e As EventArgs) Handles btnReadE3CNumber.Click
        Try
            Dim temp As Byte
            ' Unlike the other reads, the error text is cleared before the read, so a failure
            ' overwrites it again in the Catch.
            lbError.Text = ""
            temp = CByte(NCDComponent1.E3C.RecallDeviceNumber())
            ' Setting Value from code raises no Scroll event, so the next line updates the label
            ' itself.
            HScrollBarE3CDeviceNumber.Value = CInt(temp)
            lbE3CDeviceNumber.Text = HScrollBarE3CDeviceNumber.Value.ToString()
        Catch ex As Exception
            lbError.Text = "Read Time Out"
        End Try

    End Sub
End Class
