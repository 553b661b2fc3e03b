' Reads, selects, disables and stores a device number on a controller by writing command bytes
' through NCDLib and, where a reply is expected, reading one byte back. GetE3CDeviceNumber runs on
' load and from the read button: it writes the query, and Confirm reads the reply. The result
' fills TextBox3 and the E3C scroll bar, and E3C_Scroll keeps the text box in step with the bar.
' After each command, CMD_Data copies NCDLib's last transmitted and received strings into the
' display labels, so it is called after the write and any read. UsingAPI picks the framing for
' most NCDLib calls and must be set before the form loads.
Imports ConfigurationUtility
Public Class frmE3CStandard
    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean = False
    Private Sub frmE3C_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI Then
            Text = Text & " (API Mode)"
        End If
        Dim DeviceNumber As Integer = GetE3CDeviceNumber()
        If DeviceNumber >= 0 Then
            TextBox3.Text = DeviceNumber
            E3C.Value = Int(TextBox3.Text)
        End If
    End Sub


    Function Confirm()


        ' Reads the single reply byte owed to the write that came just before; callers treat a
        ' result below zero as no response.
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        ' Lets pending window messages run after the blocking read, before the value goes back to
        ' the caller.
        Application.DoEvents()


    End Function

    Private Sub chkE3CHint_CheckedChanged(sender As Object, e As EventArgs)

        GroupBox1.Visible = True

    End Sub

    Private Sub E3C_Scroll(sender As Object, e As ScrollEventArgs) Handles E3C.Scroll
        TextBox3.Text = E3C.Value.ToString
    End Sub

    Private Sub btnEnableSelectedOnly_Click(sender As Object, e As EventArgs) Handles btnEnableSelectedOnly.Click

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HFC, E3C.Value)
        CMD_Data("Enable Selected Device ONLY:", "", False)

    End Sub

    Private Sub btnReadE3C_Click(sender As Object, e As EventArgs) Handles btnReadE3C.Click
        Dim DeviceNumber As Integer
        DeviceNumber = GetE3CDeviceNumber()
        If DeviceNumber >= 0 Then
            TextBox3.Text = DeviceNumber
            E3C.Value = Int(TextBox3.Text)
        End If
    End Sub

    Function GetE3CDeviceNumber()

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HF7)
        GetE3CDeviceNumber = Confirm()
        CMD_Data("Read E3C Device Number:", "", False)
        ' The negative value is still returned after the message; both callers skip updating
        ' TextBox3 and E3C when it is below zero.
        If GetE3CDeviceNumber < 0 Then
            MsgBox("Device Did Not Respond to Query.  Device may be too far away.")
        End If

    End Function

    Private Sub DisableAll_Click(sender As Object, e As EventArgs) Handles DisableAll.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HF9)
        CMD_Data("Disable All Devices", "", True)
    End Sub

    ''' <summary>
    ''' OneWay True means no reply was read, so a fixed message replaces NCDLib's last received
    ''' string, which would belong to an earlier command.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)


        CMD_Description.Text = Description
        If UsingAPI Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString & " Data Shown in API Format"
        Else
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        End If
        If Not OneWay Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If

        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Any exception from starting the process is swallowed, so a failed launch leaves the form
    ''' unchanged.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.example/QSG/E3C_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' Toggles between a full height ending 20 pixels below GroupBox23 and a compact height
            ' ending at GroupBox1's bottom, both plus frmBASE.OSOffset.
            Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Height = GroupBox1.Top + GroupBox1.Height + frmBASE.OSOffset
        End If
    End Sub

    Private Sub StoreE3CStandard_Click(sender As Object, e As EventArgs) Handles StoreE3CStandard.Click

        ' Or does not short-circuit, so CheckMode and IsOldProXR both send their queries on every
        ' click. A failed CheckMode shows its own message box before this one.
        If CheckMode() = &H56 Or IsOldProXR() = True Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HFF, E3C.Value)
            CMD_Data("Store E3C Device Number", "", True)
        Else
            MsgBox("Unable to Store E3C Device Number, Change the Program/Run Jumper on the controller to the Program Position and Try Again.")
        End If
    End Sub

    Private Function IsOldProXR() As Boolean
        Dim B1, B2, B3 As Integer
        IsOldProXR = False
        ' The probe runs only on a serial port at 38400 baud, and it always uses non-API framing
        ' whatever UsingAPI holds.
        If NCDComponent1.UsingComPort And NCDComponent1.BaudRate = 38400 Then 'Old ProXR Serial ONLY
            Try
                Dim ReadBuf() As Byte
                NCDLib.WriteBytesAPI(NCDComponent1, False, &HFE, &HF6)
                ReadBuf = NCDLib.ReadBytesAPI(NCDComponent1, False, 3)
                If ReadBuf IsNot Nothing Then
                    B1 = ReadBuf(0)
                    B2 = ReadBuf(1)
                    B3 = ReadBuf(2)
                    ' Only the first of the three reply bytes decides the result: 0 to 11, or
                    ' exactly 32, counts as a match. For example, a reply of 5 gives True and 12
                    ' gives False. No reply or any exception leaves False.
                    If B1 >= 0 And (B1 < 12 Or B1 = 32) Then
                        IsOldProXR = True
                    End If
                End If
            Catch

            End Try
        End If
    End Function

    Function CheckMode()

        Dim MODE As Integer

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21)
        MODE = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' -1 means no byte came back; it is still returned after the message, which fails the &H56
        ' test in StoreE3CStandard_Click.
        If MODE = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        End If
        CheckMode = MODE
    End Function

End Class
