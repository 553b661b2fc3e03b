Option Explicit On 
Option Strict On

''' <summary>
''' Windows form for operating a two-relay R2x device and its E3C device numbering through a shared
''' NCD.NCDComponent that the caller supplies.
''' </summary>
Public Class frmR2X

    ''' <summary>
    ''' The caller must assign this before the form loads. The handlers below use it without a
    ''' Nothing check because Load closes the form when it is missing or not open.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' Closing here means the controls are never used while the component is Nothing or its port is
    ''' closed.
    ''' </summary>
    Private Sub frmR2X_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If NCDComponent1 Is Nothing Then
            Me.Close()
            Exit Sub
        End If

        If NCDComponent1.IsOpen = False Then
            Me.Close()
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' The button numbered 1 maps to relay index 0 and button 2 to index 1. The same zero-based
    ''' mapping holds for all the relay handlers.
    ''' </summary>
    Private Sub btnTurnOffRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnOffRelay1.Click
        lbError.Text = ""
        NCDComponent1.R2x.TurnOffRelay(0)
    End Sub

    Private Sub btnTurnOnRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnOnRelay1.Click
        lbError.Text = ""
        NCDComponent1.R2x.TurnOnRelay(0)
    End Sub

    Private Sub btnTurnOffRelay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnOffRelay2.Click
        lbError.Text = ""
        NCDComponent1.R2x.TurnOffRelay(1)
    End Sub

    Private Sub btnTurnOnRelay2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTurnOnRelay2.Click
        lbError.Text = ""
        NCDComponent1.R2x.TurnOnRelay(1)
    End Sub

    Private Sub btnGetStatusRelay1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetStatusRelay1.Click
        ' Any exception from the read, not only a timeout, ends up as the timeout message in
        ' lbError.
        Try
            Dim DevStatus As NCD.RelayStatus

            lbError.Text = ""
            DevStatus = NCDComponent1.R2x.GetStatus(0)
            ' Only RelayStatus.Off shows "OFF". Every other returned value is shown as "ON".
            If DevStatus = NCD.RelayStatus.Off Then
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
            Dim DevStatus As NCD.RelayStatus

            lbError.Text = ""
            DevStatus = NCDComponent1.R2x.GetStatus(1)
            If DevStatus = NCD.RelayStatus.Off Then
                lbRelayStatus2.Text = "OFF"
            Else
                lbRelayStatus2.Text = "ON"
            End If
        Catch ex As Exception
            lbError.Text = "Read Timeout"
        End Try

    End Sub

    ''' <summary>
    ''' This only updates the label. Nothing is sent to the device until the program button is
    ''' pressed.
    ''' </summary>
    Private Sub HScrollBarE3CNo_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarE3CNo.Scroll
        lbE3CNo.Text = HScrollBarE3CNo.Value.ToString

    End Sub

    Private Sub btnProgramDevcieNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProgramDevcieNo.Click
        lbError.Text = ""
        ' CByte throws if the scroll value lies outside 0 to 255, so the scrollbar range must stay
        ' within a byte.
        NCDComponent1.E3C.ProgramDeviceNumber(CByte(HScrollBarE3CNo.Value))
    End Sub

    Private Sub btnGetDeviceNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDeviceNumber.Click
        Try

            lbError.Text = ""
            ' Setting Value throws ArgumentOutOfRangeException when the recalled number falls
            ' outside the scrollbar's Minimum to Maximum. The Catch then shows "???".
            HScrollBarE3CNo.Value = CInt(NCDComponent1.E3C.RecallDeviceNumber)
            lbE3CNo.Text = HScrollBarE3CNo.Value.ToString
            lbError.Text = ""
        Catch ex As Exception
            lbE3CNo.Text = "???"
            lbError.Text = "Fail to Read Data"
        End Try
    End Sub

    ''' <summary>
    ''' Scroll fires repeatedly while the thumb is dragged, so every intermediate value is sent to
    ''' EnableSpecificDevice, not just the final one.
    ''' </summary>
    Private Sub HScrollBarE3CDevice_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarE3CDevice.Scroll
        Dim Dev As Byte
        lbError.Text = ""
        Dev = CByte(HScrollBarE3CDevice.Value)
        lbE3CDevice.Text = Dev.ToString
        NCDComponent1.E3C.EnableSpecificDevice(Dev)

    End Sub

    Private Sub HScrollBarRelayStatus_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarRelayStatus.Scroll
        Dim State As Byte
        lbError.Text = ""
        ' The scroll value is sent as a single byte holding the state of both relays. For example,
        ' dragging to 3 sends 3 and the label shows "3".
        State = CByte(HScrollBarRelayStatus.Value)
        NCDComponent1.R2x.SetStatusOfBothRelays(State)
        lbBothRelayStatus.Text = State.ToString
    End Sub

    Private Sub btnGetBothStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetBothStatus.Click
        Dim State As Integer
        Try
            lbError.Text = ""
            State = NCDComponent1.R2x.GetStatusOfBothRelays
            ' Reading the state back also moves the scrollbar. A value outside its range raises an
            ' exception, which is reported as a timeout.
            HScrollBarRelayStatus.Value = State
            lbBothRelayStatus.Text = State.ToString
        Catch ex As Exception
            lbError.Text = "Read Timeout"
        End Try

    End Sub

    Private Sub btnSetPowerUpStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPowerUpStatus.Click
        ' This handler does not clear lbError first, unlike the others.
        NCDComponent1.R2x.StorePowerUpSatus()
    End Sub

    Private Sub btnGetPowerUpStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPowerUpStatus.Click
        Try
            Dim State As Integer

            lbError.Text = ""
            ' The stored power-up state is only displayed as a number. The scrollbar and the
            ' per-relay labels are left unchanged.
            State = NCDComponent1.R2x.ReadPowerUpDefaultStatus
            lbPowerUpStatus.Text = State.ToString
        Catch ex As Exception
            lbError.Text = "Read Timeout"
        End Try

    End Sub
End Class
