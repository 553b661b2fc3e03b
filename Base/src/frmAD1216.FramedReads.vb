' Polls up to three analog input devices through NCDLib in framed mode and draws the returned
' channel values on the form's meters, at 8-bit or 12-bit resolution. Each read button sends a
' two-byte command and reads a fixed-length frame. It checks the frame's 0xFE header and its
' checksum, and only then passes the 16 values to SetLevel with a meter offset of 0, 16 or 32 for
' each device. The read loop repeats while chkLoop is checked and pumps messages with DoEvents so
' the user can stop it. DisableInterface and EnableInterface bracket the loop so no other read can
' start meanwhile. Closing the form clears chkLoop, and CMD_Data copies the last transmitted and
' received bytes into the command panel.
Imports System.ComponentModel
Imports ConfigurationUtility

Partial Public Class frmAD1216
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each selected device gets the command 0xFE, 0xC0 + Data, where Data is 8, 9 or 10 for
    ''' devices 1 to 3, giving 0xC8, 0xC9 or 0xCA. The device answers with 18 bytes: 0xFE, then 16
    ''' channel bytes, then a checksum byte.
    ''' </summary>
    Private Sub BIT8C_Click(sender As Object, e As EventArgs) Handles BIT8C.Click
        Dim Data As Byte
        Dim DevDataIn() As Byte
        ' Only indexes 0 to 15 are filled, and the same buffer is reused for each selected device
        ' in turn.
        Dim AnalogLevels(64) As Integer

        DisableInterface()
        Setup8BitMeters()

        ' Do...Loop While tests chkLoop only at the end, so one full pass always runs even when
        ' looping is off.
        Do

            If MD0.Checked = True Then

                Data = 8
                ' Checksum is a shared field, so it must be reset before each frame or sums would
                ' carry over between devices and passes.
                Checksum = 0

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Data})

                DevDataIn = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

                CMD_Data("Read 8-Bit 16-Channels at a Time Framed Format Device 1:", "", False)

                ' A Nothing result skips this device for this pass, and its meters keep their
                ' previous values.
                If DevDataIn IsNot Nothing Then

                    If DevDataIn(0) = &HFE Then

                        Checksum += &HFE

                        For I = 0 To 15
                            AnalogLevels(I) = DevDataIn(I + 1)
                            Checksum += AnalogLevels(I)
                        Next

                        ' Only the low byte of the sum is compared. For example, header 254 plus
                        ' sixteen channels of 1 gives 270, and 270 And 255 = 14, so DevDataIn(17)
                        ' must be 14 for the meters to update. A failed check discards the whole
                        ' frame.
                        If (Checksum And 255) = DevDataIn(17) Then

                            For I = 0 To 15
                                ' Full scale is 255, the largest value one byte can carry.
                                SetLevel(I, AnalogLevels(I), 255)
                            Next

                        End If

                    End If

                End If

            End If

            If MD1.Checked = True Then

                Data = 9
                Checksum = 0

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Data})

                DevDataIn = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

                CMD_Data("Read 8-Bit 16-Channels at a Time Framed Format Device 2:", "", False)


                If DevDataIn IsNot Nothing Then

                    If DevDataIn(0) = &HFE Then

                        Checksum += &HFE

                        For I = 0 To 15
                            AnalogLevels(I) = DevDataIn(I + 1)
                            Checksum += AnalogLevels(I)
                        Next

                        If (Checksum And 255) = DevDataIn(17) Then

                            For I = 0 To 15
                                ' Offset 16 puts device 2 on meters 16 to 31.
                                SetLevel(I + 16, AnalogLevels(I), 255)
                            Next

                        End If

                    End If

                End If

            End If

            If MD2.Checked = True Then

                Data = 10
                Checksum = 0

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Data})

                DevDataIn = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 18)

                CMD_Data("Read 8-Bit 16-Channels at a Time Framed Format Device 3:", "", False)


                If DevDataIn IsNot Nothing Then

                    If DevDataIn(0) = &HFE Then

                        Checksum += &HFE

                        For I = 0 To 15
                            AnalogLevels(I) = DevDataIn(I + 1)
                            Checksum += AnalogLevels(I)
                        Next

                        If (Checksum And 255) = DevDataIn(17) Then

                            For I = 0 To 15
                                ' Offset 32 puts device 3 on meters 32 to 47.
                                SetLevel(I + 32, AnalogLevels(I), 255)
                            Next

                        End If

                    End If

                End If

            End If

            ' Refresh repaints the meters, and DoEvents handles pending input so that unchecking
            ' chkLoop or closing the form can end the loop.
            Refresh()
            Application.DoEvents()

        Loop While chkLoop.Checked = True

        EnableInterface()

    End Sub

    ''' <summary>
    ''' This is the 12-bit version of the read. Data 12, 13 and 14 give the commands 0xCC, 0xCD and
    ''' 0xCE. The reply is 34 bytes: the 0xFE header, 16 two-byte values, and the checksum at index
    ''' 33.
    ''' </summary>
    Private Sub BIT12C_Click(sender As Object, e As EventArgs) Handles BIT12C.Click
        Dim Data As Byte
        Dim DevDataIn() As Byte
        Dim AnalogLevels(64) As Integer
        Dim CurIndex As Integer

        DisableInterface()
        Setup12BitMeters()
        Do
            If MD0.Checked = True Then
                Data = 12
                Checksum = 0
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Data})
                DevDataIn = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)
                CMD_Data("Read 12-Bit 16-Channels at a Time Framed Format Device 1:", "", False)
                If DevDataIn IsNot Nothing Then
                    If DevDataIn(0) = &HFE Then
                        ' Here the header value is assigned rather than added after the reset,
                        ' which gives the same starting sum.
                        Checksum = &HFE
                        CurIndex = 0
                        For I = 1 To 32 Step 2
                            AnalogLevels(CurIndex) = ConvertWord(DevDataIn(I), DevDataIn(I + 1))
                            Checksum += DevDataIn(I)
                            Checksum += DevDataIn(I + 1)
                            CurIndex += 1
                        Next

                        If (Checksum And 255) = DevDataIn(33) Then
                            For I = 0 To 15
                                ' UInt16.MaxValue >> 4 is 65535 >> 4 = 4095, the 12-bit full
                                ' scale.
                                SetLevel(I, AnalogLevels(I), UInt16.MaxValue >> 4)
                            Next
                        End If
                    End If
                End If
            End If

            If MD1.Checked = True Then
                Data = 13
                Checksum = 0
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Data})
                DevDataIn = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)
                CMD_Data("Read 12-Bit 16-Channels at a Time Framed Format Device 2:", "", False)
                If DevDataIn IsNot Nothing Then
                    If DevDataIn(0) = &HFE Then
                        Checksum = &HFE
                        CurIndex = 0
                        For I = 1 To 32 Step 2
                            AnalogLevels(CurIndex) = ConvertWord(DevDataIn(I), DevDataIn(I + 1))
                            Checksum += DevDataIn(I)
                            Checksum += DevDataIn(I + 1)
                            CurIndex += 1
                        Next

                        If (Checksum And 255) = DevDataIn(33) Then
                            For I = 0 To 15
                                SetLevel(I + 16, AnalogLevels(I), UInt16.MaxValue >> 4)
                            Next
                        End If
                    End If
                End If
            End If

            If MD2.Checked = True Then
                Data = 14
                Checksum = 0
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HC0 + Data})
                DevDataIn = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 34)
                CMD_Data("Read 12-Bit 16-Channels at a Time Framed Format Device 3:", "", False)
                If DevDataIn IsNot Nothing Then
                    If DevDataIn(0) = &HFE Then
                        Checksum = &HFE
                        CurIndex = 0
                        For I = 1 To 32 Step 2
                            AnalogLevels(CurIndex) = ConvertWord(DevDataIn(I), DevDataIn(I + 1))
                            Checksum += DevDataIn(I)
                            Checksum += DevDataIn(I + 1)
                            CurIndex += 1
                        Next

                        If (Checksum And 255) = DevDataIn(33) Then
                            For I = 0 To 15
                                SetLevel(I + 32, AnalogLevels(I), UInt16.MaxValue >> 4)
                            Next
                        End If
                    End If
                End If
            End If
            Refresh()
            Application.DoEvents()
        Loop While chkLoop.Checked = True
        EnableInterface()

    End Sub

    ''' <summary>
    ''' Turning off the device checkboxes and all six read buttons means that while DoEvents runs
    ''' inside a read loop, no second read handler can start and the device selection cannot change
    ''' mid-loop.
    ''' </summary>
    Public Sub DisableInterface()

        MD0.Enabled = False
        MD1.Enabled = False
        MD2.Enabled = False

        BIT8A.Enabled = False
        BIT8B.Enabled = False
        BIT8C.Enabled = False
        BIT12A.Enabled = False
        BIT12B.Enabled = False
        BIT12C.Enabled = False

    End Sub

    ''' <summary>
    ''' Restores exactly the controls DisableInterface turned off. It runs only after a read loop
    ''' exits.
    ''' </summary>
    Public Sub EnableInterface()

        MD0.Enabled = True
        MD1.Enabled = True
        MD2.Enabled = True

        BIT8A.Enabled = True
        BIT8B.Enabled = True
        BIT8C.Enabled = True
        BIT12A.Enabled = True
        BIT12B.Enabled = True
        BIT12C.Enabled = True

    End Sub

    Private Sub frmAD1216_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            ' Appends a marker to the title so the user can tell that API framing is in use.
            Me.Text = Me.Text + " (API Mode)"
        End If


    End Sub

    Private Sub frmAD1216_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Ends any running read loop when the form closes.
        chkLoop.Checked = False
    End Sub

    ''' <summary>
    ''' Fills the command panel from NCDLib's last-transmit and last-receive strings, so call it
    ''' right after the exchange it describes. With OneWay True the transmit box shows a fixed
    ''' message instead, and Component goes into CMD_Method.
    ''' </summary>
    Public Sub CMD_Data(Description As String, Component As String, OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + "  " + "Data Shown in API Format"
        End If
        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        Else

            CMD_Transmit.Text = "No Bytes Received from This Command"

        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    Public Sub LinkTo(ByVal Address As String)
        '------------------------------------------------------------------------------------------------------------------------------------------------------'
        '   INPUTS          Address                 -   This is a string that contains an address that represents a web page, a dir, an e-mail, etc '
        '------------------------------------------------------------------------------------------------------------------------------------------------------'
        '   OUTPUTS         None                                                                                                                            '
        '------------------------------------------------------------------------------------------------------------------------------------------------------'
        '   EXECUTION       This subroutine executes a procedure call that attempts to execute a program against the address specified in an online container'
        '=======================================================================================================
        '   REVISION History
        '                   1.0     Original
        '
        '-------------------------------------------------------------------------------------------------------
        Try
            ' Any exception from Process.Start is caught and ignored, so a failure to open the
            ' address is silent.
            Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' Opens the quick start guide through LinkTo.
        LinkTo("http://assets.vendor.example/QSG/AD1216_Quick_Start_Guide.pdf")

    End Sub

    ''' <summary>
    ''' The button text holds the state. The expanded height reaches the bottom of GroupBox23 plus a
    ''' 20-pixel margin, and the collapsed height ends at Label49. Both add frmBASE.OSOffset.
    ''' </summary>
    Private Sub MORE_Click(sender As Object, e As EventArgs) Handles MORE.Click

        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = Label49.Top + Label49.Height + frmBASE.OSOffset
        End If

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        ' Do nothing.
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs)

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)

    End Sub


End Class
