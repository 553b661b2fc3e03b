' Lets the user drive a relay controller's flashers and duration timers, and shows the bytes sent
' and received for each command. Every control funnels into a byte write through
' NCDLib.WriteBytesAPI, then Confirm reads one reply byte, then CMD_Data copies the last transmit
' and receive strings into labels. NCDComponent1 must be assigned before any command is sent,
' because every write and read goes through it. frmBASE.FusionClassController chooses between two
' command sets, which differ by 100 in the second byte (45/145, 50/150).
Imports ConfigurationUtility

Public Class frmProXRRelayFlashers
    ' ProXR Relay Flashers
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Read once when the form is constructed, so a later change to frmBASE.APISupport does not
    ''' reach an open form; it selects API framing for every write and read and the labels shown in
    ''' Load and CMD_Data.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Fires on every scroll step, so dragging the bar sends one speed command, and waits for its
    ''' confirmation, per value passed through.
    ''' </summary>
    Private Sub SetSpeed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles SetSpeed.Scroll
        SPEED.Text = SetSpeed.Value.ToString ' Update Speed Label
        ' Relay 0 is the speed channel: Flash sends the value as the status byte and logs it as a
        ' speed change rather than a flasher toggle.
        Flash(0, SetSpeed.Value) ' Set Flash Speed
    End Sub

    ''' <summary>
    ''' Sends 254, command, Relay, Status, where command is 45 on the standard controller and 145 on
    ''' the Fusion class; e.g. Flash(3, 1) on a standard controller writes 254, 45, 3, 1. Relay 1 to
    ''' 16 toggles a flasher with Status 1 or 0, and Relay 0 sets the speed.
    ''' </summary>
    Public Sub Flash(ByVal Relay As Integer, ByVal Status As Integer)
        If frmBASE.FusionClassController = False Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 45, Relay, Status)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 145, Relay, Status)
        End If
        ' The reply must be read before the labels are updated, so the receive string shown
        ' belongs to this command.
        Dim x As Integer = Confirm()
        If Relay > 0 Then
            CMD_Data("Control Flasher:", "", False)
        Else
            CMD_Data("Set Flasher Speed", "", False)
        End If
    End Sub

    ''' <summary>
    ''' Reads a single byte and treats 85 as success; anything else raises a message box, but the
    ''' byte is still returned and the caller carries on.
    ''' </summary>
    Public Function Confirm()
        'Confirm From Relay Controller
        Dim Response As Object
        Response = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Response <> 85 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        Return Response
    End Function

#Region "Relay Flash Controls"
    ''' <summary>
    ''' Each of the 16 handlers maps its checkbox number straight to the relay number, with checked
    ''' meaning 1 and unchecked meaning 0.
    ''' </summary>
    Private Sub Flash1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash1.CheckedChanged
        If Flash1.Checked = True Then
            Flash(1, 1)
        Else
            Flash(1, 0)
        End If
    End Sub

    Private Sub Flash2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash2.CheckedChanged
        If Flash2.Checked = True Then
            Flash(2, 1)
        Else
            Flash(2, 0)
        End If
    End Sub

    Private Sub Flash3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash3.CheckedChanged
        If Flash3.Checked = True Then
            Flash(3, 1)
        Else
            Flash(3, 0)
        End If
    End Sub

    Private Sub Flash4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash4.CheckedChanged
        If Flash4.Checked = True Then
            Flash(4, 1)
        Else
            Flash(4, 0)
        End If
    End Sub

    Private Sub Flash5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash5.CheckedChanged
        If Flash5.Checked = True Then
            Flash(5, 1)
        Else
            Flash(5, 0)
        End If
    End Sub

    Private Sub Flash6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash6.CheckedChanged
        If Flash6.Checked = True Then
            Flash(6, 1)
        Else
            Flash(6, 0)
        End If
    End Sub

    Private Sub Flash7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash7.CheckedChanged
        If Flash7.Checked = True Then
            Flash(7, 1)
        Else
            Flash(7, 0)
        End If
    End Sub

    Private Sub Flash8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash8.CheckedChanged
        If Flash8.Checked = True Then
            Flash(8, 1)
        Else
            Flash(8, 0)
        End If
    End Sub

    Private Sub Flash9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash9.CheckedChanged
        If Flash9.Checked = True Then
            Flash(9, 1)
        Else
            Flash(9, 0)
        End If
    End Sub

    Private Sub Flash10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash10.CheckedChanged
        If Flash10.Checked = True Then
            Flash(10, 1)
        Else
            Flash(10, 0)
        End If
    End Sub

    Private Sub Flash11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash11.CheckedChanged
        If Flash11.Checked = True Then
            Flash(11, 1)
        Else
            Flash(11, 0)
        End If
    End Sub

    Private Sub Flash12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash12.CheckedChanged
        If Flash12.Checked = True Then
            Flash(12, 1)
        Else
            Flash(12, 0)
        End If
    End Sub

    Private Sub Flash13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash13.CheckedChanged
        If Flash13.Checked = True Then
            Flash(13, 1)
        Else
            Flash(13, 0)
        End If
    End Sub

    Private Sub Flash14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash14.CheckedChanged
        If Flash14.Checked = True Then
            Flash(14, 1)
        Else
            Flash(14, 0)
        End If
    End Sub

    Private Sub Flash15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash15.CheckedChanged
        If Flash15.Checked = True Then
            Flash(15, 1)
        Else
            Flash(15, 0)
        End If
    End Sub

    Private Sub Flash16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Flash16.CheckedChanged
        If Flash16.Checked = True Then
            Flash(16, 1)
        Else
            Flash(16, 0)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' CheckedChanged fires only when a value actually changes, so only boxes that were unchecked
    ''' send a command; with all 16 unchecked this makes 16 write-and-confirm round trips in turn.
    ''' </summary>
    Private Sub AllOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOn.Click
        Flash1.Checked = True
        Flash2.Checked = True
        Flash3.Checked = True
        Flash4.Checked = True
        Flash5.Checked = True
        Flash6.Checked = True
        Flash7.Checked = True
        Flash8.Checked = True
        Flash9.Checked = True
        Flash10.Checked = True
        Flash11.Checked = True
        Flash12.Checked = True
        Flash13.Checked = True
        Flash14.Checked = True
        Flash15.Checked = True
        Flash16.Checked = True
    End Sub

    ''' <summary>
    ''' Same as AllOn in reverse: only boxes that were checked send an off command.
    ''' </summary>
    Private Sub AllOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOff.Click
        Flash1.Checked = False
        Flash2.Checked = False
        Flash3.Checked = False
        Flash4.Checked = False
        Flash5.Checked = False
        Flash6.Checked = False
        Flash7.Checked = False
        Flash8.Checked = False
        Flash9.Checked = False
        Flash10.Checked = False
        Flash11.Checked = False
        Flash12.Checked = False
        Flash13.Checked = False
        Flash14.Checked = False
        Flash15.Checked = False
        Flash16.Checked = False
    End Sub

