' Drives an eight-channel analog input board from a form. Each read button sends a two-byte
' command through WriteBytesAPI and reads the reply with GetByte, GetWord or ReadBytesAPI. The
' count goes into one of the AD1 to AD8 bars, CMD_Data logs the exchange, and RefreshText redraws
' the labels. The BIT8 and BIT10 choice selects one-byte 8-bit replies or two-byte 10-bit replies,
' and the bar maximum follows it. Every read handler runs its body once and repeats it while
' chkLoop stays checked, relying on DoEvents inside RefreshText to let the user clear the box.
Imports ConfigurationUtility.NCDLib

Partial Public Class frmAD8
    ''' <summary>
    ''' Connection passed to every WriteBytesAPI and ReadBytesAPI call on this form; it is public
    ''' and nothing in this class assigns it.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Taken from frmBASE.APISupport when the form is created; it is passed to every board call,
    ''' adds an API note to the description shown by CMD_Data, and adds a title suffix at load.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Reads all eight channels one at a time, sending a separate command and taking its reply
    ''' before the next, then refreshes the labels once per full pass. Single-channel codes are 149
    ''' plus the channel number in 8-bit mode and 157 plus it in 10-bit mode.
    ''' </summary>
    Private Sub btnReadOneInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadOneInput.Click
        ' Blocks every read button, so a click processed by DoEvents during the loop cannot start
        ' a second read whose commands and replies would interleave with this one.
        DisableInterface()

        If BIT8.Checked Then
            ' Do...Loop Until runs the pass at least once even when chkLoop is clear; the test
            ' comes after RefreshText so the DoEvents there has had a chance to clear the box.
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 150}) '150 - READ 8-BIT 1 CHANNEL
                ' The read follows the command so the byte taken is this channel's reply; CMD_Data
                ' comes after so its last transmitted and received strings describe this exchange.
                AD1.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 1:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 151}) '151 - READ 8-BIT 2 CHANNEL
                AD2.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 2:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 152}) '152 - READ 8-BIT 3 CHANNEL
                AD3.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 3:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 153}) '153 - READ 8-BIT 4 CHANNEL
                AD4.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 4:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 154}) '154 - READ 8-BIT 5 CHANNEL
                AD5.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 5:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 155}) '155 - READ 8-BIT 6 CHANNEL
                AD6.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 6:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 156}) '156 - READ 8-BIT 7 CHANNEL
                AD7.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 7:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 157}) '157 - READ 8-BIT 8 CHANNEL
                AD8.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 8:")
                ' Labels are redrawn once per pass, after all eight channels have been read.
                RefreshText()

            Loop Until chkLoop.Checked = False
        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 158}) '158 - READ 10-BIT 1 CHANNEL
                ' Two reply bytes, high byte first, combined by GetWord; a 10-bit reading spans 0
                ' to 1023.
                AD1.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 1:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 159}) '159 - READ 10-BIT 2 CHANNEL
                AD2.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 2:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 160}) '160 - READ 10-BIT 3 CHANNEL
                AD3.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 3:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 161}) '161 - READ 10-BIT 4 CHANNEL
                AD4.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 4:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 162}) '162 - READ 10-BIT 5 CHANNEL
                AD5.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 5:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 163}) '163 - READ 10-BIT 6 CHANNEL
                AD6.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 6:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 164}) '164- READ 10-BIT 7 CHANNEL
                AD7.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 7:")

                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 165}) '165 - READ 10-BIT 8 CHANNEL
                AD8.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 8:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        ' Reached only once chkLoop is clear, restoring the buttons blocked at the start.
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Rewrites each channel label as the raw count and its voltage on a 5 V scale, then repaints
    ''' and pumps the message queue so the read loops stay responsive and can see chkLoop change.
    ''' </summary>
    Sub RefreshText()
        ' Full-scale count, 255 for 8-bit or 1023 for 10-bit; this local hides the form control
        ' also named Res that MORE_Click uses.
        Dim Res As Integer
        If BIT8.Checked Then
            Res = 255
        End If
        If BIT10.Checked Then
            Res = 1023
        End If
        ' Str puts a leading space before non-negative numbers, and Mid keeps the first seven
        ' characters of the voltage. A count of 128 at 8 bits gives 128*(5/255) = 2.5098039...,
        ' shown as " 128  2.5098V"; 1023 at 10 bits gives " 1023  5V".
        ADT1.Text = Str(AD1.Value) & " " & Mid(Str(AD1.Value * (5 / Res)), 1, 7) & "V"
        ADT2.Text = Str(AD2.Value) & " " & Mid(Str(AD2.Value * (5 / Res)), 1, 7) & "V"
        ADT3.Text = Str(AD3.Value) & " " & Mid(Str(AD3.Value * (5 / Res)), 1, 7) & "V"
        ADT4.Text = Str(AD4.Value) & " " & Mid(Str(AD4.Value * (5 / Res)), 1, 7) & "V"
        ADT5.Text = Str(AD5.Value) & " " & Mid(Str(AD5.Value * (5 / Res)), 1, 7) & "V"
        ADT6.Text = Str(AD6.Value) & " " & Mid(Str(AD6.Value * (5 / Res)), 1, 7) & "V"
        ADT7.Text = Str(AD7.Value) & " " & Mid(Str(AD7.Value * (5 / Res)), 1, 7) & "V"
        ADT8.Text = Str(AD8.Value) & " " & Mid(Str(AD8.Value * (5 / Res)), 1, 7) & "V"
        Refresh()
        ' Without this, the loops would never process the unchecking of chkLoop or the form
        ' closing, and so would keep reading.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads all eight channels with one command and one multi-byte reply instead of eight separate
    ''' round trips.
    ''' </summary>
    Private Sub btnRead8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead8.Click
        Dim Incoming8(), Incoming16() As Byte

        DisableInterface()

        If BIT8.Checked Then
            ' Sets the bar ranges here as well as in the radio handlers, so counts up to the
            ' chosen full scale fit before the first reply is assigned.
            AD1.Maximum = 255
            AD2.Maximum = 255
            AD3.Maximum = 255
            AD4.Maximum = 255
            AD5.Maximum = 255
            AD6.Maximum = 255
            AD7.Maximum = 255
            AD8.Maximum = 255
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 166}) '166 - READ 8-BIT ONE OPPERATION
                ' Expects eight bytes, channel 1 first. When Nothing comes back, the bars keep
                ' their previous values but the labels still refresh.
                Incoming8 = ReadBytesAPI(NCDComponent1, UsingAPI, 8)
                CMD_Data("Read 8-Bit 8-Channels at a Time:")
                If Incoming8 IsNot Nothing Then
                    AD1.Value = Incoming8(0)
                    AD2.Value = Incoming8(1)
                    AD3.Value = Incoming8(2)
                    AD4.Value = Incoming8(3)
                    AD5.Value = Incoming8(4)
                    AD6.Value = Incoming8(5)
                    AD7.Value = Incoming8(6)
                    AD8.Value = Incoming8(7)
                End If
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else

            ' Bars must reach 1023 before 10-bit counts are assigned to them.
            AD1.Maximum = 1023
            AD2.Maximum = 1023
            AD3.Maximum = 1023
            AD4.Maximum = 1023
            AD5.Maximum = 1023
            AD6.Maximum = 1023
            AD7.Maximum = 1023
            AD8.Maximum = 1023

            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 167}) '167 - READ 10-BIT ONE OPERATION
                ' Sixteen bytes, two per channel in channel order.
                Incoming16 = ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 10-Bit 8-Channels at a Time:")
                If Incoming16 IsNot Nothing Then
                    'Byte1 MSB, Byte2 LSB, Byte 3 = MSB, Byte 4 = LSB.......
                    AD1.Value = ConvertWord(Incoming16(0), Incoming16(1))
                    AD2.Value = ConvertWord(Incoming16(2), Incoming16(3))
                    AD3.Value = ConvertWord(Incoming16(4), Incoming16(5))
                    AD4.Value = ConvertWord(Incoming16(6), Incoming16(7))
                    AD5.Value = ConvertWord(Incoming16(8), Incoming16(9))
                    AD6.Value = ConvertWord(Incoming16(10), Incoming16(11))
                    AD7.Value = ConvertWord(Incoming16(12), Incoming16(13))
                    AD8.Value = ConvertWord(Incoming16(14), Incoming16(15))
                End If
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    ''' <summary>
    ''' Reads a one-byte single-channel 8-bit reply. Any negative result from ReadByteAPI becomes 0,
    ''' so the value given to a bar is never below 0.
    ''' </summary>
    Public Function GetByte()
        GetByte = ReadByteAPI(NCDComponent1, UsingAPI)
        If GetByte < 0 Then
            GetByte = 0
        End If
        Return GetByte
    End Function

    ''' <summary>
    ''' Reads a two-byte single-channel reply, high byte first: bytes 3 and 255 give 3*256 + 255 =
    ''' 1023. A Nothing reply leaves the result at 0.
    ''' </summary>
    Public Function GetWord()
        Dim MSB, LSB As Integer
        Dim MStr() As Byte
        MStr = ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        GetWord = 0
        If MStr IsNot Nothing Then
            MSB = MStr(0)
            LSB = MStr(1)
            GetWord = MSB * 256 + LSB
        End If
        If GetWord < 0 Then
            GetWord = 0
        End If
        Return GetWord
    End Function

    ''' <summary>
    ''' Button1 to Button8 each read only their own channel. They use the same run-once-then-loop
    ''' pattern and the same 8-bit or 10-bit choice as the all-channel handlers; only the command
    ''' code and the target bar differ.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        DisableInterface()

        If BIT8.Checked Then
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 150}) '150 - READ 8-BIT 1 CHANNEL
                AD1.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 1:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 158}) '158 - READ 10-BIT 1 CHANNEL
                AD1.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 1:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DisableInterface()

        If BIT8.Checked Then

            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 151}) '151 - READ 8-BIT 2 CHANNEL
                AD2.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 2:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 159}) '159 - READ 10-BIT 2 CHANNEL
                AD2.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 2:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DisableInterface()

        If BIT8.Checked Then

            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 152}) '152 - READ 8-BIT 3 CHANNEL
                AD3.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 3:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 160}) '160 - READ 10-BIT 3 CHANNEL
                AD3.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 3:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        DisableInterface()

        If BIT8.Checked Then
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 153}) '153 - READ 8-BIT 4 CHANNEL
                AD4.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 4:")
                RefreshText()
            Loop Until chkLoop.Checked = False

        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 161}) '161 - READ 10-BIT 4 CHANNEL
                AD4.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 4:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        DisableInterface()

        If BIT8.Checked Then

            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 154}) '154 - READ 8-BIT 5 CHANNEL
                AD5.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 5:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 162}) '162 - READ 10-BIT 5 CHANNEL
                AD5.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 5:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DisableInterface()

        If BIT8.Checked Then
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 155}) '155 - READ 8-BIT 6 CHANNEL
                AD6.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 6:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 163}) '163 - READ 10-BIT 6 CHANNEL
                AD6.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 6:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DisableInterface()

        If BIT8.Checked Then
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 156}) '156 - READ 8-BIT 7 CHANNEL
                AD7.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 7:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 164}) '164 - READ 10-BIT 7 CHANNEL
                AD7.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 7:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        DisableInterface()

        If BIT8.Checked Then
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 157}) '157 - READ 8-BIT 8 CHANNEL
                AD8.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 8:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 165}) '165 - READ 10-BIT 8 CHANNEL
                AD8.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 8:")
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    ''' <summary>
    ''' Sets every bar's range to the 10-bit full scale; BIT8_CheckedChanged below does the same for
    ''' 255.
    ''' </summary>
    Private Sub BIT10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT10.CheckedChanged
        AD1.Maximum = 1023
        AD2.Maximum = 1023
        AD3.Maximum = 1023
        AD4.Maximum = 1023
        AD5.Maximum = 1023
        AD6.Maximum = 1023
        AD7.Maximum = 1023
        AD8.Maximum = 1023
    End Sub

    Private Sub BIT8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8.CheckedChanged
        AD1.Maximum = 255
        AD2.Maximum = 255
        AD3.Maximum = 255
        AD4.Maximum = 255
        AD5.Maximum = 255
        AD6.Maximum = 255
        AD7.Maximum = 255
        AD8.Maximum = 255
    End Sub

    ''' <summary>
    ''' While looping is on, the resolution choice is locked, so a running loop cannot switch
    ''' between one-byte and two-byte replies partway through. Clearing the box unlocks the choice
    ''' and re-enables the read buttons, which the ending loop also does.
    ''' </summary>
    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
        If chkLoop.Checked Then
            BIT8.Enabled = False
            BIT10.Enabled = False
        Else
            BIT8.Enabled = True
            BIT10.Enabled = True
            EnableInterface()
        End If
    End Sub

    ''' <summary>
    ''' Covers all ten read buttons; EnableInterface must restore the same set.
    ''' </summary>
    Sub DisableInterface()
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False

        btnReadOneInput.Enabled = False
        btnRead8.Enabled = False
    End Sub

    Sub EnableInterface()
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True

        btnReadOneInput.Enabled = True
        btnRead8.Enabled = True
    End Sub

    ''' <summary>
    ''' Same high-byte-first rule as GetWord, for bytes already taken from an array: 2 and 0 give
    ''' 2*256 + 0 = 512.
    ''' </summary>
    Function ConvertWord(ByVal MSB, ByVal LSB)
        Return (MSB * 256) + LSB
    End Function

    ''' <summary>
    ''' Marks the title when board traffic goes through the API path.
    ''' </summary>
    Private Sub frmAD8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then
            Me.Text = Me.Text & " (API Mode)"
        End If
    End Sub

    Private Sub frmAD8_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Ends any running read loop when the form closes.
        chkLoop.Checked = False
    End Sub
    ''' <summary>
    ''' Fills the command panel after an exchange with the description, the strings from
    ''' GetLastTransmitString and GetLastReceivingString, and Component in the method box. When
    ''' OneWay is true, the transmit box gets a fixed notice instead of the transmitted string.
    ''' Every caller here passes only the description, so OneWay stays False and the method box is
    ''' cleared.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, Optional ByVal Component As String = "", Optional OneWay As Boolean = False)
        If Not UsingAPI Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "  Data Shown in API Format"
        End If
        If OneWay = False Then CMD_Transmit.Text = GetLastTransmitString()

        If OneWay = True Then : CMD_Transmit.Text = "No Bytes Received from This Command" : End If
        CMD_Receive.Text = GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Hands the address to the shell to open. Any exception, such as the address having no
    ''' handler, is caught and dropped so the form keeps running.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/AD8_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between a tall layout, reaching the bottom of GroupBox23 plus a 20-pixel margin, and
    ''' a short one ending at the Res control; both add frmBASE.OSOffset. The button caption records
    ''' which layout is showing.
    ''' </summary>
    Private Sub MORE_Click(sender As System.Object, e As System.EventArgs) Handles MORE.Click
        If Me.MORE.Text = "MORE" Then
            Me.MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            Me.MORE.Text = "MORE"
            Me.Height = Res.Top + Res.Height + frmBASE.OSOffset
        End If
    End Sub
End Class
