' Polls up to three analog-input devices over the component's byte channel and shows their
' readings on meters. Each read button disables the controls, prepares the meters, then sends a
' three-byte framed read request to every checked device. It checks the reply's header byte and
' 8-bit checksum, then passes each channel's level to SetLevel at a per-device offset. This
' repeats while chkLoop stays checked; DoEvents lets the user clear it, and closing the form
' clears it too. The shared Checksum field and UsingAPI flag are used across handlers, and
' CMD_Data copies the last exchange into the command labels.
Imports System.ComponentModel
Imports ConfigurationUtility

Partial Public Class frmAD1216_Port2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads all 16 channels of each checked device as one byte per channel, in a loop that runs at
    ''' least once and ends when chkLoop is unchecked.
    ''' </summary>
    Private Sub BIT8C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8C.Click
        Dim Level(0 To 64) As Integer
        Dim count, K As Integer
        Dim REC_Data() As Byte
        ' Disabling the controls keeps the device selection and the other read buttons fixed while
        ' the loop pumps messages through DoEvents; chkLoop stays enabled so the loop can be
        ' stopped.
        Call DisableInterface()
        Call Setup8BitMeters()

        Do
            If (MD0.Checked = True) Then
                Dim DevAddr As Byte
                ' Address 8 gives the command byte &HC0 + 8 = &HC8; the second and third devices
                ' use 9 and 10, giving &HC9 and &HCA.
                DevAddr = 8
                Checksum = 0
                NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, { _
                                     &HFE, _
                                     CByte(&HC0 + DevAddr), _
                                     &H2
                                    })
                ' The expected reply is 18 bytes: the &HFE header at index 0, sixteen one-byte
                ' levels at 1 to 16, and the checksum at 17.
                REC_Data = NCDLib.ReadBytesAPI(Me.NCDComponent1, UsingAPI, 18)
                ' Runs after the read so the labels show both the request just sent and the reply
                ' just received, even when the reply is later rejected.
                Call CMD_Data("Read 8-Bit 16-Channels at a Time Framed Format Device 1:", "", False)
                If (REC_Data IsNot Nothing) Then
                    ' A reply that does not start with &HFE is dropped, and the meters keep the
                    ' values from the previous pass.
                    If (REC_Data(0) = &HFE) Then
                        Checksum += &HFE
                        For count = 0 To 15
                            Level(count) = REC_Data(count + 1)
                            Checksum += Level(count)
                        Next
                        ' The checksum is the low byte of the header plus all 16 levels; for
                        ' example, if all sixteen levels are 1, the sum is 254 + 16 = 270 = &H10E,
                        ' so byte 17 must be &H0E.
                        If ((Checksum And &HFF) = REC_Data(17)) Then
                            For K = 0 To 15
                                ' The first device fills meters 0 to 15, with 255 passed as the
                                ' full-scale value for 8-bit data.
                                Call SetLevel(K, Level(K), 255)
                            Next
                        End If
                    End If
                End If
            End If
            If (MD1.Checked = True) Then
                Dim DevAddr As Byte
                DevAddr = 9
                Checksum = 0
                NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, { _
                                     &HFE, _
                                     CByte(&HC0 + DevAddr), _
                                     &H2
                                    })
                REC_Data = NCDLib.ReadBytesAPI(Me.NCDComponent1, UsingAPI, 18)
                Call CMD_Data("Read 8-Bit 16-Channels at a Time Framed Format Device 2:", "", False)
                If (REC_Data IsNot Nothing) Then
                    If (REC_Data(0) = &HFE) Then
                        Checksum += &HFE
                        For count = 0 To 15
                            Level(count) = REC_Data(count + 1)
                            Checksum += Level(count)
                        Next
                        If ((Checksum And &HFF) = REC_Data(17)) Then
                            For K = 0 To 15
                                ' The offset of 16 places the second device on meters 16 to 31.
                                Call SetLevel(K + 16, Level(K), 255)
                            Next
                        End If
                    End If
                End If
            End If
            If (MD2.Checked = True) Then
                Dim DevAddr As Byte
                DevAddr = 10
                Checksum = 0
                NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, { _
                                     &HFE, _
                                     CByte(&HC0 + DevAddr), _
                                     &H2
                                    })
                REC_Data = NCDLib.ReadBytesAPI(Me.NCDComponent1, UsingAPI, 18)
                Call CMD_Data("Read 8-Bit 16-Channels at a Time Framed Format Device 3:", "", False)
                If (REC_Data IsNot Nothing) Then
                    If (REC_Data(0) = &HFE) Then
                        Checksum += &HFE
                        For count = 0 To 15
                            Level(count) = REC_Data(count + 1)
                            Checksum += Level(count)
                        Next
                        If ((Checksum And &HFF) = REC_Data(17)) Then
                            For K = 0 To 15
                                ' The offset of 32 places the third device on meters 32 to 47.
                                Call SetLevel(K + 32, Level(K), 255)
                            Next
                        End If
                    End If
                End If
            End If
            ' Refresh repaints the meters before the next pass, and DoEvents processes pending
            ' clicks so that clearing chkLoop or closing the form can end the loop.
            Me.Refresh()
            Application.DoEvents()
        Loop Until chkLoop.Checked = False
        ' Re-enables the controls only after the loop exits.
        Call EnableInterface()
    End Sub

    ''' <summary>
    ''' Same polling loop as the 8-bit handler, but each channel arrives as a two-byte pair, and
    ''' 4095 is passed as the full-scale value.
    ''' </summary>
    Private Sub BIT12C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT12C.Click
        Dim Level(0 To 64) As Integer
        Dim count, K As Integer
        Dim REC_Data() As Byte
        Call DisableInterface()
        Call Setup12BitMeters()

        Do
            If (MD0.Checked = True) Then
                Dim DevAddr As Byte
                ' Address 12 gives the command byte &HCC; the second and third devices use 13 and
                ' 14, giving &HCD and &HCE.
                DevAddr = 12
                Checksum = 0
                NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, { _
                                     &HFE, _
                                     CByte(&HC0 + DevAddr), _
                                     &H2
                                    })
                ' The expected reply is 34 bytes: the &HFE header, sixteen two-byte pairs at
                ' indexes 1 to 32, and the checksum at 33.
                REC_Data = NCDLib.ReadBytesAPI(Me.NCDComponent1, UsingAPI, 34)
                Call CMD_Data("Read 12-Bit 16-Channels at a Time Framed Format Device 1:", "", False)
                If (REC_Data IsNot Nothing) Then
                    If (REC_Data(0) = &HFE) Then
                        ' Seeding the sum with the header value gives the same total as the 8-bit
                        ' path, which starts from zero and then adds &HFE.
                        Checksum = &HFE
                        count = 0
                        ' K takes the values 1, 3, …, 31, so each pass joins bytes K and K+1
                        ' through ConvertWord into one level, while count advances from 0 to 15.
                        For K = 1 To 32 Step 2
                            Level(count) = ConvertWord(REC_Data(K), REC_Data(K + 1))
                            Checksum += REC_Data(K)
                            Checksum += REC_Data(K + 1)
                            count += 1
                        Next
                        ' Both bytes of every pair are added to the sum, so the low byte of the
                        ' header plus all 32 data bytes must equal byte 33.
                        If ((Checksum And &HFF) = REC_Data(33)) Then
                            For K = 0 To 15
                                Call SetLevel(K, Level(K), 4095)
                            Next
                        End If
                    End If
                End If
            End If
            If (MD1.Checked = True) Then
                Dim DevAddr As Byte
                DevAddr = 13
                Checksum = 0
                NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, { _
                                     &HFE, _
                                     CByte(&HC0 + DevAddr), _
                                     &H2
                                    })
                REC_Data = NCDLib.ReadBytesAPI(Me.NCDComponent1, UsingAPI, 34)
                Call CMD_Data("Read 12-Bit 16-Channels at a Time Framed Format Device 2:", "", False)
                If (REC_Data IsNot Nothing) Then
                    If (REC_Data(0) = &HFE) Then
                        Checksum = &HFE
                        count = 0
                        For K = 1 To 32 Step 2
                            Level(count) = ConvertWord(REC_Data(K), REC_Data(K + 1))
                            Checksum += REC_Data(K)
                            Checksum += REC_Data(K + 1)
                            count += 1
                        Next
                        If ((Checksum And &HFF) = REC_Data(33)) Then
                            For K = 0 To 15
                                Call SetLevel(K + 16, Level(K), 4095)
                            Next
                        End If
                    End If
                End If
            End If
            If (MD2.Checked = True) Then
                Dim DevAddr As Byte
                DevAddr = 14
                Checksum = 0
                NCDLib.WriteBytesAPI(Me.NCDComponent1, UsingAPI, { _
                                     &HFE, _
                                     CByte(&HC0 + DevAddr), _
                                     &H2
                                    })
                REC_Data = NCDLib.ReadBytesAPI(Me.NCDComponent1, UsingAPI, 34)
                Call CMD_Data("Read 12-Bit 16-Channels at a Time Framed Format Device 3:", "", False)
                If (REC_Data IsNot Nothing) Then
                    If (REC_Data(0) = &HFE) Then
                        Checksum = &HFE
                        count = 0
                        For K = 1 To 32 Step 2
                            Level(count) = ConvertWord(REC_Data(K), REC_Data(K + 1))
                            Checksum += REC_Data(K)
                            Checksum += REC_Data(K + 1)
                            count += 1
                        Next
                        If ((Checksum And &HFF) = REC_Data(33)) Then
                            For K = 0 To 15
                                Call SetLevel(K + 32, Level(K), 4095)
                            Next
                        End If
                    End If
                End If
            End If
            Me.Refresh()
            Application.DoEvents()
        Loop Until chkLoop.Checked = False
        Call EnableInterface()
    End Sub

    ''' <summary>
    ''' Turns off the three device checkboxes and all six read buttons; EnableInterface turns on
    ''' exactly the same set.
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

    Private Sub frmAD1216_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Adds a suffix to the title so the user can see that replies are shown in API format.
        If (UsingAPI = True) Then
            Me.Text = Me.Text + " (API Mode)"
        End If
    End Sub

    Private Sub frmAD1216_Port2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Ends any running read loop when the form closes.
        chkLoop.Checked = False
    End Sub

    ''' <summary>
    ''' Fills the command labels from the library's last transmit and receive strings, so it must be
    ''' called after the exchange it describes.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If (UsingAPI = False) Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + "  Data Shown in API Format"
        End If

        ' For a one-way command, the transmit box shows a fixed message instead of the last
        ' transmit string; the receive box is filled either way.
        If (OneWay = False) Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If

        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Opens the address with the system's default handler; any exception from the launch is
    ''' ignored, so a failed launch leaves the form unchanged.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Call System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Call LinkTo("http://assets.example/QSG/AD1216_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' The button text holds the current state: "MORE" expands the form down to GroupBox23, and
        ' "LESS" shrinks it back to just below Label49, with frmBASE.OSOffset added in both cases.
        If (MORE.Text = "MORE") Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = Label49.Top + Label49.Height + frmBASE.OSOffset
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, _
    ByVal e As DoWorkEventArgs)
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, _
    ByVal e As ProgressChangedEventArgs)
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, _
    ByVal e As RunWorkerCompletedEventArgs)
    End Sub

End Class
