' Provides a window for a three-channel PWM controller. Each of five radio-style selectors picks a
' register bank (1 to 5), and the sliders show and write that bank's three values. Choosing a bank
' reads its values from the device into the sliders. Moving a slider sends the new value to the
' same bank. The Store and Load buttons copy the slider values to and from fixed EEPROM address
' blocks. Store wraps its writes in StoreSetup and StoreCancel, which change the device mode and
' then refresh the mode button through CheckMode.
Imports ConfigurationUtility

Partial Public Class frm03Channel

	Public NCDComponent1 As NCD.NCDComponent

	Dim PwmArray As ArrayList
	Dim Buffer1ReadFailed As Boolean
	''' <summary>
	''' Highest channel index, not the channel count. Loops run 0 To 2 over three sliders, and bulk
	''' reads ask for Channels + 1 = 3 bytes.
	''' </summary>
	Dim Channels As Int32 = 2

	''' <summary>
	''' Both flags are copied from frmBASE when the form is built, so later changes on frmBASE do
	''' not reach this form.
	''' </summary>
	Public UsingAPI As Boolean = frmBASE.APISupport
	Public APICapable As Boolean = frmBASE.APICapable

	Private Sub frm06Channel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		If UsingAPI Then
			Me.Text = Me.Text & " (API Mode)"
		End If


		'see form load
		PwmArray = New ArrayList
		' Index order matters: PwmArray(0..2) lines up with the bytes returned by the bank reads
		' and with EEPROM offsets 0..2 in each block.
		PwmArray.Add(PWMM_1)
		PwmArray.Add(PWMM_2)
		PwmArray.Add(PWMM_3)

		' Checking bank 2 runs SliderData2_CheckedChanged, so the sliders start out filled from
		' the device's bank 2.
		SliderData2.Checked = True

		CheckMode()

	End Sub

	''' <summary>
	''' Reads the single reply byte that follows a write command. CheckMode treats a result of -1
	''' from this read as no reply.
	''' </summary>
	Function Confirm()

		Return NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)


	End Function

	''' <summary>
	''' Every slider, including the master PWMM_ALL (id 0), shares this handler. For each checked
	''' bank it sends FD, id, value, bank, reads the reply byte and logs the exchange. When the
	''' master moves, its value is copied into all three channel sliders.
	''' </summary>
	Private Sub PWMM_ALL_OnScrollChange(ByVal sender As Object, ByVal id As Integer, ByVal value As Integer) Handles PWMM_ALL.OnScrollChange, PWMM_1.OnScrollChange, PWMM_2.OnScrollChange, PWMM_3.OnScrollChange

		Dim x As Integer
		Dim i As Integer
		Dim f As Integer
		Dim g As Integer
		Dim h As Integer
		Dim v As Integer

		If SliderData1.Checked Then
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 1})
			x = Confirm()

			CMD_Data("Control PWM Output:", "", False)


			' With Channels = 2, the loop sets PwmArray(0), (1) and (2) to the master value, so
			' the sliders match what was just sent for id 0.
			If id = 0 Then
				For i = 0 To Channels
					PwmArray(i).value = PWMM_ALL.Value
				Next
			End If

		End If

		If SliderData2.Checked Then
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 2})
			x = Confirm()

			CMD_Data("Control PWM Buffer:", "", False)


			If id = 0 Then
				For f = 0 To Channels

					PwmArray(f).value = PWMM_ALL.Value

				Next
			End If
		End If

		If SliderData3.Checked Then
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 3})
			x = Confirm()


			CMD_Data("Control On Speed:", "", False)


			If id = 0 Then
				For g = 0 To Channels
					PwmArray(g).value = PWMM_ALL.Value
				Next
			End If
		End If

		If SliderData4.Checked Then
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 4})
			x = Confirm()


			CMD_Data("Control Off Speed:", "", False)


			If id = 0 Then
				For h = 0 To Channels
					PwmArray(h).value = PWMM_ALL.Value
				Next
			End If
		End If

		If SliderData5.Checked Then
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, id, value, 5})

			x = Confirm()


			CMD_Data("Control On and Off Speed:", "", False)


			If id = 0 Then
				For v = 0 To Channels
					PwmArray(v).value = PWMM_ALL.Value
				Next
			End If
		End If

	End Sub


	Private Sub ChangeValue(ByVal id As Integer, ByVal value As Integer)

		PwmArray(id - 1).value = value

	End Sub

	Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

		Dim x As New frmACTuning

		x.NCDComponent1 = NCDComponent1

		x.ShowDialog()


	End Sub

	''' <summary>
	''' Bank 1 read: sends FD 1 0 1 3 and expects three bytes, one for each slider.
	''' Buffer1ReadFailed records whether this read produced data. Store1 checks the flag before
	''' writing EEPROM.
	''' </summary>
	Private Sub SliderData1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData1.CheckedChanged

		Dim x As Integer
		Label1.Text = "PWM Output Level Low"
		Label3.Text = "PWM Output Level High"

		Label2.Text = "PWM Output Level Low"
		Label4.Text = "PWM Output Level High"


		Try
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 1, Channels + 1})

			Dim vals() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)
			Buffer1ReadFailed = vals Is Nothing


			' On a null reply the sliders keep their old values. Only an exception or a null
			' result sets the failure flag.
			If vals Is Nothing = False Then
				For x = 0 To Channels
					PwmArray(x).value = vals(x)
				Next
			End If

			CMD_Data("Reading Buffer 1:", "", False)

		Catch
			Buffer1ReadFailed = True
		End Try

	End Sub

	''' <summary>
	''' Same read as bank 1, but with bank byte 2. Failures are swallowed and do not touch
	''' Buffer1ReadFailed.
	''' </summary>
	Private Sub SliderData2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData2.CheckedChanged

		Dim x As Integer
		Label1.Text = "PWM Buffer Level Low"
		Label3.Text = "PWM Buffer Level High"

		Label2.Text = "PWM Buffer Level Low"
		Label4.Text = "PWM Buffer Level High"


		Try
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 2, Channels + 1})

			Dim vals() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)


			If vals Is Nothing = False Then
				For x = 0 To Channels
					PwmArray(x).value = vals(x)
				Next
			End If

			CMD_Data("Reading Buffer 2:", "", False)

		Catch
		End Try

	End Sub

	''' <summary>
	''' Bank 3 read; the labels describe the on-time speed direction.
	''' </summary>
	Private Sub SliderData3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData3.CheckedChanged

		Dim x As Integer
		Label1.Text = "PWM On-Time is Faster"
		Label3.Text = "PWM On-Time is Slower"

		Label2.Text = "PWM On-Time is Faster"
		Label4.Text = "PWM On-Time is Slower"

		Try
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 3, Channels + 1})

			Dim vals() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)


			If vals Is Nothing = False Then
				For x = 0 To Channels
					PwmArray(x).value = vals(x)
				Next
			End If

			CMD_Data("Reading Buffer 3:", "", False)

		Catch
		End Try

	End Sub

	''' <summary>
	''' Bank 4 read; the labels describe the off-time speed direction.
	''' </summary>
	Private Sub SliderData4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData4.CheckedChanged

		Dim x As Integer
		Label1.Text = "PWM Off-Time is Faster"
		Label3.Text = "PWM Off-Time is Slower"

		Label2.Text = "PWM Off-Time is Faster"
		Label4.Text = "PWM Off-Time is Slower"

		Try
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 4, Channels + 1})

			Dim vals() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)


			If vals Is Nothing = False Then
				For x = 0 To Channels
					PwmArray(x).value = vals(x)
				Next
			End If

			CMD_Data("Reading Buffer 4:", "", False)

		Catch
		End Try

	End Sub

	''' <summary>
	''' Bank 5 read; the labels describe the combined speed direction.
	''' </summary>
	Private Sub SliderData5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SliderData5.CheckedChanged

		Dim x As Integer
		Label1.Text = "PWM Speed is Faster"
		Label3.Text = "PWM Speed is Slower"

		Label2.Text = "PWM Speed is Faster"
		Label4.Text = "PWM Speed is Slower"

		Try
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFD, 1, 0, 5, Channels + 1})

			Dim vals() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Channels + 1)


			If vals Is Nothing = False Then
				For x = 0 To Channels
					PwmArray(x).value = vals(x)
				Next
			End If

			CMD_Data("Reading Buffer 5:", "", False)

		Catch
		End Try

	End Sub

	Private Sub FastFX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FastFX.Click


		Dim x As New frmFastFX
		x.NCDComponent1 = NCDComponent1
		x.ShowDialog()

	End Sub

	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

		Dim x As New frmExcel32
		x.ShowDialog()

	End Sub

	''' <summary>
	''' Reads one EEPROM byte. The command form depends on APICapable: either FE 53 addr 1 or FE 55
	''' addr. A -1 reply becomes 0, so a failed read loads 0 into a slider instead of -1.
	''' </summary>
	Public Function GetEE_Extended(ByVal Addr As Integer)

		Dim rv
		If APICapable = False Then
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 53, Addr, 1})


		Else
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 55, Addr})

		End If
		rv = Confirm()

		If rv = -1 Then rv = 0

		Return rv


	End Function

	''' <summary>
	''' Writes one EEPROM byte using the same APICapable split as GetEE_Extended: FE 54 addr data 1
	''' or FE 56 addr data. Returns the reply byte.
	''' </summary>
	Function PutEE_Extended(ByVal Addr As Integer, ByVal Dat As Integer)

		If APICapable = False Then
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 54, Addr, Dat, 1})

		Else
			NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, 56, Addr, Dat})

		End If


		Return Confirm()


	End Function

	''' <summary>
	''' Checking SliderData1 triggers a fresh bank 1 read before the writes, so the values stored
	''' are the device's current ones. That handler runs only when the check state actually changes.
	''' </summary>
	Private Sub Store1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store1.Click

		Dim x As Integer
		DisableButtons()


		StoreSetup()


		SliderData1.Checked = True
		' The store is abandoned here when the bank 1 read failed. The mode change from StoreSetup
		' is undone and the buttons are re-enabled before the message.
		If Buffer1ReadFailed Then
			StoreCancel()
			EnableButtons()
			MsgBox("Unable to Communicate with Controller.")
			Exit Sub
		End If
		Me.Refresh()


		' Bank 1 is stored at EEPROM 16..18 (x + 16 for x = 0..2).
		For x = 0 To Channels
			PutEE_Extended(x + 16, PwmArray(x).value)

		Next


		StoreCancel()
		EnableButtons()

	End Sub

	''' <summary>
	''' Loading writes nothing to the device. It only fills the sliders from EEPROM 16..18, with
	''' failed reads showing as 0.
	''' </summary>
	Private Sub Load1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load1.Click

		Dim x As Integer
		Dim i As Integer

		DisableButtons()

		SliderData1.Checked = True
		Me.Refresh()


		For x = 0 To Channels
			i = GetEE_Extended(x + 16)


			PwmArray(x).value = i

		Next

		EnableButtons()

	End Sub

	Private Sub Store2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store2.Click

		Dim x As Integer
		DisableButtons()


		StoreSetup()


		SliderData2.Checked = True
		Me.Refresh()


		For x = 0 To Channels
			' Bank 2 is stored at EEPROM 64..66.
			PutEE_Extended(x + 64, PwmArray(x).value)


		Next


		StoreCancel()
		EnableButtons()

	End Sub

	Private Sub Load2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load2.Click

		Dim x As Integer
		DisableButtons()


		SliderData2.Checked = True
		Me.Refresh()


		For x = 0 To Channels


			Dim i As Integer = GetEE_Extended(x + 64)
			PwmArray(x).value = i


		Next

		EnableButtons()

	End Sub

	Private Sub Store3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store3.Click

		Dim x As Integer
		DisableButtons()


		StoreSetup()


		SliderData3.Checked = True
		Me.Refresh()


		For x = 0 To Channels
			' Bank 3 is stored at EEPROM 112..114.
			PutEE_Extended(x + 112, PwmArray(x).value)


		Next


		StoreCancel()
		EnableButtons()

	End Sub

	Private Sub Load3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load3.Click

		Dim x As Integer
		DisableButtons()


		SliderData3.Checked = True
		Me.Refresh()


		For x = 0 To Channels


			Dim i As Integer = GetEE_Extended(x + 112)
			PwmArray(x).value = i

		Next

		EnableButtons()

	End Sub

	Private Sub Store4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store4.Click

		Dim x As Integer
		DisableButtons()


		StoreSetup()


		SliderData4.Checked = True
		Me.Refresh()


		For x = 0 To Channels
			' Bank 4 is stored at EEPROM 160..162.
			PutEE_Extended(x + 160, PwmArray(x).value)

		Next


		StoreCancel()
		EnableButtons()

	End Sub

	Private Sub Load4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load4.Click

		Dim x As Integer
		DisableButtons()


		SliderData4.Checked = True
		Me.Refresh()


		For x = 0 To Channels

			Dim i As Integer = GetEE_Extended(x + 160)
			PwmArray(x).value = i

		Next

		EnableButtons()

	End Sub

	Private Sub Store5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Store5.Click

		Dim x As Integer
		DisableButtons()

		StoreSetup()


		SliderData5.Checked = True
		Me.Refresh()


		' Bank 5 has no block of its own. Each value is written into both the bank 3 block (112+)
		' and the bank 4 block (160+).
		For x = 0 To Channels
			PutEE_Extended(x + 112, PwmArray(x).value)
			PutEE_Extended(x + 160, PwmArray(x).value)

		Next

		StoreCancel()
		EnableButtons()

	End Sub

	''' <summary>
	''' Reads the bank 3 and bank 4 blocks in pairs. Sliders fill only while the pairs match. The
	''' first mismatch disables Load5 and stops the loop, leaving earlier channels loaded. This
	''' handler does not call DisableButtons.
	''' </summary>
	Private Sub Load5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Load5.Click

		Dim x As Integer

		SliderData5.Checked = True
		Me.Refresh()


		For x = 0 To Channels
			Dim i As Integer = GetEE_Extended(x + 112)
			Dim ii As Integer = GetEE_Extended(x + 160)

			If i <> ii Then
				Load5.Enabled = False
				Me.Refresh()
				Exit For
			End If


			PwmArray(x).value = i

		Next


	End Sub

	Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

		' The reboot command gets no reply, so CMD_Data is called with OneWay set to True.
		NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H63})
		CMD_Data("Reboot Device", "", True)

	End Sub

	''' <summary>
	''' Fills the diagnostic panel with the last bytes NCDLib transmitted and, for commands that
	''' expect a reply, the last bytes it received.
	''' </summary>
	Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)

		If UsingAPI = False Then
			CMD_Description.Text = Description
		Else
			CMD_Description.Text = Description & "        " & "NOTE: API Mode is ON, Communication Data are Shown in API Format"
		End If

		CMD_Transmit.Text = NCDLib.GetLastTransmitString()
		If OneWay = False Then
			CMD_Receive.Text = NCDLib.GetLastReceivingString()
		Else
			CMD_Receive.Text = "No Bytes Received from This Command"
		End If


		CMD_Method.Text = Component

	End Sub

	Public Sub LinkTo(ByVal Address As String)
		Try
			' Hands the address to the shell. Any failure to open it is ignored.
			Process.Start(Address)
		Catch ex As Exception
		End Try
	End Sub


	Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

		LinkTo("http://assets.example/QSG/Pulsar_Series_Quick_Start_Guide.pdf")

	End Sub

	Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click

		' Toggles between the full height, down to GroupBox23, and the compact height that ends at
		' SliderSelect. Both add frmBASE.OSOffset.
		If MORE.Text = "MORE" Then
			MORE.Text = "LESS"
			Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
		Else
			MORE.Text = "MORE"
			Me.Height = SliderSelect.Top + SliderSelect.Height + frmBASE.OSOffset
		End If

	End Sub

	Public Sub CheckMode()

		Dim rv As Integer

		' Sends FE 21 and reads one byte. U shows Run Mode and V shows Configuration Mode. Any
		' other byte leaves the button unchanged, and -1 reports a communication failure.
		NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})


		rv = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

		If rv = -1 Then
			MsgBox("Unable to Communicate with Controller.")
		Else
			If rv = Asc("U") Then
				btnChangeMode.BackColor = Color.Lime
				btnChangeMode.Text = "Run Mode"
			End If

			If rv = Asc("V") Then
				btnChangeMode.BackColor = Color.LightPink
				btnChangeMode.Text = "Configuration Mode"
			End If
		End If

	End Sub

	Public Sub StoreSetup()

		Dim rv As Integer

		' Sends FE 21 8C V 60 before the EEPROM writes. The reply byte is read but not checked.
		' The 500 ms pause comes before CheckMode re-reads the mode.
		NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, Asc("V"), 60})
		rv = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

		System.Threading.Thread.Sleep(500)

		CheckMode()
		Me.Refresh()

	End Sub


	Public Sub StoreCancel()

		Dim rv As Integer

		' Same command as StoreSetup but with 0 as the last byte. It follows the writes and is
		' always paired with StoreSetup in the Store handlers.
		NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, Asc("V"), 0})

		rv = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

		System.Threading.Thread.Sleep(500)

		CheckMode()
		Me.Refresh()

	End Sub

	Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click


		Dim x As New frmDeviceMode
		x.NCDComponent1 = NCDComponent1
		x.ShowDialog()

		' The mode dialog may have changed the device state, so the button is refreshed after it
		' closes.
		CheckMode()
		Me.Refresh()


	End Sub

	''' <summary>
	''' Blocks Store and Load clicks while a multi-byte EEPROM transfer is running. EnableButtons
	''' restores them on every exit path of the Store and Load handlers that call it.
	''' </summary>
	Public Sub DisableButtons()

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

	Public Sub EnableButtons()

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
