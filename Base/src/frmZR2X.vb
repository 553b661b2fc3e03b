' A Windows form that drives a device through an NCDComponent the caller assigns before showing
' it. Buttons and scroll bars send relay on/off, combined relay state, power-up state and
' device-number commands. Read buttons show the device's answers in labels. Load closes the form
' unless the component is set and open, and every handler relies on that check. Most handlers
' clear lbError first, and only the read handlers catch exceptions, writing a timeout or failure
' message there.
Imports NCD
Public Class frmZR2X
    ''' <summary>
    ''' Public so the opening code can hand over a component that is already connected; it must be
    ''' assigned before Show, because Load checks it.
    ''' </summary>
    Public NCDComponent1 As NCDComponent

    Private Sub frmZR2X_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Closing on a missing or closed component keeps the handlers below from calling into a
        ' null or unopened connection.
        If Me.NCDComponent1 Is Nothing Then
            Me.Close()
            Return
        End If
        If Me.NCDComponent1.IsOpen = False Then
            Me.Close()
            Return
        End If

    End Sub

    Private Sub btnTurnOffRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnOffRelay1.Click
        lbError.Text = ""
        ' Relay indexes are zero-based, so the "Relay1" buttons pass 0 and the "Relay2" buttons
        ' pass 1.
        NCDComponent1.ZR2x.TurnOffRelay(0)
    End Sub

    Private Sub btnTurnOnRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnOnRelay1.Click
        lbError.Text = ""
        NCDComponent1.ZR2x.TurnOnRelay(0)
    End Sub

    Private Sub btnTurnOffRelay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnOffRelay2.Click
        lbError.Text = ""
        NCDComponent1.ZR2x.TurnOffRelay(1)
    End Sub

    Private Sub btnTurnOnRelay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnOnRelay2.Click
        lbError.Text = ""
        NCDComponent1.ZR2x.TurnOnRelay(1)
    End Sub

    Private Sub btnGetStatusRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetStatusRelay1.Click
        Try
            lbError.Text = ""
            ' Any status other than TurnOff is shown as "ON", so every non-off value falls into
            ' the else branch.
            If Me.NCDComponent1.R2x.GetStatus(0) = NCD.RelayStatus.TurnOff Then
                lbRelayStatus1.Text = "OFF"
            Else
                lbRelayStatus1.Text = "ON"
            End If
        Catch ex As Exception
            lbError.Text = "Read Time Out"
        End Try
    End Sub

    Private Sub btnGetStatusRelay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetStatusRelay2.Click
        Try
            lbError.Text = ""
            If Me.NCDComponent1.R2x.GetStatus(1) = NCD.RelayStatus.TurnOff Then
                lbRelayStatus2.Text = "OFF"
            Else
                lbRelayStatus2.Text = "ON"
            End If
        Catch ex As Exception
            lbError.Text = "Read Timeout"
        End Try
    End Sub

    Private Sub HScrollBarE3CNo_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarE3CNo.Scroll
        ' Only updates the label; the number is not sent until the program button is pressed.
        lbE3CNo.Text = HScrollBarE3CNo.Value.ToString()
    End Sub

    Private Sub btnProgramDevcieNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramDevcieNo.Click
        lbError.Text = ""
        ' CByte throws OverflowException if the scroll bar value lies outside 0 to 255.
        NCDComponent1.E3C.ProgramDeviceNumber(CByte(HScrollBarE3CNo.Value))
    End Sub

    Private Sub btnGetDeviceNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDeviceNumber.Click
        Try
            lbError.Text = ""
            ' Setting Value outside the scroll bar's Minimum..Maximum throws
            ' ArgumentOutOfRangeException, which lands in the catch and shows "???".
            HScrollBarE3CNo.Value = NCDComponent1.E3C.RecallDeviceNumber()
            lbE3CNo.Text = HScrollBarE3CNo.Value.ToString()
            lbError.Text = ""
        Catch ex As Exception
            lbE3CNo.Text = "???"
            lbError.Text = "Fail to Read Data"
        End Try
    End Sub

    Private Sub HScrollBarE3CDevice_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarE3CDevice.Scroll
        lbError.Text = ""
        Dim E3CDeviceNum As Byte
        ' The implicit narrowing to Byte throws if Value exceeds 255. Scroll fires repeatedly
        ' while dragging, so a command goes out at each step, not only at the final position.
        E3CDeviceNum = HScrollBarE3CDevice.Value
        lbE3CDevice.Text = E3CDeviceNum.ToString()
        NCDComponent1.E3C.EnableSpecificDevice(E3CDeviceNum)
    End Sub

    Private Sub HScrollBarRelayStatus_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarRelayStatus.Scroll
        lbError.Text = ""
        Dim RelayStat As Byte
        RelayStat = HScrollBarRelayStatus.Value
        ' The single byte is sent as the combined state of both relays; the label is updated only
        ' after the call returns without throwing.
        NCDComponent1.R2x.SetStatusOfBothRelays(RelayStat)
        lbBothRelayStatus.Text = RelayStat.ToString()
    End Sub

    Private Sub btnGetBothStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetBothStatus.Click
        Try
            lbError.Text = ""
            Dim RelayStatus As Integer
            RelayStatus = NCDComponent1.R2x.GetStatusOfBothRelays()
            ' Setting Value in code does not raise Scroll, so showing the read-back state does not
            ' send it to the device again.
            HScrollBarRelayStatus.Value = RelayStatus
            lbBothRelayStatus.Text = RelayStatus.ToString()
        Catch ex As Exception
            lbError.Text = "Read Timeout"
        End Try
    End Sub

    Private Sub btnSetPowerUpStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPowerUpStatus.Click
        ' Unlike the other handlers, this one leaves lbError unchanged.
        NCDComponent1.R2x.StorePowerUpSatus()
    End Sub

    Private Sub btnGetPowerUpStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPowerUpStatus.Click
        Try
            lbError.Text = ""
            Dim PowerUpDefaultStatus As Integer
            PowerUpDefaultStatus = NCDComponent1.R2x.ReadPowerUpDefaultStatus()
            lbPowerUpStatus.Text = PowerUpDefaultStatus.ToString()
        Catch ex As Exception
            lbError.Text = "Read Timeout"
        End Try
    End Sub
End Class
