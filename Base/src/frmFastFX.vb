' Drives a device through NCDLib from a WinForms form. Each effect, all-on/off/up/down button and
' highlight slider writes a fixed byte array, reads one reply byte through Confirm, and then shows
' the exchanged bytes through CMD_Data. The effect buttons share two sliders, FXSpeed and
' HScrollBar6, whose values become the third and fourth bytes sent. When RadioButton1 is checked,
' each effect button first loads preset values into those sliders. On load the form reads stored
' setting 237 through GetEE and sizes the highlight sliders to that channel count. Every call goes
' through the shared NCDComponent1 and UsingAPI fields.
Imports ConfigurationUtility

Public Class frmFastFX
    Public NCDComponent1 As NCD.NCDComponent
    Public Channels As Integer
    ''' <summary>
    ''' The field initializer runs when the form instance is created, so a later change to
    ''' frmBASE.APISupport is not seen by a form that already exists.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private Sub StopFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopFX.Click
        Dim Result As Integer
        ' Stop takes no parameters, so only two bytes are written; the reply byte is still read
        ' before the command data is shown.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 150})
        Result = CInt(Confirm())
        CMD_Data("Stop FX:", "", False)
    End Sub
    Private Sub ChaseFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChaseFX.Click
        Dim Result As Integer
        ' The preset applies only while RadioButton1 is checked; otherwise the sliders are sent as
        ' the user left them. For example, with Channels = 8 the sliders become 115 and 17, and
        ' with Channels = 16 the inner branch replaces them with 31 and 1.
        If RadioButton1.Checked = True Then
            ' Setting Value in code raises the ValueChanged handlers, so Label8 and Label7 follow
            ' the preset without extra code here.
            FXSpeed.Value = 115
            HScrollBar6.Value = 17
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        ' CByte throws OverflowException for values outside 0 to 255, so the designer ranges of
        ' FXSpeed and HScrollBar6 must stay within a byte.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 151, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Chase FX:", "", False)
    End Sub
    Private Sub ChaseFX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChaseFX2.Click
        Dim Result As Integer
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 115
            HScrollBar6.Value = 17
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 152, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Chase FX2:", "", False)
    End Sub
    Private Sub Cylon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cylon.Click
        Dim Result As Integer
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 115
            HScrollBar6.Value = 17
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 153, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Cylon FX:", "", False)
    End Sub
    Private Sub Random_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Random.Click
        Dim Result As Integer
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 115
            HScrollBar6.Value = 17
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 156, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Random FX:", "", False)
    End Sub
    Private Sub TwoStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwoStep.Click
        Dim Result As Integer
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 115
            HScrollBar6.Value = 17
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 154, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Two-Step FX:", "", False)
    End Sub
    Private Sub ThreeStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThreeStep.Click
        Dim Result As Integer
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 115
            HScrollBar6.Value = 17
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 155, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Three Step FX:", "", False)
    End Sub
    Private Sub InnerLights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InnerLights.Click
        Dim Result As Integer
        ' Inner Lights uses its own preset of 144 and 3. Outer Lights and Soft Random use 144 and
        ' 13. The large-channel override to 31 and 1 is the same for every effect.
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 144
            HScrollBar6.Value = 3
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 157, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Inner Lights FX:", "", False)
    End Sub
    Private Sub OuterLights_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OuterLights.Click
        Dim Result As Integer
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 144
            HScrollBar6.Value = 13
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 158, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Outer Lights FX:", "", False)
    End Sub
    Private Sub SoftRandom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftRandom.Click
        Dim Result As Integer
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 144
            HScrollBar6.Value = 13
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 159, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Soft Random FX:", "", False)
    End Sub
    Private Sub AllDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllDown.Click
        Dim Result As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 148})
        Result = CInt(Confirm())
        CMD_Data("All Down:", "", False)
    End Sub
    Private Sub AllUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllUp.Click
        Dim Result As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 149})
        Result = CInt(Confirm())
        CMD_Data("All Up:", "", False)
    End Sub
    Private Sub AllOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOff.Click
        Dim Result As Integer
        ' All Off and All On differ only in the third byte, 0 versus 255.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 0, 0})
        Result = CInt(Confirm())
        CMD_Data("All Off:", "", False)
    End Sub
    Private Sub AllOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOn.Click
        Dim Result As Integer
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 0, 255})
        Result = CInt(Confirm())
        CMD_Data("All On:", "", False)
    End Sub
    ''' <summary>
    ''' The Scroll and ValueChanged handlers of HScrollBar1 run the same steps, so one user move can
    ''' send the command twice.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        Dim Result As Integer
        Label1.Text = (HScrollBar1.Value).ToString
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 100, CByte(HScrollBar1.Value)})
        Result = CInt(Confirm())
        CMD_Data("Scroll Bar 1:", "", False)
    End Sub
    ''' <summary>
    ''' The function has no declared return type, so it returns Object. Callers convert it with
    ''' CInt, and GetEE compares it with -1.
    ''' </summary>
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        Dim Result As Integer
        Label4.Text = (HScrollBar2.Value).ToString
        ' HScrollBar3 only updates its label when moved, so its value reaches the device only as
        ' the fourth byte here, the next time HScrollBar2 changes.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 101, CByte(HScrollBar2.Value), CByte(HScrollBar3.Value)})
        Result = CInt(Confirm())
        CMD_Data("Scroll Bar 2:", "", False)
    End Sub
    Private Sub HScrollBar5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar5.Scroll
        Dim Result As Integer
        Label6.Text = (HScrollBar5.Value).ToString
        ' HScrollBar4 pairs with HScrollBar5 in the same way that HScrollBar3 pairs with
        ' HScrollBar2.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 102, CByte(HScrollBar5.Value), CByte(HScrollBar4.Value)})
        Result = CInt(Confirm())
        CMD_Data("Scroll Bar 5:", "", False)
    End Sub
    Private Sub Trinary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Trinary.Click
        Dim Result As Integer
        ' The Trinary preset is 91 and 1, so for more than 11 channels only the speed changes, to
        ' 31.
        If RadioButton1.Checked = True Then
            FXSpeed.Value = 91
            HScrollBar6.Value = 1
            If Channels > 11 Then
                FXSpeed.Value = 31
                HScrollBar6.Value = 1
            End If
        End If
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 160, CByte(FXSpeed.Value), CByte(HScrollBar6.Value)})
        Result = CInt(Confirm())
        CMD_Data("Trinary FX:", "", False)
    End Sub
    ''' <summary>
    ''' Handlers for the sliders that are sent only as parameters just refresh their labels and send
    ''' nothing.
    ''' </summary>
    Private Sub HScrollBar6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar6.Scroll
        Label7.Text = HScrollBar6.Value.ToString
    End Sub
    Private Sub FXSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles FXSpeed.Scroll
        Label8.Text = FXSpeed.Value.ToString
    End Sub
    Private Sub HScrollBar6_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar6.ValueChanged
        Label7.Text = HScrollBar6.Value.ToString
    End Sub
    Private Sub FXSpeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FXSpeed.ValueChanged
        Label8.Text = FXSpeed.Value.ToString
    End Sub
    ''' <summary>
    ''' ValueChanged also fires when Value is set in code, so any programmatic change to HScrollBar1
    ''' sends the command too.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        Dim Result As Integer
        Label1.Text = (HScrollBar1.Value).ToString
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 100, CByte(HScrollBar1.Value)})
        Result = CInt(Confirm())
        CMD_Data("Scroll Bar 1:", "", False)
    End Sub
    Private Sub HScrollBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar2.ValueChanged
        Dim Result As Integer
        Label4.Text = (HScrollBar2.Value).ToString
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 101, CByte(HScrollBar2.Value), CByte(HScrollBar3.Value)})
        Result = CInt(Confirm())
        CMD_Data("Scroll Bar 2:", "", False)
    End Sub
    Private Sub HScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar3.Scroll
        Label3.Text = HScrollBar3.Value.ToString
    End Sub
    Private Sub HScrollBar3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar3.ValueChanged
        Label3.Text = HScrollBar3.Value.ToString
    End Sub
    Private Sub HScrollBar5_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar5.ValueChanged
        Dim Result As Integer
        Label6.Text = (HScrollBar5.Value).ToString
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {253, 102, CByte(HScrollBar5.Value), CByte(HScrollBar4.Value)})
        Result = CInt(Confirm())
        CMD_Data("Scroll Bar 5:", "", False)
    End Sub
    Private Sub HScrollBar4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar4.Scroll
        Label5.Text = HScrollBar4.Value.ToString
    End Sub
    Private Sub HScrollBar4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar4.ValueChanged
        Label5.Text = HScrollBar4.Value.ToString
    End Sub
    Private Sub frmFastFX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'RETRIEVE CURRENT SETTINGS
        If UsingAPI = True Then Text = Text & " (API Mode)"
        ' The channel count is read from stored setting 237 before the highlight sliders are
        ' sized, so NCDComponent1 must already be assigned when the form loads. A failed read
        ' or a count of 0 gives one channel.
        Channels = CInt(GetEE(237))
        If Channels < 1 Then Channels = 1
        ' With a channel count of 8, each highlight slider runs from 0 to 7, one position per
        ' channel. With a count of 1, the maximum is 0.
        HScrollBar1.Maximum = Channels - 1
        HScrollBar2.Maximum = Channels - 1
        HScrollBar5.Maximum = Channels - 1
    End Sub
    ''' <summary>
    ''' Writes a read request carrying the setting number as its third byte, then takes the reply
    ''' through Confirm. Addr must fit in a byte or CByte throws.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, CByte(Addr)})
        GetEE = Confirm()
        ' A reply of -1 is turned into 0, which the clamp in the Load handler then raises to one
        ' channel.
        If GetEE = -1 Then GetEE = 0
    End Function
    ''' <summary>
    ''' Fills the status controls after each exchange, appending an API-mode note to the
    ''' description. Every call in this form passes an empty Component and OneWay = False, so the
    ''' transmitted bytes are always shown.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        ' The received text is shown in both branches, so a one-way command still displays
        ' whatever NCDLib last recorded as received.
        CMD_Receive.Text = NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub
    Public Sub LinkTo(ByVal Address As String)
        ' Any exception from starting the process is caught and ignored, so a failed launch leaves
        ' the form unchanged.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As System.Exception

        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' The button text holds the toggle state. MORE extends the form to the bottom of
        ' GroupBox23, and LESS shrinks it to the bottom of GroupBox1, each plus frmBASE.OSOffset.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox1.Top + GroupBox1.Height + frmBASE.OSOffset
        End If
    End Sub


End Class
