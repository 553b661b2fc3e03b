' Provides a form for driving individual relays on a controller reached through NCDComponent1, in
' API or plain mode depending on UsingAPI. On load it reads the attached bank count and sizes five
' track bars to the available relay range. Moving a bar sends that relay's number as a command and
' reads one reply byte. CMD_Data then mirrors the last transmitted and received strings into the
' form's display fields. NCDComponent1 must be assigned before the form loads, because loading
' already talks to the controller.
Imports NCD
Imports ConfigurationUtility.NCDLib
Imports System.Drawing.Printing

Public Class frmProXRIndividualRelaysFusion
    Inherits System.Windows.Forms.Form
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is created, so later changes to that setting do
    ''' not reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Holds the last pulse-bar value sent, so repeated Scroll events at the same position send
    ''' nothing. Starting at 0, a first scroll onto position 0 is ignored.
    ''' </summary>
    Public Last As Integer
    Private Sub frmProXRIndividualRelays_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If
        ' Eight relays per bank, numbered from zero: 4 banks give 4*8-1 = 31. If no banks are
        ' found the result is -1, and the maxima keep their designer values.
        Dim MaxTrigsAvailable As Integer = (GetAttachedBanks() * 8) - 1
        If MaxTrigsAvailable > 0 Then
            TurnOnSelected.Maximum = MaxTrigsAvailable
            TurnOffSelected.Maximum = MaxTrigsAvailable
            SBBM.Maximum = MaxTrigsAvailable
            ReadSelected.Maximum = MaxTrigsAvailable
            PulseSelected.Maximum = MaxTrigsAvailable
        End If
    End Sub
    ''' <summary>
    ''' A zero or negative count from the controller is reported as a communication failure and
    ''' returned as 0. The message box appears during form load.
    ''' </summary>
    Public Function GetAttachedBanks()
        Dim MaxBank As Integer = GetEE(10)
        If MaxBank > 0 Then
            GetAttachedBanks = MaxBank
            Exit Function
        Else
            MsgBox("Unable to Communicate with Controller.")
            GetAttachedBanks = 0
            Exit Function
        End If
    End Function
    ''' <summary>
    ''' Sends a read request for the given address and returns the single reply byte. A -1 reply
    ''' becomes 0, which callers treat as failure.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function
    Public Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
    End Function
    ''' <summary>
    ''' Scroll only updates the text box. Refresh repaints it straight away while the bar is
    ''' dragged.
    ''' </summary>
    Private Sub TurnOnSelected_Scroll(ByVal sender As Object,
    ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles TurnOnSelected.Scroll
        TextBox1.Text = TurnOnSelected.Value
        TextBox1.Refresh()
    End Sub
    ''' <summary>
    ''' ValueChanged is where the command is sent. LSB is the low eight bits of the relay number.
    ''' The reply byte is read so it is not left unread before the next command.
    ''' </summary>
    Private Sub TurnOnSelected_ValueChanged(ByVal sender As Object,
    ByVal e As System.EventArgs) _
    Handles TurnOnSelected.ValueChanged
        TextBox1.Text = TurnOnSelected.Value
        Dim MSB As Integer
        Dim LSB As Integer
        LSB = TurnOnSelected.Value And 255
        MSB = ((TurnOnSelected.Value And 65280) / 255)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 148, LSB, MSB)
        ' The reply is discarded. Only CMD_Data's display reflects it.
        Dim RXData As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn On Selected Relay:", "", False)
    End Sub
    Private Sub TurnOffSelected_Scroll(ByVal sender As Object,
    ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles TurnOffSelected.Scroll
        TextBox2.Text = TurnOffSelected.Value
        TextBox2.Refresh()
    End Sub
    Private Sub TurnOffSelected_ValueChanged(ByVal sender As Object,
    ByVal e As System.EventArgs) _
    Handles TurnOffSelected.ValueChanged
        TextBox2.Text = TurnOffSelected.Value
        Dim MSB As Integer
        Dim LSB As Integer
        LSB = TurnOffSelected.Value And 255
        MSB = ((TurnOffSelected.Value And 65280) / 255)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 147, LSB, MSB)
        Dim RXData As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn Off Selected Relay:", "", False)
    End Sub

    Private Sub SBBM_Scroll(ByVal sender As Object,
    ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles SBBM.Scroll
        TextBox3.Text = SBBM.Value
        TextBox3.Refresh()
    End Sub
    Private Sub SBBM_ValueChanged(ByVal sender As Object,
    ByVal e As System.EventArgs) _
    Handles SBBM.ValueChanged
        TextBox3.Text = SBBM.Value
        Dim MSB As Integer
        Dim LSB As Integer
        LSB = SBBM.Value And 255
        MSB = ((SBBM.Value And 65280) / 255)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 146, LSB, MSB)
        Dim RXData As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Turn Off All Relays, Turn On Selected Relay (Safe Break Before Make):", "", False)
    End Sub
    Private Sub ReadSelected_Scroll(ByVal sender As Object,
    ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles ReadSelected.Scroll
        ' TextBox5 is only repainted here. Its ON/OFF text is set by ReadSelected_ValueChanged.
        TextBox4.Text = ReadSelected.Value
        TextBox4.Refresh()
        TextBox5.Refresh()
    End Sub
    Private Sub ReadSelected_ValueChanged(ByVal sender As Object,
    ByVal e As System.EventArgs) _
    Handles ReadSelected.ValueChanged
        TextBox4.Text = ReadSelected.Value
        Dim MSB As Integer
        Dim LSB As Integer
        LSB = ReadSelected.Value And 255
        MSB = ((ReadSelected.Value And 65280) / 255)
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 144, LSB, MSB)
        Dim RXData As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        ' Any nonzero reply is shown as ON.
        If RXData = 0 Then TextBox5.Text = "OFF" Else TextBox5.Text = "ON"
        TextBox5.Refresh()
        CMD_Data("Read On/Off Status of Selected Relay:", "", False)
    End Sub
    ''' <summary>
    ''' With OneWay True the transmit field gets a fixed note instead of the transmit string. The
    ''' receive and method fields are updated in both cases. Every caller in this form passes False
    ''' and an empty Component.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        If OneWay = True Then
            CMD_Transmit.Text = "No Bytes Received from This Command"
            GoTo skip
        End If
        If UsingAPI = True Then
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        Else
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString
        End If
