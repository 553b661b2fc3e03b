' A Windows form that lets a user type eight public-key bytes and eight authentication-key bytes,
' colour-checks each box, and sends them to a device with a one-byte checksum. The device must
' echo that checksum back for the send to count as delivered. Three more buttons send a fixed key
' of sixteen 44s, with or without a trailing byte, and a status button reads back two bytes that
' set the HELP text and colour. Every device exchange passes NCDComponent1 and UsingAPI to NCDLib.
' Each handler calls CMD_Data after its read, so the display shows the last transmit and receive
' strings.
Imports ConfigurationUtility

Public Class frmDeviceSecurityTest
    ''' <summary>
    ''' Every write, read and Purge in this form goes through this component, so it must be set
    ''' before any button is used.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' A field initializer, so it copies frmBASE.APISupport once, when the form instance is
    ''' created; later changes to APISupport are not seen here.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Colours each of the eight PubKey boxes green when its text is a number from 0 to 255 and
    ''' pink otherwise. TotalOK is built up but not returned or shown.
    ''' </summary>
    Public Sub ValidatePublicCheck()
        Dim TotalOK As Boolean = True
        ' Writing "0" into an empty box raises TextChanged, which re-enters this method. The
        ' nested run finds no empty box and only recolours, so an emptied box refills with 0 at
        ' once.
        If PubKey1.Text = Nothing Then
            PubKey1.Text = "0"
        End If
        If PubKey2.Text = Nothing Then
            PubKey2.Text = "0"
        End If
        If PubKey3.Text = Nothing Then
            PubKey3.Text = "0"
        End If
        If PubKey4.Text = Nothing Then
            PubKey4.Text = "0"
        End If
        If PubKey5.Text = Nothing Then
            PubKey5.Text = "0"
        End If
        If PubKey6.Text = Nothing Then
            PubKey6.Text = "0"
        End If
        If PubKey7.Text = Nothing Then
            PubKey7.Text = "0"
        End If
        If PubKey8.Text = Nothing Then
            PubKey8.Text = "0"
        End If
        ' Int on a string converts it to Double and truncates, so "12.7" gives 12 and passes. Text
        ' that is not numeric makes the conversion throw, and the Catch colours the box pink.
        Try
            ' Both bounds are tested for every box, so "256" or "-1" turn pink. "255" and "0" are
            ' the inclusive ends that stay green.
            If Int(PubKey1.Text) >= 0 And Int(PubKey1.Text) <= 255 Then
                PubKey1.BackColor = Color.LightGreen
            Else
                PubKey1.BackColor = Color.HotPink
                TotalOK = False
            End If

        Catch ex As Exception
            PubKey1.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(PubKey2.Text) >= 0 And Int(PubKey2.Text) <= 255 Then
                PubKey2.BackColor = Color.LightGreen
            Else
                PubKey2.BackColor = Color.HotPink
                TotalOK = False
            End If

        Catch ex As Exception
            PubKey2.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(PubKey3.Text) >= 0 And Int(PubKey3.Text) <= 255 Then
                PubKey3.BackColor = Color.LightGreen
            Else
                PubKey3.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            PubKey3.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(PubKey4.Text) >= 0 And Int(PubKey4.Text) <= 255 Then
                PubKey4.BackColor = Color.LightGreen
            Else
                PubKey4.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            PubKey4.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(PubKey5.Text) >= 0 And Int(PubKey5.Text) <= 255 Then
                PubKey5.BackColor = Color.LightGreen
            Else
                PubKey5.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            PubKey5.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(PubKey6.Text) >= 0 And Int(PubKey6.Text) <= 255 Then
                PubKey6.BackColor = Color.LightGreen
            Else
                PubKey6.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            PubKey6.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(PubKey7.Text) >= 0 And Int(PubKey7.Text) <= 255 Then
                PubKey7.BackColor = Color.LightGreen
            Else
                PubKey7.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            PubKey7.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(PubKey8.Text) >= 0 And Int(PubKey8.Text) <= 255 Then
                PubKey8.BackColor = Color.LightGreen
            Else
                PubKey8.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            PubKey8.BackColor = Color.HotPink
            TotalOK = False
        End Try


    End Sub
    ''' <summary>
    ''' Same empty-to-"0" filling and 0 to 255 colouring as ValidatePublicCheck, applied to the
    ''' eight AuKey boxes. The two groups are checked separately, so a change in one group does not
    ''' recolour the other.
    ''' </summary>
    Public Sub ValidateAuCheck()
        Dim TotalOK As Boolean = True
        If AuKey1.Text = Nothing Then
            AuKey1.Text = "0"
        End If
        If AuKey2.Text = Nothing Then
            AuKey2.Text = "0"
        End If
        If AuKey3.Text = Nothing Then
            AuKey3.Text = "0"
        End If
        If AuKey4.Text = Nothing Then
            AuKey4.Text = "0"
        End If
        If AuKey5.Text = Nothing Then
            AuKey5.Text = "0"
        End If
        If AuKey6.Text = Nothing Then
            AuKey6.Text = "0"
        End If
        If AuKey7.Text = Nothing Then
            AuKey7.Text = "0"
        End If
        If AuKey8.Text = Nothing Then
            AuKey8.Text = "0"
        End If
        Try
            If Int(AuKey1.Text) >= 0 And Int(AuKey1.Text) <= 255 Then
                AuKey1.BackColor = Color.LightGreen
            Else
                AuKey1.BackColor = Color.HotPink
                TotalOK = False
            End If

        Catch ex As Exception
            AuKey1.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(AuKey2.Text) >= 0 And Int(AuKey2.Text) <= 255 Then
                AuKey2.BackColor = Color.LightGreen
            Else
                AuKey2.BackColor = Color.HotPink
                TotalOK = False
            End If

        Catch ex As Exception
            AuKey2.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(AuKey3.Text) >= 0 And Int(AuKey3.Text) <= 255 Then
                AuKey3.BackColor = Color.LightGreen
            Else
                AuKey3.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            AuKey3.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(AuKey4.Text) >= 0 And Int(AuKey4.Text) <= 255 Then
                AuKey4.BackColor = Color.LightGreen
            Else
                AuKey4.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            AuKey4.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(AuKey5.Text) >= 0 And Int(AuKey5.Text) <= 255 Then
                AuKey5.BackColor = Color.LightGreen
            Else
                AuKey5.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            AuKey5.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(AuKey6.Text) >= 0 And Int(AuKey6.Text) <= 255 Then
                AuKey6.BackColor = Color.LightGreen
            Else
                AuKey6.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            AuKey6.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(AuKey7.Text) >= 0 And Int(AuKey7.Text) <= 255 Then
                AuKey7.BackColor = Color.LightGreen
            Else
                AuKey7.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            AuKey7.BackColor = Color.HotPink
            TotalOK = False
        End Try
        Try
            If Int(AuKey8.Text) >= 0 And Int(AuKey8.Text) <= 255 Then
                AuKey8.BackColor = Color.LightGreen
            Else
                AuKey8.BackColor = Color.HotPink
                TotalOK = False
            End If
        Catch ex As Exception
            AuKey8.BackColor = Color.HotPink
            TotalOK = False
        End Try
    End Sub

    ''' <summary>
    ''' Each PubKey handler re-validates all eight PubKey boxes, not just the one that changed.
    ''' </summary>
    Private Sub PubKey1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PubKey1.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PubKey2.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PubKey3.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PubKey4.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PubKey5.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PubKey6.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PubKey7.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PubKey8.TextChanged
        ValidatePublicCheck()
    End Sub

    ''' <summary>
    ''' Each AuKey handler re-validates all eight AuKey boxes.
    ''' </summary>
    Private Sub AuKey1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuKey1.TextChanged
        ValidateAuCheck()
    End Sub

    Private Sub AuKey2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuKey2.TextChanged
        ValidateAuCheck()
    End Sub

    Private Sub AuKey3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuKey3.TextChanged
        ValidateAuCheck()
    End Sub

    Private Sub AuKey4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuKey4.TextChanged
        ValidateAuCheck()
    End Sub

    Private Sub AuKey5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuKey5.TextChanged
        ValidateAuCheck()
    End Sub

    Private Sub AuKey6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuKey6.TextChanged
        ValidateAuCheck()
    End Sub

    Private Sub AuKey7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuKey7.TextChanged
        ValidateAuCheck()
    End Sub

    Private Sub AuKey8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AuKey8.TextChanged
        ValidateAuCheck()
    End Sub

    ''' <summary>
    ''' Sends the typed key to the device and treats the exchange as good only when the single reply
    ''' byte equals the checksum that was sent.
    ''' </summary>
    Private Sub btnAuthenticate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuthenticate.Click
        ' The checksum is the sum of all sixteen box values. With the FillDemo values, 1 through 8
        ' give 36 and the AuKey values give 1140, so the total is 1176 and 1176 And 255 = 152.
        Dim CheckSum As Integer = 0
        ' The green or pink colouring does not block this click. CInt here and CByte below throw
        ' on text that is not a number or will not fit the target type.
        CheckSum = CheckSum + CInt(PubKey1.Text)
        CheckSum = CheckSum + CInt(PubKey2.Text)
        CheckSum = CheckSum + CInt(PubKey3.Text)
        CheckSum = CheckSum + CInt(PubKey4.Text)
        CheckSum = CheckSum + CInt(PubKey5.Text)
        CheckSum = CheckSum + CInt(PubKey6.Text)
        CheckSum = CheckSum + CInt(PubKey7.Text)
        CheckSum = CheckSum + CInt(PubKey8.Text)
        CheckSum = CheckSum + CInt(AuKey1.Text)
        CheckSum = CheckSum + CInt(AuKey2.Text)
        CheckSum = CheckSum + CInt(AuKey3.Text)
        CheckSum = CheckSum + CInt(AuKey4.Text)
        CheckSum = CheckSum + CInt(AuKey5.Text)
        CheckSum = CheckSum + CInt(AuKey6.Text)
        CheckSum = CheckSum + CInt(AuKey7.Text)
        CheckSum = CheckSum + CInt(AuKey8.Text)
        ' Keeping only the low 8 bits lets the sum fit in the final CByte, so it wraps rather than
        ' overflowing.
        CheckSum = CheckSum And &HFF
        ' 23 bytes in order: six fixed header bytes ending in 0, the eight PubKey bytes, the eight
        ' AuKey bytes, then the checksum.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H46, &H55, &HF0, CByte(12), CByte(111), CByte(0), CByte(PubKey1.Text), CByte(PubKey2.Text), CByte(PubKey3.Text), CByte(PubKey4.Text), CByte(PubKey5.Text), CByte(PubKey6.Text), CByte(PubKey7.Text), CByte(PubKey8.Text), CByte(AuKey1.Text), CByte(AuKey2.Text), CByte(AuKey3.Text), CByte(AuKey4.Text), CByte(AuKey5.Text), CByte(AuKey6.Text), CByte(AuKey7.Text), CByte(AuKey8.Text), CByte(CheckSum))
        ' A -1 result, which Confirm treats as a failed read, or any other value that differs from
        ' the checksum leads to the error message box.
        Dim ReceivedValue As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' Called after the read so that the transmit and receive strings shown belong to this
        ' exchange.
        CMD_Data("Authenticate Demo Key:", "", False)
        If ReceivedValue <> CheckSum Then
            MsgBox("Error Communicating with Device: Authenticate: Error " & ReceivedValue.ToString & " " & CheckSum.ToString)
        Else
            HELP.BackColor = Color.Yellow
            HELP.Text = "Your Authentication Key was Successfully Sent.  The Security Status will Update within 20 Minutes.  Please check the Security Status every 20 Minutes to Make Sure the Authentication Key was Accepted."

        End If
    End Sub

    ''' <summary>
    ''' The request matches the authenticate header except that its last byte is 1 instead of 0. The
    ''' device answers with two bytes, the controller minute first and the status second.
    ''' </summary>
    Private Sub btnCheckStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckStatus.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H46, &H55, &HF0, CByte(12), CByte(111), CByte(1))
        Dim StatusBytes() As Byte
        StatusBytes = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        Dim SecurityStatus As Integer
        Dim CurrentMinute As Integer
        ' If the read returns Nothing, both values stay 0, so the status < 25 branch runs and
        ' reports lockdown in 0 hours.
        If StatusBytes IsNot Nothing Then
            CurrentMinute = StatusBytes(0)
            SecurityStatus = StatusBytes(1)
        End If
        CMD_Data("Check Security Status:", "", False)


        ' Status 0 to 24 is shown as hours before lockdown in red, 25 in green and 26 in red. Any
        ' other value matches no branch, so HELP keeps its earlier text.
        If SecurityStatus < 25 Then
            HELP.Text = "Your Last Validation Code was not accepted by the controller.  Lockdown in " & SecurityStatus.ToString & " Hours."
            HELP.BackColor = Color.Red
        End If
        If SecurityStatus = 25 Then
            HELP.Text = "Your Last Validation Code was Accepted.  There are No Security Problems Pending at this time."
            HELP.BackColor = Color.LightGreen
        End If
        If SecurityStatus = 26 Then
            HELP.Text = "Your Last Validation Code was not accepted by the controller.  The controller will NOT Lockdown as requested."
            HELP.BackColor = Color.Red
        End If
        ' Always appended, so the minute sentence is added even when no status branch above
        ' replaced the text.
        HELP.Text = HELP.Text & "  The Current Minute of the Controller is " & CurrentMinute.ToString & ".  The Security Status will Update on the 19th, 39th, and 59th minute of each hour."

        End Sub

    ''' <summary>
    ''' Marks API mode in the title, then reads stored address 234 to choose which secured or
    ''' not-secured label to show and whether Label2 is visible.
    ''' </summary>
    Private Sub frmDeviceSecurityTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then
            Me.Text = Me.Text & " (API Mode)"
        End If
        ' GetEE turns a failed read (-1) into 0, so a device that does not answer is shown as not
        ' secured.
        If GetEE(234) = 0 Then
            Label1.Text = "Device Not Secured - Time Accelerated for Development"
            Label1.BackColor = Color.LimeGreen
            Label2.Visible = True
        Else
            Label1.Text = "Device is Secured - Time Intervals Corrected"
            Label1.BackColor = Color.LightPink
            Label2.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Sends a three-byte read request for one address and returns the reply byte from Confirm.
    ''' Without an As clause it returns Object, and -1 is mapped to 0.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H35, CByte(Addr))
        GetEE = Confirm()
        If GetEE = -1 Then GetEE = 0
    End Function
    ''' <summary>
    ''' Writes one value to one address, using a three-byte command with a 0 byte before the address
    ''' when frmBASE.FusionClassController is set and a two-byte command otherwise. It returns the
    ''' reply byte from Confirm.
    ''' </summary>
    Public Function PutEE(ByVal Addr As Integer, ByVal Dat As Integer)
        If frmBASE.FusionClassController = False Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H36, CByte(Addr), CByte(Dat))
            PutEE = Confirm()
        Else
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H38, &H0, CByte(Addr), CByte(Dat))
            PutEE = Confirm()
        End If
    End Function
    ''' <summary>
    ''' Reads one reply byte and warns the user when the read gives -1. DoEvents then lets the form
    ''' repaint while exchanges continue.
    ''' </summary>
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        Application.DoEvents()
    End Function
    ''' <summary>
    ''' Builds the same packet as btnAuthenticate_Click but with all sixteen key bytes set to 44.
    ''' The checksum is 16 × 44 = 704, and 704 And 255 = 192.
    ''' </summary>
    Private Sub WrongKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WrongKey.Click
        Dim CheckSum As Integer = 0
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum And &HFF
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H46, &H55, &HF0, CByte(12), CByte(111), CByte(0), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(CheckSum))
        Dim ReceivedValue As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' The description shown for this send names a 24-hour lockdown request, and no trailing
        ' byte follows the checksum.
        CMD_Data("Authenticate Key with 24-Hour Lockdown Request:", "", False)

        If ReceivedValue <> CheckSum Then
            MsgBox("Error Communicating with Device: Authenticate: Error " & ReceivedValue.ToString & " " & CheckSum.ToString)
        Else
            HELP.BackColor = Color.Yellow
            HELP.Text = "Your Authentication Key was Successfully Sent.  The Security Status will Update within 20 Minutes.  Please check the Security Status every 20 Minutes to Make Sure the Authentication Key was Accepted."

        End If
    End Sub

    ''' <summary>
    ''' Setting each Text raises TextChanged, so the boxes are re-validated as they fill. Sending
    ''' these values gives checksum 152.
    ''' </summary>
    Private Sub FillDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillDemo.Click
        PubKey1.Text = "1"
        PubKey2.Text = "2"
        PubKey3.Text = "3"
        PubKey4.Text = "4"
        PubKey5.Text = "5"
        PubKey6.Text = "6"
        PubKey7.Text = "7"
        PubKey8.Text = "8"

        AuKey1.Text = "245"
        AuKey2.Text = "77"
        AuKey3.Text = "8"
        AuKey4.Text = "241"
        AuKey5.Text = "117"
        AuKey6.Text = "117"
        AuKey7.Text = "243"
        AuKey8.Text = "92"
    End Sub

    ''' <summary>
    ''' Same fixed key of sixteen 44s as WrongKey_Click, followed by one extra byte, 26, after the
    ''' checksum.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Purge clears any pending bytes first, so a leftover byte is not read as the echo. Only
        ' this handler and Button2_Click do this.
        NCDComponent1.Purge()
        Dim CheckSum As Integer = 0
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum And &HFF
        ' The checksum (192) still covers only the sixteen key bytes, and the trailing 26 is not
        ' added to it. The reply is compared with 192 alone.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H46, &H55, &HF0, CByte(12), CByte(111), CByte(0), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(CheckSum), CByte(26))
        Dim ReceivedValue As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Authenticate Key with No Lockdown Request:", "", False)

        If ReceivedValue <> CheckSum Then
            MsgBox("Error Communicating with Device: Authenticate: Error " & ReceivedValue.ToString & " " & CheckSum.ToString)
        Else
            HELP.BackColor = Color.Yellow
            HELP.Text = "Your Authentication Key was Successfully Sent.  The Security Status will Update within 20 Minutes.  Please check the Security Status every 20 Minutes to Make Sure the Authentication Key was Accepted."

        End If
    End Sub

    ''' <summary>
    ''' Identical to Button1_Click except that the byte after the checksum is 1, and the description
    ''' names a 1-hour lockdown request.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        NCDComponent1.Purge()
        Dim CheckSum As Integer = 0
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum + 44
        CheckSum = CheckSum And &HFF
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &H46, &H55, &HF0, CByte(12), CByte(111), CByte(0), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(44), CByte(CheckSum), CByte(1))
        Dim ReceivedValue As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        CMD_Data("Authenticate Key with 1-Hour Lockdown Request:", "", False)

        If ReceivedValue <> CheckSum Then
            MsgBox("Error Communicating with Device: Authenticate: Error " & ReceivedValue.ToString & " " & CheckSum.ToString)
        Else
            HELP.BackColor = Color.Yellow
            HELP.Text = "Your Authentication Key was Successfully Sent.  The Security Status will Update within 20 Minutes.  Please check the Security Status every 20 Minutes to Make Sure the Authentication Key was Accepted."

        End If
    End Sub
    ''' <summary>
    ''' Copies NCDLib's last transmit and receive strings into the command display labels. When
    ''' OneWay is True the transmit label gets a fixed message instead, but the receive label is
    ''' still filled. All callers here pass "" and False.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        If OneWay = False Then
            If UsingAPI = True Then
                CMD_Transmit.Text = NCDLib.GetLastTransmitString() & " Data Shown in API Format"
            Else
                CMD_Transmit.Text = NCDLib.GetLastTransmitString()
            End If
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub
    ''' <summary>
    ''' Any exception from Process.Start is swallowed, so a failed launch shows no message.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Opens a fixed quick-start document through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/AVA_Security_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between an expanded height that reaches past the bottom of GroupBox23 by 20 pixels
    ''' and a collapsed height ending at the bottom of Label2. Both heights add frmBASE.OSOffset.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = Label2.Top + Label2.Height + frmBASE.OSOffset
        End If
    End Sub
End Class
