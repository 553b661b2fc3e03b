' Drives a two-channel PWM controller from a form, sending byte frames through WriteBytesAPI and
' reading replies through ReadByteAPI and ReadBytesAPI. PwmArray holds the two channel sliders,
' and five SliderData options choose which setting they edit. Picking an option reads that setting
' from the device into the sliders. Moving a slider writes it back. Store and Load buttons copy
' slider values to and from storage addresses through PutEE_Extended and GetEE_Extended. Store
' runs between StoreSetup and StoreCancel. Every exchange is echoed in the footer by CMD_Data, and
' frm02Channel_Load must build PwmArray before any handler indexes it.
Imports ConfigurationUtility

Public Class frm02Channel

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Index 0 is PWMM_1 and index 1 is PWMM_2. Its Value properties are reached late-bound, so
    ''' every loop below relies on both entries being sliders.
    ''' </summary>
    Private PwmArray As ArrayList
    ''' <summary>
    ''' Set only by the SliderData1 read, so Store1 can refuse to save when that read failed.
    ''' </summary>
    Private Buffer1ReadFailed As Boolean
    ''' <summary>
    ''' Highest channel index rather than a count: loops run 0 To Channels, covering two sliders,
    ''' and reads ask for Channels + 1 = 2 bytes.
    ''' </summary>
    Private Channels As Integer = 1
    ''' <summary>
    ''' Both flags are copied from frmBASE when the form is constructed, so later changes on frmBASE
    ''' are not seen by an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public APICapable As Boolean = frmBASE.APICapable

    Private Sub frm02Channel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting SliderData2 checks it, which raises its CheckedChanged handler and reads the
        ' buffer values into the sliders. CheckMode then queries the device mode, so the form
        ' talks to the device as soon as it opens.
        If UsingAPI = True Then Me.Text = Me.Text + " (API Mode)"
        PwmArray = New ArrayList
        PwmArray.Add(PWMM_1)
        PwmArray.Add(PWMM_2)

        SliderData2.Checked = True
        CheckMode()
    End Sub
    ''' <summary>
    ''' Returns the single reply byte from ReadByteAPI. Callers treat -1 as no reply.
    ''' </summary>
    Public Function Confirm()
        Return ReadByteAPI(Me.NCDComponent1, UsingAPI)
    End Function
    ''' <summary>
    ''' One handler serves the all-channels slider and both channel sliders. Each frame carries the
    ''' slider id and value, and its last byte (1 to 5) matches the SliderData option that is
    ''' checked. For example, moving PWMM_1 to 40 in the buffer option sends 253, id, 40, 2. The
    ''' reply is read through Confirm before the footer is updated. When id is 0, the PWMM_ALL value
    ''' is copied onto each channel slider so the display follows the value just sent.
    ''' </summary>
    Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_ALL.OnScrollChange, PWMM_1.OnScrollChange, PWMM_2.OnScrollChange

        Dim confirms As Integer
        If SliderData1.Checked = True Then
                WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, id, value, 1})
                confirms = Confirm()
            CMD_Data("Control PWM Output:", "", False)

            If id = 0 Then
                For I = 0 To Channels
                    PwmArray(I).value = PWMM_ALL.Value
                Next
            End If
        End If
        If SliderData2.Checked = True Then
                WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, id, value, 2})
                confirms = Confirm()
                CMD_Data("Control PWM Buffer:", "", False)
                If id = 0 Then
                    For I = 0 To Channels
                        PwmArray(I).value = PWMM_ALL.Value
                    Next
                End If
        End If
        If SliderData3.Checked = True Then
                WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, id, value, 3})
                confirms = Confirm()
                CMD_Data("Control On Speed:", "", False)
                If id = 0 Then
                    For I = 0 To Channels
                        PwmArray(I).value = PWMM_ALL.Value
                    Next
                End If
            End If
        If SliderData4.Checked = True Then
                WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, id, value, 4})
                confirms = Confirm()
                CMD_Data("Control Off Speed:", "", False)
                If id = 0 Then
                    For I = 0 To Channels
                        PwmArray(I).value = PWMM_ALL.Value
                    Next
                End If
            End If

        If SliderData5.Checked = True Then
                WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, id, value, 5})
                confirms = Confirm()
                CMD_Data("Control On and Off Speed:", "", False)
                If id = 0 Then
                    For I = 0 To Channels
                        PwmArray(I).value = PWMM_ALL.Value
                    Next
                End If
            End If
    End Sub
    ''' <summary>
    ''' Takes a 1-based channel id: id 1 updates PwmArray(0), which is PWMM_1.
    ''' </summary>
    Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)
        PwmArray(id - 1).value = value
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim frmACTuning As New frmACTuning
        frmACTuning.NCDComponent1 = Me.NCDComponent1
        frmACTuning.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each option handler relabels the slider ends, asks for Channels + 1 bytes of the chosen
    ''' setting and loads them into the sliders in channel order. Only this first handler records a
    ''' failed read.
    ''' </summary>
    Private Sub SliderData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged
        Label1.Text = "PWM Output Level Low"
        Label3.Text = "PWM Output Level High"
        Label2.Text = "PWM Output Level Low"
        Label4.Text = "PWM Output Level High"
        Try
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 1, Channels + 1})
            ' A Nothing result leaves the sliders unchanged. An exception skips the footer update
            ' and is absorbed by the Catch.
            Dim dat = ReadBytesAPI(Me.NCDComponent1, UsingAPI, Channels + 1)
            Buffer1ReadFailed = dat Is Nothing

            If dat IsNot Nothing Then
                For I = 0 To Channels
                    PwmArray(I).value = dat(I)
                Next
            End If
            CMD_Data("Reading Buffer 1:", "", False)
        Catch
            Buffer1ReadFailed = True
        End Try
    End Sub
    Private Sub SliderData2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged
        Label1.Text = "PWM Buffer Level Low"
        Label3.Text = "PWM Buffer Level High"
        Label2.Text = "PWM Buffer Level Low"
        Label4.Text = "PWM Buffer Level High"
        Try
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 2, Channels + 1})
            Dim dat = ReadBytesAPI(Me.NCDComponent1, UsingAPI, Channels + 1)
            ' Read failures here leave the sliders as they were and are otherwise ignored, unlike
            ' the SliderData1 handler.
            If dat IsNot Nothing Then
                For I = 0 To Channels
                    PwmArray(I).value = dat(I)
                Next
            End If
            CMD_Data("Reading Buffer 2:", "", False)
        Catch
        End Try
    End Sub
    Private Sub SliderData3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged
        Label1.Text = "PWM On-Time is Faster"
        Label3.Text = "PWM On-Time is Slower"
        Label2.Text = "PWM On-Time is Faster"
        Label4.Text = "PWM On-Time is Slower"
        Try
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 3, Channels + 1})
            Dim dat = ReadBytesAPI(Me.NCDComponent1, UsingAPI, Channels + 1)
            If dat IsNot Nothing Then
                For I = 0 To Channels
                    PwmArray(I).value = dat(I)
                Next
            End If
            CMD_Data("Reading Buffer 3:", "", False)
        Catch
        End Try
    End Sub
    Private Sub SliderData4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged
        Label1.Text = "PWM Off-Time is Faster"
        Label3.Text = "PWM Off-Time is Slower"
        Label2.Text = "PWM Off-Time is Faster"
        Label4.Text = "PWM Off-Time is Slower"
        Try
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 4, Channels + 1})
            Dim dat = ReadBytesAPI(Me.NCDComponent1, UsingAPI, Channels + 1)
            If dat IsNot Nothing Then
                For I = 0 To Channels
                    PwmArray(I).value = dat(I)
                Next
            End If
            CMD_Data("Reading Buffer 4:", "", False)
        Catch
        End Try
    End Sub
    Private Sub SliderData5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged
        Label1.Text = "PWM Speed is Faster"
        Label3.Text = "PWM Speed is Slower"
        Label2.Text = "PWM Speed is Faster"
        Label4.Text = "PWM Speed is Slower"

        Try
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 1, 0, 5, Channels + 1})
            Dim dat = ReadBytesAPI(Me.NCDComponent1, UsingAPI, Channels + 1)
            If dat IsNot Nothing Then
                For I = 0 To Channels
                    PwmArray(I).value = dat(I)
                Next
            End If
            CMD_Data("Reading Buffer 5:", "", False)
        Catch
        End Try
    End Sub
    Private Sub FastFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmFastFX As New frmFastFX
        frmFastFX.NCDComponent1 = Me.NCDComponent1
        frmFastFX.ShowDialog()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Reports As New frmExcel32
        Reports.ShowDialog()
    End Sub
    ''' <summary>
    ''' Reads one stored byte at Addr, using a different command form depending on APICapable. A -1
    ''' reply becomes 0, so a failed read shows as 0 on the slider.
    ''' </summary>
    Public Function GetEE_Extended(ByVal Addr As Integer)
        If (APICapable = False) Then
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {254, 53, Addr, 1})
        Else
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {254, 55, Addr})
        End If
        Dim retVal = Confirm()
        If (retVal = -1) Then retVal = 0
        Return retVal
    End Function
    ''' <summary>
    ''' Writes Dat at Addr and returns the reply from Confirm, which callers here discard.
    ''' </summary>
    Public Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)
        If (APICapable = False) Then
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {254, 54, Addr, Dat, 1})
        Else
            WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {254, 56, Addr, Dat})
        End If
        Return Confirm()
    End Function
    Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click
        DisableButtons()
        StoreSetup()
        SliderData1.Checked = True
        ' StoreCancel still runs on failure, so the setup state is not left in place.
        If Buffer1ReadFailed Then
            StoreCancel()
            EnableButtons()
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        Refresh()
        For I = 0 To Channels
            PutEE_Extended((16 + I), PwmArray(I).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click
        DisableButtons()
        SliderData1.Checked = True
        Refresh()
        Dim confirms As Integer
        For I = 0 To Channels
            confirms = GetEE_Extended((16 + I))
            PwmArray(I).value = confirms
        Next
        EnableButtons()
    End Sub
    Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click
        DisableButtons()
        StoreSetup()
        SliderData2.Checked = True
        Refresh()
        ' Set 2 uses base address 64; sets 3 and 4 use 112 and 160, so each set occupies its own
        ' block of addresses.
        For I = 0 To Channels
            PutEE_Extended((64 + I), PwmArray(I).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click
        DisableButtons()
        SliderData2.Checked = True
        Refresh()
        Dim confirms As Integer
        For I = 0 To Channels
            confirms = GetEE_Extended((64 + I))
            PwmArray(I).value = confirms
        Next
        EnableButtons()
    End Sub
    Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click
        DisableButtons()
        StoreSetup()
        SliderData3.Checked = True
        Refresh()
        For I = 0 To Channels
            PutEE_Extended((112 + I), PwmArray(I).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click
        DisableButtons()
        SliderData3.Checked = True
        Refresh()
        Dim confirms As Integer
        For I = 0 To Channels
            confirms = GetEE_Extended((112 + I))
            PwmArray(I).value = confirms
        Next
        EnableButtons()
    End Sub
    Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click
        DisableButtons()
        StoreSetup()
        SliderData4.Checked = True
        Refresh()
        For I = 0 To Channels
            PutEE_Extended((160 + I), PwmArray(I).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub
    Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click
        DisableButtons()
        SliderData4.Checked = True
        Refresh()
        Dim confirms As Integer
        For I = 0 To Channels
            confirms = GetEE_Extended((160 + I))
            PwmArray(I).value = confirms
        Next
        EnableButtons()
    End Sub
    ''' <summary>
    ''' The combined on/off speed set has no block of its own: each value is written to both the
    ''' on-speed block (112) and the off-speed block (160).
    ''' </summary>
    Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click
        DisableButtons()
        StoreSetup()
        SliderData5.Checked = True
        Refresh()
        For I = 0 To Channels
            PutEE_Extended((112 + I), PwmArray(I).value)
            PutEE_Extended((160 + I), PwmArray(I).value)
        Next
        StoreCancel()
        EnableButtons()
    End Sub

    ''' <summary>
    ''' Loads the combined set only while the on-speed and off-speed blocks agree. For example,
    ''' channel 0 reading 30 at 112 and 30 at 160 sets the slider to 30. At the first mismatch,
    ''' Load5 is disabled and the remaining sliders keep their values.
    ''' </summary>
    Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click
        SliderData5.Checked = True
        Refresh()
        Dim confirms1, confirms2 As Integer
        For I = 0 To Channels
            confirms1 = GetEE_Extended((112 + I))
            confirms2 = GetEE_Extended((160 + I))
            If (confirms1 <> confirms2) Then
                Load5.Enabled = False
                Refresh()
                Exit For
            Else
                PwmArray(I).value = confirms1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Marked one-way, so the footer reports that no bytes were received and no reply is read.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 99})
        CMD_Data("Reboot Device", "", True)
    End Sub
    Private Sub AllDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllDown.Click
        WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 148})
        Dim confirms As Integer = Confirm()
        CMD_Data("All Channels Down", "", False)
    End Sub
    Private Sub AllUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllUp.Click
        WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 149})
        Dim confirms As Integer = Confirm()
        CMD_Data("All Channels Up", "", False)
    End Sub
    Private Sub AllOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOff.Click
        ' AllOff and AllOn send the same frame except for the final byte, 0 versus 255.
        WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 0, 0})
        Dim confirms As Integer = Confirm()
        CMD_Data("All Channels Off", "", False)
    End Sub

    Private Sub AllOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllOn.Click
        WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {253, 0, 255})
        Dim confirms As Integer = Confirm()
        CMD_Data("All Channels On", "", False)
    End Sub

