' Polls a controller on a timer to show whether it is in run or configuration mode and whether
' remote configuration is allowed, and sends commands to start or cancel remote configuration.
' Every device exchange goes through NCDLib with NCDComponent1 and UsingAPI, so NCDComponent1 must
' be assigned before the form loads, because the timer starts in Load and stops on closing. After
' each button command, CMD_Data copies NCDLib's last sent and received strings into the command
' panel, so it must run after the exchange it describes.
Imports ConfigurationUtility
Public Class frmDeviceMode
    Inherits System.Windows.Forms.Form
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE once, when the form is created, so later changes to frmBASE.APISupport
    ''' are not seen here.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Private Sub frmDeviceMode_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stopping here keeps ticks from talking to the device after the form starts closing.
        Timer1.Stop()
    End Sub
    Private Sub frmDeviceMode_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim TheMode As Integer
        'see what mode the controller is in, read from the board at 0x21 I2C address
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)
        TheMode = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If TheMode = -1 Then Exit Sub '-1 Is a Communication Error, Skip any Interface activities

        ' Any reply other than 85 or 86 leaves the mode labels as they were.
        If (TheMode = 85) Then
            Label1.BackColor = Color.Lime
            Label1.Text = "RUN MODE"
            Label2.Text = "This device is Currently in RUN Mode.  Run Mode should be used after you have configured your device settings.  Run mode is for daily use of this controller."
        End If
        If (TheMode = 86) Then
            Label1.BackColor = Color.Red
            Label1.Text = "CONFIGURATION MODE"
            Label2.Text = "This device is Currently in Configuration Mode.  Configuration Mode should be used to Change Device Settings ONLY, Performance is Limited in this Mode."
        End If

        'Determine if Remote Configuration is enabled.
        If ((GetEE(12) And 1) = 1) Then
            RemoteConfig.Enabled = True
            CancelRemoteConfig.Enabled = True
        Else
            RemoteConfig.Enabled = False
            CancelRemoteConfig.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sends the read request up to four times and returns the first reply that is not -1. Each
    ''' failed attempt shows a message box through Confirm, and 0 is returned when all four fail.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        Dim RetVal
        For i = 1 To 4
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
            RetVal = Confirm()
            If RetVal = -1 Then
            Else
                GetEE = RetVal
                Exit Function
            End If
        Next
        GetEE = 0
    End Function
    ''' <summary>
    ''' Reads one reply byte and returns it, with -1 meaning no valid reply.
    ''' </summary>
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If (Confirm = -1) Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
    End Function
    Private Sub RemoteConfig_Click(sender As System.Object, e As System.EventArgs) Handles RemoteConfig.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, &H8C, &H56, &H78)
        ' The reply is read only to consume the device's confirmation, and its value is not used.
        Dim Dummy As Integer = Confirm()
        CMD_Data("Remote Configuration Mode for 120 Seconds:", "", False)
    End Sub

    Private Sub CancelRemoteConfig_Click(sender As System.Object, e As System.EventArgs) Handles CancelRemoteConfig.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33, &H8C, &H56, &H0)
        Dim Dummy As Integer = Confirm()
        CMD_Data("Cancel Remote Configuration Mode:", "", False)
    End Sub

    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        If UsingAPI Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString & " Data Shown in API Format"
        Else
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        End If
        If OneWay = False Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Any exception from starting the process is swallowed, so a failed open gives no feedback.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
            ' no need to do anything
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'For Now, We are just going to use the Base Station One and only.
        LinkTo("http://assets.example/QSG/Base_Station_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between a tall layout reaching the bottom of GroupBox23 and a short one ending at
    ''' the RemoteConfig button, adding frmBASE.OSOffset in both cases.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 40
        Else
            MORE.Text = "MORE"
            Me.Height = RemoteConfig.Top + RemoteConfig.Height + frmBASE.OSOffset
        End If
    End Sub

End Class
