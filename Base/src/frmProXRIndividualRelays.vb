''' <summary>
''' Form that drives individual relays on a controller by relay index through four scroll controls.
''' On load it asks the controller for its bank count with GetEE and sets each control's Maximum to
''' banks times 8 minus 1. Each value change sends a four-byte command starting with 254, a command
''' code and the index split into two bytes, then reads one reply byte. CMD_Data then shows the last
''' sent and received strings. NCDComponent1 and UsingAPI are passed to every NCDLib call, so
''' NCDComponent1 must be set before the form loads, because loading already talks to the
''' controller.
''' </summary>
Public Class frmProXRIndividualRelays

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is created, so a later change there does not
    ''' reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub frmProXRIndividualRelays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (UsingAPI = True) Then
            Me.Text = Me.Text + " (API Mode)"
        End If
        ' Each bank holds 8 relays numbered from 0; for example, 4 banks give 4 * 8 - 1 = 31, so
        ' indexes run from 0 to 31.
        Dim MaxValue As Integer = (GetAttachedBanks() * 8) - 1
        ' When communication fails, GetAttachedBanks returns 0 and MaxValue is -1, so the designer
        ' maxima stay in place.
        If (MaxValue > 0) Then
            Me.TurnOnSelected.Maximum = MaxValue
            Me.TurnOffSelected.Maximum = MaxValue
            Me.SBBM.Maximum = MaxValue
            Me.ReadSelected.Maximum = MaxValue

        End If
    End Sub
    ''' <summary>
    ''' A result of 0 means failure and follows a message box, so the caller only has to check for a
    ''' positive value.
    ''' </summary>
    Public Function GetAttachedBanks()
        Dim ProXR_Count As Integer = GetEE(10)

        If (ProXR_Count > 0) Then
            Return ProXR_Count
        Else
            MsgBox("Unable to Communicate with Controller.")
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Sends 254, 53 and the address, then reads one byte. A read result of -1 becomes 0, so a
    ''' failed read looks the same as a stored zero.
    ''' </summary>
    Function GetEE(ByVal Addr As Integer)
        Dim EEReturn As Object
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 53, Addr})
        EEReturn = Confirm()
        If (EEReturn = -1) Then EEReturn = 0
        Return EEReturn
    End Function
    Public Function Confirm()
        Return ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    Private Sub TurnOnSelected_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TurnOnSelected.Scroll
        ' Scroll events only echo the position into the text box and send nothing; Refresh
        ' repaints it while the user is still dragging.
        TextBox1.Text = TurnOnSelected.Value
        TextBox1.Refresh()
    End Sub

    ''' <summary>
    ''' ValueChanged fires for every step, so dragging across several positions sends one command
    ''' per intermediate value.
    ''' </summary>
    Private Sub TurnOnSelected_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnOnSelected.ValueChanged
        TextBox1.Text = TurnOnSelected.Value
        Dim Returnvalue As Integer
        Dim LSB As Integer
        Dim MSB As Integer
        LSB = TurnOnSelected.Value And &HFF
        MSB = (TurnOnSelected.Value And &HFF00) / &HFF
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 48, LSB, MSB})
        ' Reads the reply before CMD_Data runs, so GetLastReceivingString covers this exchange.
        Returnvalue = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' OneWay is False, so the transmitted bytes are shown rather than the no-reply text.
        CMD_Data("Turn On Selected Relay:", "", False)
    End Sub

    Private Sub TurnOffSelected_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TurnOffSelected.Scroll
        TextBox2.Text = TurnOffSelected.Value
        TextBox2.Refresh()
    End Sub

    Private Sub TurnOffSelected_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnOffSelected.ValueChanged
        TextBox2.Text = TurnOffSelected.Value
        Dim Returnvalue As Integer
        Dim LSB As Integer
        Dim MSB As Integer
        LSB = TurnOffSelected.Value And &HFF
        MSB = (TurnOffSelected.Value And &HFF00) / &HFF
        ' Same byte layout as the turn-on command, with command code 47.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 47, LSB, MSB})
        Returnvalue = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn Off Selected Relay:", "", False)
    End Sub

    Private Sub SBBM_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SBBM.Scroll
        TextBox3.Text = SBBM.Value
        TextBox3.Refresh()
    End Sub

    Private Sub SBBM_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBBM.ValueChanged
        TextBox3.Text = SBBM.Value
        Dim Returnvalue As Integer
        Dim LSB As Integer
        Dim MSB As Integer
        LSB = SBBM.Value And &HFF
        MSB = (SBBM.Value And &HFF00) / &HFF
        ' Command code 46; the description passed to CMD_Data says all relays go off before the
        ' chosen one turns on.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 46, LSB, MSB})
        Returnvalue = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn Off All Relays, Turn On Selected Relay (Safe Break Before Make):", "", False)
    End Sub

    Private Sub ReadSelected_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles ReadSelected.Scroll
        TextBox4.Text = ReadSelected.Value
        TextBox4.Refresh()
        TextBox5.Refresh()

    End Sub

    Private Sub ReadSelected_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadSelected.ValueChanged
        TextBox4.Text = ReadSelected.Value
        Dim Returnvalue As Integer
        Dim LSB As Integer
        Dim MSB As Integer
        LSB = ReadSelected.Value And &HFF
        MSB = (ReadSelected.Value And &HFF00) / &HFF
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 44, LSB, MSB})
        Returnvalue = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' Any nonzero reply byte is shown as ON.
        If (Returnvalue = 0) Then
            TextBox5.Text = "OFF"
        Else
            TextBox5.Text = "ON"
        End If
        TextBox5.Refresh()
        CMD_Data("Read On/Off Status of Selected Relay:", "", False)

    End Sub
    ''' <summary>
    ''' The Component argument goes unchanged into CMD_Method. The received string is shown even
    ''' when OneWay replaces the transmit text.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        If (OneWay = False) Then
            If (UsingAPI = True) Then
                CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString + "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
            Else
                CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString
            End If
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Starts the address with the system's default handler; any exception is caught and discarded,
    ''' so a failure shows nothing to the user.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.relayguides.example/QSG/ProXR_Enhanced_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' The button's caption holds the expanded or collapsed state. Expanding sizes the form to the
    ''' bottom of GroupBox23 plus frmBASE.OSOffset plus 20; collapsing sizes it to the bottom of
    ''' GroupBox4.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If Me.MORE.Text = "MORE" Then
            Me.MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height() + frmBASE.OSOffset + 20
        Else
            Me.MORE.Text = "MORE"
            Me.Height = GroupBox4.Top + GroupBox4.Height() + frmBASE.OSOffset
        End If
    End Sub
End Class