#Region "Timers and Flashers"
    ''' <summary>
    ''' Starts timer 50 with command 50 on the standard controller or 150 on the Fusion class; the
    ''' trailing bytes are the timer's parameters.
    ''' </summary>
    Private Sub Timer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Click
        'Turn on Duration Timer 1
        If frmBASE.FusionClassController = True Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 150, 50, 0, 0, 5, 0)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 50, 0, 0, 5, 0)
        End If
        Dim x As Integer = Confirm()
        CMD_Data("Start Duration Timer:", "", False)
    End Sub

    ''' <summary>
    ''' Starts timer 51 the same way; only the timer number and the last two parameter bytes differ
    ''' from Timer1.
    ''' </summary>
    Private Sub Timer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Click
        'Turn on Duration Timer 2
        If frmBASE.FusionClassController = True Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 150, 51, 0, 0, 10, 1)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 51, 0, 0, 10, 1)
        End If
        'Confirm the Command
        Dim x As Integer = Confirm()
        CMD_Data("Start Duration Timer:", "", False)
    End Sub
#End Region

    Private Sub Timer3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Click
        'Turn on Duration Timer 1 and Turn on Relay Flasher 1
        Flash1.Checked = False
        Flash1.Checked = True
        If frmBASE.FusionClassController = True Then
            ' Same timer number as Timer1, but with the parameter bytes used by Timer2.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 150, 50, 0, 0, 10, 1)
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 50, 50, 0, 0, 10, 1)
        End If
        'Confirm the Command
        Dim x As Integer = Confirm()
        CMD_Data("Start Duration Timer:", "", False)
    End Sub

    ''' <summary>
    ''' Relabels the link for the Fusion class controller and marks the title bar when API mode is
    ''' on.
    ''' </summary>
    Private Sub frmProXRRelayFlashers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If frmBASE.FusionClassController = True Then
            LinkLabel1.Text = "ProXR Advanced Quick Start Guide"
        End If

        If UsingAPI Then
            Text &= " (API Mode)"
        End If
    End Sub

#Region "Command Data Sub for Testing"
    ''' <summary>
    ''' Component fills the method label; every caller here passes an empty string. OneWay True
    ''' replaces the transmit label with fixed text, and the receive label is always refreshed from
    ''' the last read.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        'Show what was sent and what was received. 
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If

        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If

        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub
#End Region

    ''' <summary>
    ''' Opens the address with the shell's default handler; any exception from the launch is caught
    ''' and dropped, so a failed launch shows nothing to the user.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Picks which guide address to open from the same controller flag used when the form loads.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If frmBASE.FusionClassController Then
            LinkTo("http://assets.vendor.example/QSG/ProXR_Advanced_Quick_Start_Guide.pdf")
        Else
            LinkTo("http://assets.vendor.example/QSG/ProXR_Enhanced_Quick_Start_Guide.pdf")
        End If
    End Sub

    ''' <summary>
    ''' The button's own text holds the expanded or collapsed state. Expanding sizes the form to the
    ''' bottom of GroupBox23 plus frmBASE.OSOffset plus 20, and collapsing sizes it to the bottom of
    ''' FlashRate plus OSOffset, which hides the controls below it.
    ''' </summary>
    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = FlashRate.Top + FlashRate.Height + frmBASE.OSOffset
        End If
    End Sub

End Class
