' Reads analog values from a board through NCDLib, in 8-bit or 10-bit mode chosen by BIT8, and
' shows the first channel as a progress bar and as a voltage scaled to 5 V. Each read button
' disables both buttons and then repeats its body while chkLoop stays checked. The body always
' runs at least once. RefreshText pumps window messages on every pass, so unchecking chkLoop or
' closing the form can end the loop. CMD_Data mirrors the last bytes sent and received into the
' command text boxes after each device read.
Option Strict Off
Option Explicit On

Imports ConfigurationUtility

Partial Class frmLimitsPRO
    Inherits System.Windows.Forms.Form

    '''READING 8-BIT VALUES 8-Channels at a time (1 Port), Can be Read at Varying Rates

    Friend WithEvents AD1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ADT1 As System.Windows.Forms.TextBox
    Friend WithEvents BIT8 As System.Windows.Forms.RadioButton
    Friend WithEvents btnReadOneInput As System.Windows.Forms.Button
    Friend WithEvents btnRead8 As System.Windows.Forms.Button
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents CMD_Description As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Method As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Transmit As System.Windows.Forms.TextBox
    Friend WithEvents CMD_Receive As System.Windows.Forms.TextBox
    Friend WithEvents MORE As System.Windows.Forms.Button
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents Button4 As System.Windows.Forms.Button

    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean

    ''' <summary>
    ''' Only redraws ADT1 from the value AD1 already holds and never queries the board. Both
    ''' branches do the same thing.
    ''' </summary>
    Private Sub btnReadOneInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadOneInput.Click
        DisableInterface()

        If BIT8.Checked Then
            
            Do
                RefreshText()
            Loop Until chkLoop.Checked = False
           
        Else

            Do
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If


        EnableInterface()
    End Sub

    ''' <summary>
    ''' Value is the full-scale count, so the voltage is count times 5 divided by full scale.
    ''' </summary>
    Public Sub RefreshText()
        Dim Value As Integer
        If BIT8.Checked Then
            Value = 255
        Else
            Value = 1023
        End If
        ' Example in 8-bit mode with AD1 at 128: Str gives " 128", and 128*(5/255) is
        ' 2.50980392..., which Str turns into " 2.50980392...". Mid keeps the first 7 characters,
        ' including the leading space, giving " 128  2.5098V".
        ADT1.Text = Str(AD1.Value) & " " & Mid(Str(AD1.Value * (5 / Value)), 1, 7) & "V"
        Me.Refresh()
        ' DoEvents lets chkLoop clicks and the FormClosing handler run inside the read loops.
        ' Without it the loop could never see chkLoop turn false.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub btnRead8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead8.Click
        DisableInterface()
        If BIT8.Checked Then
            ' Maximum is set before any value is assigned, because a ProgressBar throws if Value
            ' exceeds Maximum. A 10-bit reading above 255 would otherwise fail.
            AD1.Maximum = 255


            Dim TempArray8() As Byte

            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HA6}) '(Board Dependant) Read 8 bit 8 channels
                ' Eight bytes come back, one per channel, but only channel 0 is displayed. If
                ' nothing is returned, AD1 keeps its previous value.
                TempArray8 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)

                CMD_Data("Read 8-Bit 8-Channels at a Time:", "", False)
                If TempArray8 IsNot Nothing Then
                    AD1.Value = TempArray8(0)
                End If
                RefreshText()

            Loop Until chkLoop.Checked = False

        Else

            AD1.Maximum = 1023

            Dim TempArray10() As Byte

            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HA7}) '(Board Dependant) Read 10 bit 8 channels
                ' Sixteen bytes come back, two per channel, with the high byte first.
                TempArray10 = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 10-Bit 8-Channels at a Time:", "", False)
                If TempArray10 IsNot Nothing Then
                    ' Example: bytes 3 and 255 give 3*256+255 = 1023, which is full scale in
                    ' 10-bit mode.
                    AD1.Value = ConvertWord(TempArray10(0), TempArray10(1))
                End If

                RefreshText()

            Loop Until chkLoop.Checked = False
        End If

        EnableInterface()
    End Sub

    ''' <summary>
    ''' Late-bound under Option Strict Off. A negative result from ReadByteAPI is clamped to 0.
    ''' </summary>
    Function GetByte()
        GetByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If GetByte < 0 Then
            GetByte = 0
        End If
    End Function

    ''' <summary>
    ''' Reads two bytes, high byte first, so 1 and 44 give 300. It yields 0 when no bytes are
    ''' returned.
    ''' </summary>
    Function GetWord()
        Dim MSB, LSB As Integer
        Dim TempArray() As Byte
        TempArray = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        GetWord = 0
        If Not TempArray Is Nothing Then
            MSB = TempArray(0)
            LSB = TempArray(1)
            GetWord = MSB * 256 + LSB
        End If
        If GetWord < 0 Then
            GetWord = 0
        End If
    End Function

    ''' <summary>
    ''' Sets the 10-bit range, 0 to 1023.
    ''' </summary>
    Private Sub BIT10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AD1.Maximum = 1023
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck. btnRead8 sets Maximum itself for the active mode before each
    ''' read run.
    ''' </summary>
    Private Sub BIT8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8.CheckedChanged
        AD1.Maximum = 255
    End Sub

    ''' <summary>
    ''' While looping, BIT8 is locked so the mode and the progress bar range stay consistent.
    ''' Unchecking also re-enables the read buttons.
    ''' </summary>
    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
        If chkLoop.Checked = True Then
            BIT8.Enabled = False
        Else
            BIT8.Enabled = True
            EnableInterface()
        End If
    End Sub

    Sub DisableInterface()
        btnReadOneInput.Enabled = False
        btnRead8.Enabled = False
    End Sub

    Sub EnableInterface()
        btnReadOneInput.Enabled = True
        btnRead8.Enabled = True
    End Sub


    ''' <summary>
    ''' Parameters are untyped, so the arithmetic is late-bound. The high byte is weighted by 256.
    ''' </summary>
    Function ConvertWord(ByVal MSB, ByVal LSB)
        ConvertWord = (MSB * 256) + LSB
    End Function

    ''' <summary>
    ''' UsingAPI must be set before the form loads for the caption suffix to appear.
    ''' </summary>
    Private Sub frmAD8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then
            Me.Text += " (API Mode)"
        End If
    End Sub

    Private Sub frmLimitsPRO_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Ends any running read loop when the form closes.
        chkLoop.Checked = False
    End Sub

    
    ''' <summary>
    ''' Component goes into CMD_Method. OneWay replaces the received string with a fixed notice for
    ''' commands that expect no reply.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        If Not UsingAPI Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "  Data Shown in API Format"
        End If

        CMD_Transmit.Text = NCDLib.GetLastTransmitString
        If Not OneWay Then
            CMD_Receive.Text = NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Any exception from Process.Start is swallowed, so a failed launch does nothing visible.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://docs.vendor.example/QSG/AD8_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' The button caption serves as the toggle state: "MORE" expands the form to 449 pixels and
    ''' anything else collapses it to 319.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = 449
        Else
            MORE.Text = "MORE"
            Me.Height = 319
        End If
    End Sub

End Class