#Region "FOOTER"
    ''' <summary>
    ''' Fills the footer from the last transmit and receive strings kept by the communication
    ''' helpers, so it must be called after the exchange it describes. OneWay replaces the receive
    ''' text with a fixed note.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description + "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
        End If
        CMD_Transmit.Text = (GetLastTransmitString())
        If OneWay = False Then
            CMD_Receive.Text = (GetLastReceivingString())
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub
    ''' <summary>
    ''' Any failure to start the process is swallowed, so a bad address does nothing visible.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.devicemaker.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' Toggles between a tall layout ending below GroupBox23 and a short one ending below AllDown.
    ''' Both heights add frmBASE.OSOffset.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = AllDown.Top + AllDown.Height + frmBASE.OSOffset
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The mode dialog is modal, so CheckMode runs only after it closes and the button then shows
    ''' the mode the device now reports.
    ''' </summary>
    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim frm As New frmDeviceMode
        frm.NCDComponent1 = Me.NCDComponent1
        frm.ShowDialog()
        CheckMode()
        Refresh()
    End Sub
    ''' <summary>
    ''' Queries the device mode and reads one byte. A reply of 85 or 86 recolours and relabels
    ''' btnChangeMode. Any other non-negative reply leaves the button as it was, and -1 shows a
    ''' communication error.
    ''' </summary>
    Public Sub CheckMode()
        WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {254, 33})

        Dim retData = ReadByteAPI(Me.NCDComponent1, UsingAPI)

        If retData = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else

            If (retData = 85) Then
                btnChangeMode.BackColor = System.Drawing.Color.Lime
                btnChangeMode.Text = "Run Mode"
            End If
            If (retData = 86) Then
                btnChangeMode.BackColor = System.Drawing.Color.LightPink
                btnChangeMode.Text = "Configuration Mode"
            End If
        End If
    End Sub

    ''' <summary>
    ''' StoreSetup and StoreCancel send the same frame apart from its last byte, 60 versus 0. Each
    ''' reads the reply and pauses 500 ms before re-checking the mode, so the button shows the state
    ''' that follows the command.
    ''' </summary>
    Sub StoreSetup()
        WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 86, 60})
        Dim confirms As Integer = ReadByteAPI(Me.NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub
    Sub StoreCancel()
        WriteBytesAPI(Me.NCDComponent1, UsingAPI, New Byte() {254, 33, 140, 86, 0})
        Dim confirms As Integer = ReadByteAPI(Me.NCDComponent1, UsingAPI)
        Threading.Thread.Sleep(500)
        CheckMode()
        Refresh()
    End Sub
    ''' <summary>
    ''' Locks every Store and Load button so a second save or load cannot start while one is talking
    ''' to the device.
    ''' </summary>
    Sub DisableButtons()
        Store1.Enabled = False
        Store2.Enabled = False
        Store3.Enabled = False
        Store4.Enabled = False
        Store5.Enabled = False
        Load1.Enabled = False
        Load2.Enabled = False
        Load3.Enabled = False
        Load4.Enabled = False
        Load5.Enabled = False
    End Sub
    ''' <summary>
    ''' Re-enables all ten buttons, including Load5 if a mismatch on the combined set disabled it.
    ''' </summary>
    Sub EnableButtons()
        Store1.Enabled = True
        Store2.Enabled = True
        Store3.Enabled = True
        Store4.Enabled = True
        Store5.Enabled = True
        Load1.Enabled = True
        Load2.Enabled = True
        Load3.Enabled = True
        Load4.Enabled = True
        Load5.Enabled = True
    End Sub
End Class
