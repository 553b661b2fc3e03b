''' <summary>
''' Form whose scroll bars and buttons drive the PWM and E3C members of NCDComponent1. Each channel
''' bar sends its value to one channel and then copies it into a label, and the all-channels bar
''' does the same for every channel at once. A separate bar switches the startup mode. The E3C bar
''' only picks a device number, and its buttons write that number, read it back, or enable that
''' device. The handlers share no state beyond the values held in the controls.
''' </summary>
Public Class frmPWM8X
    Private Sub frmPWM8X_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub HScrollBarAll_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarAll.Scroll
        Try
            ' The label is set after the call, so if the call throws, the empty Catch skips the
            ' label and it keeps the last value that succeeded.
            NCDComponent1.PWM.SetLevelOfAllChannels(HScrollBarAll.Value)
            lbAll.Text = HScrollBarAll.Value.ToString
        Catch
        End Try

    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        Try

            ' Bars are numbered from 1 but channels from 0, so HScrollBar1 drives channel 0 and
            ' HScrollBar8 drives channel 7. The handlers for bars 2 to 8 follow the same pattern,
            ' each with the index one less than the bar number.
            NCDComponent1.PWM.SetLevel(0, HScrollBar1.Value)
            lb1.Text = HScrollBar1.Value.ToString
        Catch
        End Try


    End Sub

    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        Try

            NCDComponent1.PWM.SetLevel(1, HScrollBar2.Value)
            lb2.Text = HScrollBar2.Value.ToString
        Catch
        End Try

    End Sub

    Private Sub HScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar3.Scroll
        Try

            NCDComponent1.PWM.SetLevel(2, HScrollBar3.Value)
            lb3.Text = HScrollBar3.Value.ToString
        Catch
        End Try

    End Sub

    Private Sub HScrollBar4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar4.Scroll
        Try

            NCDComponent1.PWM.SetLevel(3, HScrollBar4.Value)
            lb4.Text = HScrollBar4.Value.ToString
        Catch
        End Try

    End Sub

    Private Sub HScrollBar5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar5.Scroll
        Try

            NCDComponent1.PWM.SetLevel(4, HScrollBar5.Value)
            lb5.Text = HScrollBar5.Value.ToString
        Catch
        End Try

    End Sub

    Private Sub HScrollBar6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar6.Scroll
        Try

            NCDComponent1.PWM.SetLevel(5, HScrollBar6.Value)
            lb6.Text = HScrollBar6.Value.ToString
        Catch
        End Try

    End Sub

    Private Sub HScrollBar7_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar7.Scroll
        Try

            NCDComponent1.PWM.SetLevel(6, HScrollBar7.Value)
            lb7.Text = HScrollBar7.Value.ToString
        Catch
        End Try

    End Sub

    Private Sub HScrollBar8_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar8.Scroll
        Try

            NCDComponent1.PWM.SetLevel(7, HScrollBar8.Value)
            lb8.Text = HScrollBar8.Value.ToString
        Catch
        End Try

    End Sub

    Private Sub btnStorePowerUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStorePowerUp.Click
        ' Only the all-channels bar's value is passed, not the eight single-channel bars. There is
        ' no Try here, so any exception reaches the caller.
        NCDComponent1.PWM.StoreStartupValues(HScrollBarAll.Value)
    End Sub

    Private Sub HScrollBar9_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar9.Scroll
        ' The bar acts as a two-way switch: 0 selects slow-on (False) and any other value selects
        ' fast-on (True).
        If HScrollBar9.Value = 0 Then
            Label20.Text = "Slow On Mode"
            NCDComponent1.PWM.SetStartupMode(False)
        Else
            Label20.Text = "Fast On Mode"
            NCDComponent1.PWM.SetStartupMode(True)
        End If
    End Sub


    Private Sub btnStoreE3C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreE3C.Click
        NCDComponent1.E3C.ProgramDeviceNumber(HScrollBarE3C.Value)
    End Sub


    Private Sub HScrollBarE3C_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBarE3C.Scroll
        ' Moving this bar only changes the label, and nothing goes to the device until an E3C
        ' button is clicked.
        lbE3C.Text = HScrollBarE3C.Value.ToString
    End Sub

    Private Sub btnGetE3C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetE3C.Click
        Dim TempValue As Integer
        ' Setting Value in code does not raise Scroll, so the label is updated explicitly
        ' afterwards. A recalled number outside the bar's Minimum to Maximum range makes the Value
        ' assignment throw.
        TempValue = NCDComponent1.E3C.RecallDeviceNumber
        HScrollBarE3C.Value = TempValue
        lbE3C.Text = TempValue.ToString
    End Sub

    Private Sub btnE3C252_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE3C252.Click
        ' Uses the bar's current position, whether the user set it or the Get button recalled it.
        NCDComponent1.E3C.EnableSpecificDevice(HScrollBarE3C.Value)
    End Sub
End Class
