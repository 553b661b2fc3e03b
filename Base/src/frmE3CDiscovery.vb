''' <summary>
''' Lists the devices that answer a broadcast query over NCDComponent1. Each discovery handler sends
''' a three-byte command and then polls the reply stream one byte at a time. For each reply whose
''' checksum matches, it adds the zero-padded device number to Devices. The loop runs until Cancel
''' is set by the cancel button, by closing the form or by a valid reply from device 0, and the
''' buttons are disabled meanwhile. Selecting an entry turns its first three characters back into
''' frmE3C's device number.
''' </summary>
Public Class frmE3CDiscovery


    ''' <summary>
    ''' The caller must assign this before either discovery button is used, since GetByte reads from
    ''' it directly.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    Public Cancel As Boolean

    Public UsingAPI As Boolean = False

    'This routine searches for devices using the Global Get Device # command
    Private Sub Discover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Discover.Click

        Dim Count As Integer
        Dim Number As Integer
        Dim Temp(32) As Integer


        Devices.Items.Clear()

        Discover.Enabled = False
        Discover2.Enabled = False
        CancelDiscovery.Enabled = True

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HF7, &H1)

        Number = 0
        Cancel = False
        Do
            If GetByte() = &H55 Then
                Temp(1) = GetByte()
                Number = GetByte()
                ' A reply is &H55, the device number and a check byte equal to the low 8 bits of
                ' their sum. For device 5 the check is &H5A, and for device 200 it is 285 And &HFF
                ' = 29.
                If ((&H55 + Temp(1)) And &HFF) = Number Then
                    ' Device 0 is still listed, but this stops the loop after that pass.
                    If Temp(1) = 0 Then
                        Cancel = True
                    End If
                    ' The padding to three digits is what lets Devices_SelectedIndexChanged read
                    ' the number with Substring(0, 3).
                    If Temp(1) < 10 Then
                        Devices.Items.Add("00" + Temp(1).ToString)
                    ElseIf Temp(1) < 100 Then
                        Devices.Items.Add("0" + Temp(1).ToString)
                    Else
                        Devices.Items.Add(Temp(1).ToString)
                    End If
                End If
            End If


            ' DoEvents lets the CancelDiscovery click or a close set Cancel. Without it, the loop
            ' ends only on a reply from device 0.
            Application.DoEvents()
            Me.Refresh()
        Loop Until Cancel = True
        Discover.Enabled = True
        Discover2.Enabled = True
        CancelDiscovery.Enabled = False


    End Sub
    Public Function GetByte()
        ' With no declared return type, this returns Object, so the comparisons with &H55 and &H56
        ' rely on late binding.
        GetByte = NCDComponent1.ReadByte
    End Function
    Public Function Confirm()

        Confirm = NCDComponent1.ReadByte
        System.Windows.Forms.Application.DoEvents()

    End Function

    Private Sub CancelDiscovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelDiscovery.Click
        ' This only sets the flag, and the running loop checks it after its next DoEvents.
        Cancel = True
    End Sub

    Private Sub frmE3CDiscovery_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Cancel = True
    End Sub


    'This routine searches for devices using the Global Get Device # and Name command
    Private Sub Discover2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Discover2.Click


        Dim Temp(32) As Integer
        Dim Count As Integer
        Dim Number As Integer
        Dim Sum As Integer
        Dim DeviceName As String

        Devices.Items.Clear()
        Discover.Enabled = False
        Discover2.Enabled = False
        CancelDiscovery.Enabled = True

        NCDComponent1.Purge()
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HF7, &H2)

        Count = 0
        Sum = 0
        Cancel = False
        Do
            If GetByte() = &H56 Then
                DeviceName = Nothing
                Sum = 0
                ' A name reply holds 17 bytes after &H56: byte 1 is the device number and bytes 2
                ' to 17 form the name. Each reply rebuilds Sum from zero.
                For I = 1 To 17
                    Temp(I) = GetByte()
                    Sum += Temp(I)
                    If I > 1 Then
                        ' DeviceName starts as Nothing, and += treats it as an empty string.
                        DeviceName += Chr(Temp(I))
                    End If
                Next


                Count = GetByte()
                ' The check byte must equal the low 8 bits of &H56 plus all 17 bytes.
                If ((&H56 + Sum) And &HFF) = Count Then
                    If Temp(1) = 0 Then
                        Cancel = True
                    End If
                    If Temp(1) < 10 Then
                        Devices.Items.Add("00" + Temp(1).ToString + "   " + DeviceName)
                    ElseIf Temp(1) < 100 Then
                        Devices.Items.Add("0" + Temp(1).ToString + "   " + DeviceName)
                    Else
                        Devices.Items.Add(Temp(1).ToString + "   " + DeviceName)
                    End If
                End If
            End If

            Application.DoEvents()
            Me.Refresh()
        Loop Until Cancel = True

        Discover.Enabled = True
        Discover2.Enabled = True
        CancelDiscovery.Enabled = False
    End Sub

    Private Sub Devices_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Devices.SelectedIndexChanged

        ' This relies on the three-digit padding, so "007   Pump" gives 7.
        frmE3C.E3C.Value = CInt(Devices.Text.Substring(0, 3))
        frmE3C.TextBox3.Text = frmE3C.E3C.Value.ToString

    End Sub

    Private Sub frmE3CDiscovery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' UsingAPI must be set before the form loads for the title to show it.
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
    End Sub
End Class