skip:
        CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub
    Public Sub LinkTo(ByVal Address As String)
        ' Any failure to launch the address is swallowed so the form keeps running.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch exp As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/Fusion_ProXR_Advanced_Quick_Start_Guide.pdf")
    End Sub
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' Toggles between an expanded height ending 20 pixels below GroupBox23 and a collapsed
        ' height ending at GroupBox4, both including frmBASE.OSOffset.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = (GroupBox23.Top + GroupBox23.Height) + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = (GroupBox4.Top + GroupBox4.Height) + frmBASE.OSOffset
        End If
    End Sub

    Private Sub PulseSelected_Scroll(sender As Object, e As ScrollEventArgs) Handles PulseSelected.Scroll
        ' Pulse sends on Scroll, not ValueChanged, and relies on Last to drop duplicate positions.
        If PulseSelected.Value = Last Then Exit Sub
        Last = PulseSelected.Value
        TextBox6.Text = PulseSelected.Value
        Dim MSB As Integer
        Dim LSB As Integer
        LSB = PulseSelected.Value And 255
        MSB = ((PulseSelected.Value And 65280) / 255)
        ' The same bytes as Turn On Selected, followed by an extra trailing 1.
        WriteBytesAPI(NCDComponent1, UsingAPI, 254, 148, LSB, MSB, 1)
        Dim RXData As Integer = ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Pulse Selected Relay:", "", False)
    End Sub
End Class
