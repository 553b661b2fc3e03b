''' <summary>
''' Drives an authentication-key setup screen for a controller reached through NCDComponent1. It
''' sends six-byte command frames through ConfigurationUtility.NCDLib and reads back single-byte or
''' fixed-length replies. On load and after each generation attempt, AvailGen and the load handler
''' ask the controller how many key generations remain (0 to 3) and reshape the buttons and groups
''' to match. The user fills eight public and eight private byte fields, by hand or with
''' cryptographic random bytes, and TextChanged validators colour each field and switch the generate
''' button. Generation writes both key sets, each with a one-byte sum checksum the controller must
''' echo, then reads back an eight-byte authentication key plus its checksum; other paths recover
''' all 24 stored bytes or issue the secure command.
''' </summary>
Public Class frmDeviceSecurityConfiguration
    ''' <summary>
    ''' Never assigned in this class, so the code that opens the form supplies it. Load and every
    ''' handler send commands through it, and the click handlers read and change its ReadTimeOut.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is constructed and passed to every NCDLib call,
    ''' so it selects the transport mode for the whole form. Load also appends " (API Mode)" to the
    ''' title when it is True.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Fills a one-byte buffer from the cryptographic random generator and widens it to Integer, so
    ''' the result is always 0 to 255. Every key field it fills therefore already passes the
    ''' validators' range test.
    ''' </summary>
    Private Shared Function RandomKeyByte() As Integer
        Dim buffer(0) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            rng.GetBytes(buffer)
        End Using
        Return buffer(0)
    End Function

    Private Sub btnRandomPublicKeyGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRandomPublicKeyGen.Click
        ' Each assignment raises that field's TextChanged, so ValidatePublicCheck runs eight times
        ' during this handler, and the fields end up light green.
        PubKey1.Text = RandomKeyByte().ToString
        PubKey2.Text = RandomKeyByte().ToString
        PubKey3.Text = RandomKeyByte().ToString
        PubKey4.Text = RandomKeyByte().ToString
        PubKey5.Text = RandomKeyByte().ToString
        PubKey6.Text = RandomKeyByte().ToString
        PubKey7.Text = RandomKeyByte().ToString
        PubKey8.Text = RandomKeyByte().ToString

    End Sub

    Private Sub btnRandomPrivateKeyGen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRandomPrivateKeyGen.Click
        ' Each assignment raises that field's TextChanged, so ValidatePrivateCheck reruns after
        ' every field and decides the generate button's visibility once the last byte lands.
        PriKey1.Text = RandomKeyByte().ToString
        PriKey2.Text = RandomKeyByte().ToString
        PriKey3.Text = RandomKeyByte().ToString
        PriKey4.Text = RandomKeyByte().ToString
        PriKey5.Text = RandomKeyByte().ToString
        PriKey6.Text = RandomKeyByte().ToString
        PriKey7.Text = RandomKeyByte().ToString
        PriKey8.Text = RandomKeyByte().ToString

    End Sub

    ''' <summary>
    ''' Runs the generation sequence: query the remaining generator count, confirm twice with the
    ''' user, re-query, write the public keys, write the private keys, request the authentication
    ''' key, then refresh the count. Each write is checked by comparing the controller's one-byte
    ''' echo with the locally computed sum. The handler stops at the first mismatch or failed read.
    ''' </summary>
    Private Sub btnGenerateAuthenticationKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerateAuthenticationKey.Click
        Dim DataReturned As Integer
        Dim Data As Integer
        Dim Check As Integer
        Dim answer As MsgBoxResult
        Dim AuthReturn As String = ""
        ' The previous timeout is saved here and written back near the end; the exchanges in
        ' between run with ReadTimeOut set to 1000.
        Dim OldVal As Integer = NCDComponent1.ReadTimeOut
        NCDComponent1.ReadTimeOut = 1000

        ' The sixth byte of each frame selects the operation. Here the reply is a single byte that
        ' the branches below treat as the number of generations left, from 0 to 3.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 6}) 'Authentication Key Generator Security
        DataReturned = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ' A -1 reply is treated as a failed read here and in the other single-byte reads on this
        ' form.
        If DataReturned = -1 Then
            MsgBox("Error Communicating with Controller, Try Again...") 'Error Communicating with Controller
            Exit Sub
        ElseIf DataReturned = 0 Then
            ' With no generations left, the button is relabelled and disabled and nothing further
            ' is sent to the controller.
            MsgBox("You have Used All your Authentication Key Generators for this Controller.  You Authentication Key License is Now Expired.  This Controller CANNOT be Locked with an Authentication Key")
            btnGenerateAuthenticationKey.Text = "All Authentication Key Generators have EXPIRED!!!  You CANNOT Generate More Authentication Keys!"
            btnGenerateAuthenticationKey.Enabled = False
            Exit Sub
        ElseIf DataReturned = 3 Then
            btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works 3 Times)"
            ' For 3, 2 and 1, the button label is refreshed and the user's OK/Cancel answer is
            ' stored in AuthReturn; only OK leads on to the second confirmation.
            AuthReturn = MsgBox("Are you Absolutely Certain you Want to Generate a New Authentication Key?" + "Your License Allows You to Generate 3 Keys, Only the Last Key Generated will be Valid!", MsgBoxStyle.OkCancel, "Only 3 Authentication Keys Are Available!")
        ElseIf DataReturned = 2 Then
            btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works 2 More Times!)"
            AuthReturn = MsgBox("Are you Absolutely Certain you Want to Generate a New Authentication Key? " + "Your License Allows You to Generate only 2 More Keys! Only the Last Key Generated will be Valid!", MsgBoxStyle.OkCancel, "Only 2 Authentication Keys Remaining!")
        ElseIf DataReturned = 1 Then
            btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works ONE More Time!)"
            AuthReturn = MsgBox("WARNING!!! This is your LAST AUTHENTICATION KEY Genorator!  Are you SURE You Want to Use your Last one?", MsgBoxStyle.OkCancel, "No Authentication Keys Remaining After you Use your Last One!  You will NOT Be Able to Create Any More Authentication Keys After this Last One!")
        End If
        If AuthReturn = MsgBoxResult.Ok Then
            ' A second, separate confirmation; both answers must be OK before any key bytes are
            ' written.
            answer = MsgBox("You are About to Use One of Your" + DataReturned.ToString + " Keys, You are CERTAIN You Want to Use this Key?", MsgBoxStyle.OkCancel, "You Are About to Use a Authentication Generator, You Only Have" + DataReturned.ToString + "Remaining!")

            If answer = MsgBoxResult.Ok Then
                ' The count is read again just before writing. Only a failed read (-1) stops the
                ' sequence here; the value itself is not re-examined.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 6}) 'Authentication Key Generator Security
                DataReturned = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                If DataReturned = -1 Then
                    MsgBox("Error Communicating with Controller, Try Again...") 'Error Communicating with Controller
                    Exit Sub
                End If
                ' The checksum is the low byte of the sum of the eight public bytes. Example: 200,
                ' 100, 50, 0, 0, 0, 0, 10 sum to 360, and 360 And &HFF = 104, which is sent as the
                ' fifteenth byte.
                Data = 0
                Check = CInt(PubKey1.Text)
                Data += Check
                Check = CInt(PubKey2.Text)
                Data += Check
                Check = CInt(PubKey3.Text)
                Data += Check
                Check = CInt(PubKey4.Text)
                Data += Check
                Check = CInt(PubKey5.Text)
                Data += Check
                Check = CInt(PubKey6.Text)
                Data += Check
                Check = CInt(PubKey7.Text)
                Data += Check
                Check = CInt(PubKey8.Text)
                Data += Check
                ' Keeping only the low byte lets CByte(Data) succeed in the frame below; without
                ' the mask, a sum such as 360 would overflow the Byte conversion.
                Data = Data And &HFF

                ' Frame layout: the same five leading bytes, operation 2, the eight public bytes,
                ' then the checksum. CByte raises an exception for non-numeric text or values
                ' outside 0..255, the same cases the validators colour pink.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(14) {70, 85, &HF0, 12, 111, 2, CByte(PubKey1.Text), CByte(PubKey2.Text), CByte(PubKey3.Text), CByte(PubKey4.Text), CByte(PubKey5.Text), CByte(PubKey6.Text), CByte(PubKey7.Text), CByte(PubKey8.Text), CByte(Data)}) 'Write Public Keys
                Check = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                ' The controller answers with one byte that must equal the local checksum. A
                ' mismatch, including a -1 failed read, stops the sequence before the private keys
                ' are sent.
                If Check <> Data Then
                    MsgBox("Error Communicating with Device: Could Not Store Public Key." + Check.ToString + " " + Data.ToString)
                    Exit Sub
                End If


                ' The same low-byte sum as for the public keys, this time over the eight private
                ' bytes.
                Data = 0
                Check = CInt(PriKey1.Text)
                Data += Check
                Check = CInt(PriKey2.Text)
                Data += Check
                Check = CInt(PriKey3.Text)
                Data += Check
                Check = CInt(PriKey4.Text)
                Data += Check
                Check = CInt(PriKey5.Text)
                Data += Check
                Check = CInt(PriKey6.Text)
                Data += Check
                Check = CInt(PriKey7.Text)
                Data += Check
                Check = CInt(PriKey8.Text)
                Data += Check
                Data = Data And &HFF

                ' Operation 3 carries the private bytes in the same 15-byte layout. Its echo is
                ' checked the same way before the authentication key is requested.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(14) {70, 85, &HF0, 12, 111, 3, CByte(PriKey1.Text), CByte(PriKey2.Text), CByte(PriKey3.Text), CByte(PriKey4.Text), CByte(PriKey5.Text), CByte(PriKey6.Text), CByte(PriKey7.Text), CByte(PriKey8.Text), CByte(Data)}) 'Write Private Keys
                Check = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
                If Check <> Data Then
                    MsgBox("Error Communicating with Device: Could Not Store Private Key." + Check.ToString + " " + Data.ToString)
                    Exit Sub
                End If


                ' Data restarts at zero to accumulate the sum of the eight authentication-key
                ' bytes returned below.
                Data = 0
                Dim dummyData As Byte()

                ' Reached only after both key writes were echoed correctly, since either mismatch
                ' exits above.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 4}) 'Request Authentication Key
                ' Nine bytes are expected: eight key bytes shown in AuKey1 to AuKey8, and a ninth
                ' checksum byte left in Check for the comparison after the block.
                dummyData = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 9)
                If Not dummyData Is Nothing Then
                    ' Each byte is added to the running sum and also displayed; each AuKey field
                    ' becomes visible as it is filled.
                    Check = CInt(dummyData(0))
                    Data += Check
                    AuKey1.Text = Check.ToString
                    AuKey1.Visible = True
                    Check = CInt(dummyData(1))
                    Data += Check
                    AuKey2.Text = Check.ToString
                    AuKey2.Visible = True
                    Check = CInt(dummyData(2))
                    Data += Check
                    AuKey3.Text = Check.ToString
                    AuKey3.Visible = True
                    Check = CInt(dummyData(3))
                    Data += Check
                    AuKey4.Text = Check.ToString
                    AuKey4.Visible = True
                    Check = CInt(dummyData(4))
                    Data += Check
                    AuKey5.Text = Check.ToString
                    AuKey5.Visible = True
                    Check = CInt(dummyData(5))
                    Data += Check
                    AuKey6.Text = Check.ToString
                    AuKey6.Visible = True
                    Check = CInt(dummyData(6))
                    Data += Check
                    AuKey7.Text = Check.ToString
                    AuKey7.Visible = True
                    Check = CInt(dummyData(7))
                    Data += Check
                    AuKey8.Text = Check.ToString
                    AuKey8.Visible = True
                    ' The ninth byte is not added to Data. It is the controller's checksum,
                    ' compared below with the low byte of the eight-byte sum.
                    Check = CInt(dummyData(8))

                End If
                ' Example: key bytes summing to 1000 give 1000 And &HFF = 232, so the ninth byte
                ' must be 232 for the key to count as confirmed.
                Data = Data And &HFF
                ' On a mismatch only a message is shown. The handler does not exit, so it still
                ' goes on to the count refresh below.
                If Check <> Data Then
                    MsgBox("Error Communicating with Device: Could Not Confirm Authentication Key." + Check.ToString + " " + Data.ToString)
                Else 'Make the text Boxes Red for the keys that must be sent..
                    ' Only the public fields are repainted; the private fields keep their
                    ' validation colours. A later edit reruns ValidatePublicCheck, which replaces
                    ' the red BackColor but leaves the yellow ForeColor.
                    PubKey1.BackColor = Color.Red
                    PubKey1.ForeColor = Color.Yellow
                    PubKey2.BackColor = Color.Red
                    PubKey2.ForeColor = Color.Yellow
                    PubKey3.BackColor = Color.Red
                    PubKey3.ForeColor = Color.Yellow
                    PubKey4.BackColor = Color.Red
                    PubKey4.ForeColor = Color.Yellow
                    PubKey5.BackColor = Color.Red
                    PubKey5.ForeColor = Color.Yellow
                    PubKey6.BackColor = Color.Red
                    PubKey6.ForeColor = Color.Yellow
                    PubKey7.BackColor = Color.Red
                    PubKey7.ForeColor = Color.Yellow
                    PubKey8.BackColor = Color.Red
                    PubKey8.ForeColor = Color.Yellow
                    Label3.Visible = True
                End If

                ' After a generation the count is read once more to relabel the button. A 0 reply
                ' disables the button and returns immediately.
                ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 6}) 'Authentication Key Generator Security
                DataReturned = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

                If DataReturned = -1 Then
                    MsgBox("Error Communicating with Controller, Try Again...") 'Error Communicating with Controller
                    Exit Sub
                ElseIf DataReturned = 0 Then
                    btnGenerateAuthenticationKey.Text = "All Authentication Key Generators have EXPIRED!!!  You CANNOT Generate More Authentication Keys!"
                    btnGenerateAuthenticationKey.Enabled = False
                    Exit Sub
                ElseIf DataReturned = 3 Then
                    AuthReturn = MsgBox("Are you Absolutely Certain you Want to Generate a New Authentication Key?" + "Your License Allows You to Generate 3 Keys, Only the Last Key Generated will be Valid!", MsgBoxStyle.OkCancel, "Only 3 Authentication Keys Are Available!")
                ElseIf DataReturned = 2 Then
                    btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works 2 More Times!)"
                ElseIf DataReturned = 1 Then
                    btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works ONE More Time!)"
                End If

            End If
        End If
        ' Relabels the button from a fresh count and, for 2 or 1 remaining, enables the
        ' secure-device button. This runs whenever the handler has not already returned.
        AvailGen()

        ' Writes back the timeout saved at the start of the handler.
        NCDComponent1.ReadTimeOut = OldVal

    End Sub

    ''' <summary>
    ''' Runs once when the form opens. It marks API mode in the title, lets AvailGen label the
    ''' buttons, then queries the count a second time to decide whether the whole key interface
    ''' should be hidden.
    ''' </summary>
    Private Sub frmDeviceSecurityConfiguration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If UsingAPI = True Then
            Me.Text = Me.Text + " (API Mode)"
        End If

        Dim DataReturned As Integer
        AvailGen()

        ' This query is separate from the one inside AvailGen. A -1 here only shows a message and
        ' leaves the form as AvailGen set it.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 6}) 'Authentication Key Generator Security
        DataReturned = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If DataReturned = -1 Then
            MsgBox("Error Communicating with Controller, Try Again...") 'Error Communicating with Controller
            Exit Sub

        ElseIf DataReturned = 0 Then
            ' AvailGen has already disabled the generate button for this count; this branch adds
            ' the message and a shorter label.
            MsgBox("You have Used All your Authentication Key Generators for this Controller.  You cannot create any more Authentication Keys.  Your last created Authentication Key still works.")
            btnGenerateAuthenticationKey.Text = "All Authentication Key Generators have EXPIRED!!!  You CANNOT Generate More!"
            ' When no generations remain, operation 5 is sent and a single reply byte is read,
            ' whereas btnLostKeys reads 24 bytes after the same operation. A 0 here hides every
            ' key group and button and shows Expired instead; any other value leaves the key
            ' groups in place.
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 5})
            DataReturned = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If DataReturned = 0 Then
                btnGenerateAuthenticationKey.Enabled = False
                btnRandomPrivateKeyGen.Enabled = False
                btnRandomPublicKeyGen.Enabled = False
                GroupBox2.Visible = False
                GroupBox1.Visible = False
                GroupBox4.Visible = False
                GroupBox3.Visible = False
                btnLostKeys.Visible = False
                Label3.Visible = False
                Expired.Visible = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Sends operation 5, reads 24 bytes and fills the fields in controller order: bytes 0 to 7
    ''' into PriKey1..8, bytes 8 to 15 into PubKey1..8, and bytes 16 to 23 into AuKey1..8. If the
    ''' read returns Nothing, no field changes.
    ''' </summary>
    Private Sub btnLostKeys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLostKeys.Click
        Dim Data As Integer
        Dim Check As Integer
        Dim DataReturned As Byte()
        ' Uses the same temporary read timeout of 1000 as the generation handler and writes the
        ' saved value back at the end.
        Dim OldVal As Integer = NCDComponent1.ReadTimeOut
        NCDComponent1.ReadTimeOut = 1000
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 5})
        DataReturned = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 24)
        If Not DataReturned Is Nothing Then
            ' Each assignment to a PriKey or PubKey field raises TextChanged, so the validators
            ' recolour the recovered fields as they fill.
            Check = CInt(DataReturned(0))
            Data += Check
            PriKey1.Text = Check.ToString
            Check = CInt(DataReturned(1))
            Data += Check
            PriKey2.Text = Check.ToString
            Check = CInt(DataReturned(2))
            Data += Check
            PriKey3.Text = Check.ToString
            Check = CInt(DataReturned(3))
            Data += Check
            PriKey4.Text = Check.ToString
            Check = CInt(DataReturned(4))
            Data += Check
            PriKey5.Text = Check.ToString
            Check = CInt(DataReturned(5))
            Data += Check
            PriKey6.Text = Check.ToString
            Check = CInt(DataReturned(6))
            Data += Check
            PriKey7.Text = Check.ToString
            Check = CInt(DataReturned(7))
            Data += Check
            PriKey8.Text = Check.ToString
            Check = CInt(DataReturned(8))
            Data += Check
            PubKey1.Text = Check.ToString
            Check = CInt(DataReturned(9))
            Data += Check
            PubKey2.Text = Check.ToString
            Check = CInt(DataReturned(10))
            Data += Check
            PubKey3.Text = Check.ToString
            Check = CInt(DataReturned(11))
            Data += Check
            PubKey4.Text = Check.ToString
            Check = CInt(DataReturned(12))
            Data += Check
            PubKey5.Text = Check.ToString
            Check = CInt(DataReturned(13))
            Data += Check
            PubKey6.Text = Check.ToString
            Check = CInt(DataReturned(14))
            Data += Check
            PubKey7.Text = Check.ToString
            Check = CInt(DataReturned(15))
            Data += Check
            PubKey8.Text = Check.ToString
            Check = CInt(DataReturned(16))
            ' The authentication bytes start at index 16 and go into the AuKey fields, each made
            ' visible as it is filled, as in the generation handler.
            Data += Check
            AuKey1.Text = Check.ToString
            AuKey1.Visible = True
            Check = CInt(DataReturned(17))
            Data += Check
            AuKey2.Text = Check.ToString
            AuKey2.Visible = True
            Check = CInt(DataReturned(18))
            Data += Check
            AuKey3.Text = Check.ToString
            AuKey3.Visible = True
            Check = CInt(DataReturned(19))
            Data += Check
            AuKey4.Text = Check.ToString
            AuKey4.Visible = True
            Check = CInt(DataReturned(20))
            Data += Check
            AuKey5.Text = Check.ToString
            AuKey5.Visible = True
            Check = CInt(DataReturned(21))
            Data += Check
            AuKey6.Text = Check.ToString
            AuKey6.Visible = True
            Check = CInt(DataReturned(22))
            Data += Check
            AuKey7.Text = Check.ToString
            AuKey7.Visible = True
            Check = CInt(DataReturned(23))
            Data += Check
            AuKey8.Text = Check.ToString
            AuKey8.Visible = True

        End If
        NCDComponent1.ReadTimeOut = OldVal

    End Sub

    ''' <summary>
    ''' Asks once for confirmation, then sends operation 8. The form treats the device as secured
    ''' only when the one-byte reply is 85, hiding the key buttons and the secure group. Any other
    ''' reply, including -1, changes nothing and shows no message.
    ''' </summary>
    Private Sub btnSecureDevice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSecureDevice.Click
        Dim DataReturned As Integer
        Dim answer As MsgBoxResult
        answer = MsgBox("Are you Sure you Want to Secure this Device, you CANNOT Undo this Change!", MsgBoxStyle.OkCancel, "Secure This Device:")
        If answer = MsgBoxResult.Ok Then

            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 8}) 'Make the device secure!
            DataReturned = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
            If DataReturned = 85 Then
                btnLostKeys.Visible = False
                btnGenerateAuthenticationKey.Visible = False
                btnRandomPrivateKeyGen.Visible = False
                btnRandomPublicKeyGen.Visible = False
                GroupBox3.Visible = False
                MsgBox("Device is Now Secured and CANNOT be Altered.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' PriKey1 to PriKey8 each forward their TextChanged to ValidatePrivateCheck; the PubKey fields
    ''' forward to ValidatePublicCheck.
    ''' </summary>
    Private Sub PriKey1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriKey1.TextChanged
        ValidatePrivateCheck()
    End Sub
    ''' <summary>
    ''' Replaces empty text in all sixteen key fields with "0", then range-checks only the eight
    ''' private fields. A field turns light green when Int of its text lies in 0..255, and hot pink
    ''' when it falls outside or cannot be converted. The generate button is visible only if all
    ''' eight pass.
    ''' </summary>
    Public Sub ValidatePrivateCheck()
        Dim ValueGood As Boolean
        ValueGood = True
        ' Comparing Text with Nothing is true for an empty string, so clearing a field puts "0"
        ' back. That assignment raises TextChanged and re-enters the validator; the nested call
        ' sees "0" in that field, so the recursion ends.
        If PriKey1.Text = Nothing Then
            PriKey1.Text = "0"
        End If
        If PriKey2.Text = Nothing Then
            PriKey2.Text = "0"
        End If
        If PriKey3.Text = Nothing Then
            PriKey3.Text = "0"
        End If
        If PriKey4.Text = Nothing Then
            PriKey4.Text = "0"
        End If
        If PriKey5.Text = Nothing Then
            PriKey5.Text = "0"
        End If
        If PriKey6.Text = Nothing Then
            PriKey6.Text = "0"
        End If
        If PriKey7.Text = Nothing Then
            PriKey7.Text = "0"
        End If
        If PriKey8.Text = Nothing Then
            PriKey8.Text = "0"
        End If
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
        Try
            ' Int raises an exception for text such as "abc". The Catch turns that into the same
            ' pink state as an out-of-range value such as "256" or "-1".
            If Int(PriKey1.Text) >= 0 And Int(PriKey1.Text) <= 255 Then
                PriKey1.BackColor = Color.LightGreen
            Else
                PriKey1.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PriKey1.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try

            If Int(PriKey2.Text) >= 0 And Int(PriKey2.Text) <= 255 Then
                PriKey2.BackColor = Color.LightGreen
            Else
                PriKey2.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PriKey2.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PriKey3.Text) >= 0 And Int(PriKey3.Text) <= 255 Then
                PriKey3.BackColor = Color.LightGreen
            Else
                PriKey3.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PriKey3.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PriKey4.Text) >= 0 And Int(PriKey4.Text) <= 255 Then
                PriKey4.BackColor = Color.LightGreen
            Else
                PriKey4.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PriKey4.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PriKey5.Text) >= 0 And Int(PriKey5.Text) <= 255 Then
                PriKey5.BackColor = Color.LightGreen
            Else
                PriKey5.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PriKey5.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PriKey6.Text) >= 0 And Int(PriKey6.Text) <= 255 Then
                PriKey6.BackColor = Color.LightGreen
            Else
                PriKey6.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PriKey6.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PriKey7.Text) >= 0 And Int(PriKey7.Text) <= 255 Then
                PriKey7.BackColor = Color.LightGreen
            Else
                PriKey7.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PriKey7.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PriKey8.Text) >= 0 And Int(PriKey8.Text) <= 255 Then
                PriKey8.BackColor = Color.LightGreen
            Else
                PriKey8.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PriKey8.BackColor = Color.HotPink
            ValueGood = False
        End Try
        ' Visibility is switched here, while ValidatePublicCheck switches Enabled on the same
        ' button. The button is usable only when the last run of each validator passed.
        If ValueGood = True Then
            btnGenerateAuthenticationKey.Visible = True
        Else
            btnGenerateAuthenticationKey.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Mirrors ValidatePrivateCheck for the public fields: the same empty-to-"0" pass over all
    ''' sixteen fields and the same 0..255 test and colours, but the result sets the generate
    ''' button's Enabled state.
    ''' </summary>
    Public Sub ValidatePublicCheck()
        Dim ValueGood As Boolean
        ValueGood = True
        If PriKey1.Text = Nothing Then
            PriKey1.Text = "0"
        End If
        If PriKey2.Text = Nothing Then
            PriKey2.Text = "0"
        End If
        If PriKey3.Text = Nothing Then
            PriKey3.Text = "0"
        End If
        If PriKey4.Text = Nothing Then
            PriKey4.Text = "0"
        End If
        If PriKey5.Text = Nothing Then
            PriKey5.Text = "0"
        End If
        If PriKey6.Text = Nothing Then
            PriKey6.Text = "0"
        End If
        If PriKey7.Text = Nothing Then
            PriKey7.Text = "0"
        End If
        If PriKey8.Text = Nothing Then
            PriKey8.Text = "0"
        End If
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
        Try
            ' Same pattern as the private checks: out-of-range or unconvertible text turns the
            ' field pink and clears ValueGood.
            If Int(PubKey1.Text) >= 0 And Int(PubKey1.Text) <= 255 Then
                PubKey1.BackColor = Color.LightGreen
            Else
                PubKey1.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PubKey1.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try

            If Int(PubKey2.Text) >= 0 And Int(PubKey2.Text) <= 255 Then
                PubKey2.BackColor = Color.LightGreen
            Else
                PubKey2.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PubKey2.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PubKey3.Text) >= 0 And Int(PubKey3.Text) <= 255 Then
                PubKey3.BackColor = Color.LightGreen
            Else
                PubKey3.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PubKey3.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PubKey4.Text) >= 0 And Int(PubKey4.Text) <= 255 Then
                PubKey4.BackColor = Color.LightGreen
            Else
                PubKey4.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PubKey4.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PubKey5.Text) >= 0 And Int(PubKey5.Text) <= 255 Then
                PubKey5.BackColor = Color.LightGreen
            Else
                PubKey5.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PubKey5.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PubKey6.Text) >= 0 And Int(PubKey6.Text) <= 255 Then
                PubKey6.BackColor = Color.LightGreen
            Else
                PubKey6.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PubKey6.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PubKey7.Text) >= 0 And Int(PubKey7.Text) <= 255 Then
                PubKey7.BackColor = Color.LightGreen
            Else
                PubKey7.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PubKey7.BackColor = Color.HotPink
            ValueGood = False
        End Try
        Try
            If Int(PubKey8.Text) >= 0 And Int(PubKey8.Text) <= 255 Then
                PubKey8.BackColor = Color.LightGreen
            Else
                PubKey8.BackColor = Color.HotPink
                ValueGood = False
            End If
        Catch ex As Exception
            PubKey8.BackColor = Color.HotPink
            ValueGood = False
        End Try
        If ValueGood = True Then
            btnGenerateAuthenticationKey.Enabled = True
        Else
            btnGenerateAuthenticationKey.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Each PubKey field's TextChanged runs the public validator; the PubKey1 handler appears
    ''' further down the class.
    ''' </summary>
    Private Sub PubKey2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubKey2.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubKey3.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubKey4.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubKey5.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubKey6.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubKey7.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PubKey8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubKey8.TextChanged
        ValidatePublicCheck()
    End Sub

    Private Sub PriKey8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriKey8.TextChanged
        ValidatePrivateCheck()

    End Sub

    Private Sub PriKey7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriKey7.TextChanged
        ValidatePrivateCheck()
    End Sub

    Private Sub PriKey6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriKey6.TextChanged
        ValidatePrivateCheck()
    End Sub

    Private Sub PriKey5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriKey5.TextChanged
        ValidatePrivateCheck()
    End Sub

    Private Sub PriKey4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriKey4.TextChanged
        ValidatePrivateCheck()
    End Sub

    Private Sub PriKey3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriKey3.TextChanged
        ValidatePrivateCheck()
    End Sub

    Private Sub PriKey2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PriKey2.TextChanged
        ValidatePrivateCheck()
    End Sub

    Private Sub PubKey1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubKey1.TextChanged
        ValidatePublicCheck()

    End Sub

    ''' <summary>
    ''' Each GroupBox hover handler writes a help sentence for the hovered area into HELP and
    ''' changes nothing else.
    ''' </summary>
    Private Sub GroupBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox2.MouseHover
        HELP.Text = "Hide your Private Key.  Do not give your Private Key to your customers.  This key is required for making changes to security settings."

    End Sub

    Private Sub GroupBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.MouseHover
        HELP.Text = "You will frequently use your Public Key and your Authentication Key to validate software with this controller.  Keep track of this key."

    End Sub

    Private Sub GroupBox4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox4.MouseHover
        HELP.Text = "The Authentication Key along with your Public Key are used to validate your software with this controller.  Your Public Key and your Authentication Key can be shared with your clients, but we suggest embedding both keys into your software.  No Two Controllers will EVER Generate the Same Authentication Key!  Your License Allows you to Create up to 3 Authentication Keys.  Only the Last Generated Authentication Key is Valid.  We suggest only generating ONE Authentication Key."

    End Sub

    Private Sub GroupBox3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox3.MouseHover
        HELP.Text = "This is a one-time operation, you will not be allowed to undo this setting.  Once the device is secure, there is no way to ask the device for its security keys.  There is no way to store new authentication keys."

    End Sub

    ''' <summary>
    ''' Hover text for the Expired label, which Load makes visible only when the controller reports
    ''' no generations and then a 0 reply to operation 5.
    ''' </summary>
    Private Sub Expired_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Expired.MouseHover
        HELP.Text = "The security features of this device are currently active.  This device contains a valid Authentication Key that is in use with your software supplier.  It is not possible to recover the Authentication data from this controller.  Contoso Technical Support Staff is not able and not permitted to assist customers working with devices that have been security enabled.  Please consult the makers of the software you are using to obtain assistance."

    End Sub

    ''' <summary>
    ''' Queries the remaining generation count and relabels the generate button: 0 disables it, 3
    ''' only relabels it, and 2 or 1 also enable btnSecureDevice. A -1 read shows an error and
    ''' changes nothing, and other values are ignored. Called from Load and at the end of a
    ''' generation attempt.
    ''' </summary>
    Public Sub AvailGen()
        Dim DataReturned As Integer

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte(5) {70, 85, &HF0, 12, 111, 6}) 'Authentication Key Generator Security
        DataReturned = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If DataReturned = -1 Then
            MsgBox("Error Communicating with Controller, Try Again...") 'Error Communicating with Controller
            Exit Sub
        ElseIf DataReturned = 0 Then
            btnGenerateAuthenticationKey.Text = "All Authentication Key Generators have EXPIRED!!!  You CANNOT Generate More Authentication Keys!"
            btnGenerateAuthenticationKey.Enabled = False
        ElseIf DataReturned = 3 Then
            btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works 3 Times)"

        ElseIf DataReturned = 2 Then
            btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works 2 More Times!)"
            btnSecureDevice.Enabled = True
        ElseIf DataReturned = 1 Then
            btnGenerateAuthenticationKey.Text = "Generate Authentication Key Now (This Command Only Works ONE More Time!)"
            btnSecureDevice.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Hands the address to Process.Start so the shell opens it with its default handler. Any
    ''' exception is swallowed, so a failure gives the user no feedback.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
            ' do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Opens the quick-start guide document through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/AVA_Security_Quick_Start_Guide.pdf")

    End Sub

End Class
