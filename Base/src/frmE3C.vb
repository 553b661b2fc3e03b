''' <summary>
''' Reads, selects and disables remote devices by a numeric device number through the NCD component,
''' and shows each exchange on the form. Each command writes bytes through
''' ConfigurationUtility.NCDLib. Where a reply is expected, Confirm then reads it. CMD_Data then
''' displays the description along with the last transmitted and received strings. NCDComponent1 is
''' set by the caller and passed to every exchange; loading the form already runs a device-number
''' query with it.
''' </summary>
Public Class frmE3C
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is created; it picks API framing for every read
    ''' and write and tags the title.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub frmE3C_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then Text = Text & " (API Mode)"
        TextBox3.Text = GetE3CDeviceNumber()
        ' A negative reply means the device did not answer (GetE3CDeviceNumber has already shown a
        ' message), so the scroll bar keeps its value.
        If Int(TextBox3.Text) >= 0 Then
            E3C.Value = Int(TextBox3.Text)
        End If

    End Sub

    Public Function Confirm()
        Confirm = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' Lets the form process pending messages after the blocking read.
        Application.DoEvents()
    End Function

    Private Sub chkE3CHint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkE3CHint.CheckedChanged
        GroupBox1.Visible = True
        chkE3CHint.Visible = False
    End Sub

    Private Sub E3C_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles E3C.Scroll
        TextBox3.Text = E3C.Value.ToString
    End Sub

    Private Sub btnEnableSelectedOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnableSelectedOnly.Click
        Dim InArray As Integer
        ' Sends 254, 252 and the selected number; a responding device echoes that number, which is
        ' checked below.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 252, E3C.Value)
        InArray = Confirm()
        ' Called after the exchange so the shown transmit and receive strings belong to this
        ' command.
        CMD_Data("Enable Selected Device ONLY:", "", False)


        If InArray <> E3C.Value Then
            MsgBox("Selected Device did Not Respond to E3C Request.  Device may be too far away.")
            Exit Sub
        End If
    End Sub

    Private Sub btnReadE3C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadE3C.Click
        Dim InArray As Integer
        InArray = GetE3CDeviceNumber()
        If InArray >= 0 Then
            TextBox3.Text = InArray
            E3C.Value = Int(TextBox3.Text)
        End If
    End Sub

    Public Function GetE3CDeviceNumber()
        Dim InArray As Object
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 247)
        InArray = Confirm()
        CMD_Data("Read E3C Device Number:", "", False)
        ' A negative value is still returned so callers can skip updating the display.
        If InArray < 0 Then

            MsgBox("Device Did Not Respond to Query.  Device may be too far away.")
        End If
        GetE3CDeviceNumber = InArray
    End Function

    Private Sub DiscoverE3C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiscoverE3C.Click
        Dim frmDisco As New frmE3CDiscovery
        frmDisco.NCDComponent1 = NCDComponent1
        frmDisco.ShowDialog()
        frmDisco.Dispose()

    End Sub

    Private Sub DisableAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisableAll.Click
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 249)
        ' OneWay is True because no reply is read after this write.
        CMD_Data("Disable All Devices", "", True)

    End Sub

    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)

        CMD_Description.Text = Description
        If UsingAPI = True Then
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString & " Data Shown in API Format"
        Else
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString
        End If
        If OneWay = False Then
            CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component

    End Sub

    Public Sub LinkTo(ByVal Address As String)
        Try
            ' Any failure to open the address is ignored.
            System.Diagnostics.Process.Start(Address)
        Catch ex As System.Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        LinkTo("http://assets.vendor.example/QSG/E3C_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click

        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' Expands the form to the bottom of GroupBox23, plus the OS offset and a 20-pixel
            ' margin; LESS shrinks it back to the bottom of GroupBox1.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = GroupBox1.Top + GroupBox1.Height + frmBASE.OSOffset
        End If

    End Sub
End Class
