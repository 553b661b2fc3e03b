' Polls a bank of four or eight ultrasonic distance sensors through NCDLib and shows each reading
' as a slider position plus raw, feet and centimetre text. Each read handler sends a two- or
' three-byte request, then reads two bytes per sensor. ConvertWord joins each byte pair into one
' word, and RefreshText turns every slider value into the text boxes. Handlers lock the buttons
' with DisableInterface, repeat while chkLoop is ticked, and unlock with EnableInterface. The
' shared flags frmBASE.Sonar4 and frmBASE.Sonar8 decide how many bytes are read and which controls
' are shown.
Imports ConfigurationUtility

Public Class frmSONAR 

    ''' <summary>
    ''' This class never assigns it. Every NCDLib write and read in the form passes it as the
    ''' connection to use.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' A field initializer, so it copies frmBASE.APISupport once, when the form instance is built.
    ''' Later changes to the shared setting are not seen by this instance.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    '##################################################################################
    '## REFRESH TEXT
    '## 
    '## 
    Public Sub RefreshText()
        '####################################################################################
        '## Text box values match slider bars
        RAW1.Text = Str(Distance1.Value)
        ' Rebuilds the feet and centimetre text from each slider's current value. A raw count
        ' times 0.25 gives inches, which is then divided by 12 or multiplied by 2.54. For example,
        ' a raw 240 gives 60 inches, shown as 5.00 ft and 152.4 cm. Because it reads only the
        ' sliders, it also shows stale values for sensors whose latest reading was rejected.
        FT1.Text = String.Format("{0:f2}", ((Distance1.Value * 0.25) / 12))
        CM1.Text = String.Format("{0:f1}", ((Distance1.Value * 0.25) * 2.54))
        RAW2.Text = Str(Distance2.Value)
        FT2.Text = String.Format("{0:f2}", ((Distance2.Value * 0.25) / 12))
        CM2.Text = String.Format("{0:f1}", ((Distance2.Value * 0.25) * 2.54))
        RAW3.Text = Str(Distance3.Value)
        FT3.Text = String.Format("{0:f2}", ((Distance3.Value * 0.25) / 12))
        CM3.Text = String.Format("{0:f1}", ((Distance3.Value * 0.25) * 2.54))
        RAW4.Text = Str(Distance4.Value)
        FT4.Text = String.Format("{0:f2}", ((Distance4.Value * 0.25) / 12))
        CM4.Text = String.Format("{0:f1}", ((Distance4.Value * 0.25) * 2.54))
        RAW5.Text = Str(Distance5.Value)
        FT5.Text = String.Format("{0:f2}", ((Distance5.Value * 0.25) / 12))
        CM5.Text = String.Format("{0:f1}", ((Distance5.Value * 0.25) * 2.54))
        RAW6.Text = Str(Distance6.Value)
        FT6.Text = String.Format("{0:f2}", ((Distance6.Value * 0.25) / 12))
        CM6.Text = String.Format("{0:f1}", ((Distance6.Value * 0.25) * 2.54))
        RAW7.Text = Str(Distance7.Value)
        FT7.Text = String.Format("{0:f2}", ((Distance7.Value * 0.25) / 12))
        CM7.Text = String.Format("{0:f1}", ((Distance7.Value * 0.25) * 2.54))
        RAW8.Text = Str(Distance8.Value)
        FT8.Text = String.Format("{0:f2}", ((Distance8.Value * 0.25) / 12))
        CM8.Text = String.Format("{0:f1}", ((Distance8.Value * 0.25) * 2.54))
        ' Forces a repaint so new values appear while a read loop is still running inside a click
        ' handler.
        Me.Refresh()
        ' Pumps pending window messages mid-loop. This is what lets the user untick chkLoop, or
        ' close the form, while a Do loop is spinning on the UI thread. Without it, the Loop While
        ' test would never see the change.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads every sensor with one request and repeats while chkLoop is ticked. The reply length is
    ''' 8 bytes when frmBASE.Sonar4 is set and 16 when frmBASE.Sonar8 is set. Both blocks run if
    ''' both flags are true, and neither runs if both are false.
    ''' </summary>
    Private Sub btnRead8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead8.Click
        DisableInterface()
        ' The sliders must accept up to 512 before any value is assigned. ConvertWord never
        ' returns more than 511, so every accepted reading fits.
        Distance1.Maximum = 512
        Distance2.Maximum = 512
        Distance3.Maximum = 512
        Distance4.Maximum = 512
        Distance5.Maximum = 512
        Distance6.Maximum = 512
        Distance7.Maximum = 512
        Distance8.Maximum = 512

        ' Each pass is wrapped in Try with an empty Catch. An exception in any step, such as a
        ' reply too short for the indexes used, silently ends that pass, and the loop continues if
        ' chkLoop is still ticked.
        Do
            Try
                'READ ALL ULTRASONIC SENSORS AT ONE TIME 
                'SET PROGRESS BAR WITH DATA
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H64})

                ' Four-sensor reply: sensor n sits in bytes 2n-2 (high) and 2n-1 (low).
                If frmBASE.Sonar4 = True Then
                    'WORKS WITH 4 Sensor Model
                    Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
                    ' Called after the read so the receive text reflects this exchange.
                    CMD_Data("Distance from 4 Sonar Sensors:", "", False)
                    ' With no reply, the labels, OOR and sliders all keep whatever the previous
                    ' pass left.
                    If Not inbytes Is Nothing Then
                        ' Cleared on each good reply, then set again if any one sensor reports
                        ' zero. It therefore shows whether any sensor in this reply was rejected.
                        OOR.Visible = False
                        'READ SENSOR1
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1))) > 0 Then
                            ' A positive word is accepted. Zero, which ConvertWord also returns
                            ' for any word above 511, turns the label red and leaves the slider at
                            ' its last value.
                            Label1.BackColor = Color.LightGreen
                            Distance1.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                        Else
                            Label1.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 2
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(2), inbytes(3))) > 0 Then
                            Label2.BackColor = Color.LightGreen
                            Distance2.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(2), inbytes(3)))
                        Else
                            Label2.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 3
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(4), inbytes(5))) > 0 Then
                            Label3.BackColor = Color.LightGreen
                            Distance3.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(4), inbytes(5)))
                        Else
                            Label3.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 4
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(6), inbytes(7))) > 0 Then
                            Label4.BackColor = Color.LightGreen
                            Distance4.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(6), inbytes(7)))
                        Else
                            Label4.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                    End If
                End If

                ' Eight-sensor reply of 16 bytes, using the same pair layout as the four-sensor
                ' block, extended to bytes 8 through 15 for sensors 5 to 8.
                If frmBASE.Sonar8 = True Then
                    'WORKS WITH 8 Sensor Model
                    Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                    ' Records this request and reply in the command panel.
                    CMD_Data("Distance from 8 Sonar Sensors:", "", False)
                    If Not inbytes Is Nothing Then
                        ' Same out-of-range rule as the four-sensor block, applied across all
                        ' eight pairs.
                        OOR.Visible = False
                        'READ SENSOR1
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1))) > 0 Then
                            Label1.BackColor = Color.LightGreen
                            Distance1.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                        Else
                            Label1.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 2
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(2), inbytes(3))) > 0 Then
                            Label2.BackColor = Color.LightGreen
                            Distance2.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(2), inbytes(3)))
                        Else
                            Label2.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 3
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(4), inbytes(5))) > 0 Then
                            Label3.BackColor = Color.LightGreen
                            Distance3.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(4), inbytes(5)))
                        Else
                            Label3.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 4
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(6), inbytes(7))) > 0 Then
                            Label4.BackColor = Color.LightGreen
                            Distance4.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(6), inbytes(7)))
                        Else
                            Label4.BackColor = Color.Red
                            OOR.Visible = True
                        End If

                        'READ SENSOR 5
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(8), inbytes(9))) > 0 Then
                            ' Status labels for sensors 5 to 8 run in reverse order: Label8 for
                            ' sensor 5, Label7 for 6, Label6 for 7 and Label5 for 8.
                            Label8.BackColor = Color.LightGreen
                            Distance5.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(8), inbytes(9)))
                        Else
                            Label8.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 6
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(10), inbytes(11))) > 0 Then
                            Label7.BackColor = Color.LightGreen
                            Distance6.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(10), inbytes(11)))
                        Else
                            Label7.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 7
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(12), inbytes(13))) > 0 Then
                            Label6.BackColor = Color.LightGreen
                            Distance7.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(12), inbytes(13)))
                        Else
                            Label6.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 8
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(14), inbytes(15))) > 0 Then
                            Label5.BackColor = Color.LightGreen
                            Distance8.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(14), inbytes(15)))
                        Else
                            Label5.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                    End If
                End If

                'Display Text and values on screen for user
                RefreshText()
            Catch
            End Try
        Loop While chkLoop.Checked = True
        ' Runs only once chkLoop is unticked, so the buttons stay locked for the whole looping
        ' session.
        EnableInterface()
    End Sub


    ''' <summary>
    ''' Reads two bytes and returns high byte times 256 plus low byte, so bytes 1 and 44 give 300.
    ''' It returns 0 when there is no reply. Unlike ConvertWord, it applies no 511 ceiling.
    ''' </summary>
    Function GetWord() ' Designed to read from CommOP
        Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        ' Sets the default result first so a missing reply yields 0 rather than an empty result.
        GetWord = 0
        If inbytes IsNot Nothing Then
            Dim LSB As Integer, MSB As Integer
            MSB = inbytes(0)
            LSB = inbytes(1)
            GetWord = MSB * 256 + LSB
        End If
        ' Both bytes come from a Byte array, so the sum cannot be negative. This check only pins
        ' the floor at zero.
        If GetWord < 0 Then
            GetWord = 0
        End If
    End Function

    ''' <summary>
    ''' Reads sensor 1 alone. Buttons 1 to 8 send the same first byte, and the second byte steps by
    ''' one per sensor, from &amp;H65 here to &amp;H6C for sensor 8. The reply is a single two-byte
    ''' pair.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        DisableInterface()
        ' Only this sensor's slider is widened to 512. The other sliders keep whatever maximum
        ' they had.
        Distance1.Maximum = 512
        ' This loop has no Try, so an exception leaves the handler before EnableInterface runs,
        ' and the buttons stay disabled.
        Do
            'ASK FOR RAW VALUE
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H65})
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
            ' A zero reading is written straight to the slider here, with no red label or OOR
            ' check, unlike the group reads.
            If Not inbytes Is Nothing Then
                'RECEIVE REPLY FROM DEVICE
                Distance1.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                ' These three lines give the same result that RefreshText recomputes for all
                ' sensors two lines later.
                RAW1.Text = Str(Distance1.Value)
                FT1.Text = String.Format("{0:f2}", ((Distance1.Value * 0.25) / 12))
                CM1.Text = String.Format("{0:f1}", ((Distance1.Value * 0.25) * 2.54))
                ' Called after the reply so the panel shows this exchange's bytes.
                CMD_Data("Read Distance from Sensor 1:", "", False)
                RefreshText()
            End If
        Loop While chkLoop.Checked = True
        ' Reached once chkLoop is unticked, re-enabling every read button.
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Same pattern as Button1 for sensor 2, with &amp;H66 as the second request byte.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DisableInterface()
        Distance2.Maximum = 512
        'ASK FOR RAW VALUE FROM SENSOR
        Do
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H66})
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
            If Not inbytes Is Nothing Then
                'RECEIVE REPLY FROM DEVICE
                Distance2.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                RAW2.Text = Str(Distance2.Value)
                FT2.Text = String.Format("{0:f2}", ((Distance2.Value * 0.25) / 12))
                CM2.Text = String.Format("{0:f1}", ((Distance2.Value * 0.25) * 2.54))
                CMD_Data("Read Distance from Sensor 2:", "", False)
                RefreshText()
            End If
        Loop While chkLoop.Checked = True
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Same pattern for sensor 3, with &amp;H67 as the second byte.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        DisableInterface()
        Distance3.Maximum = 512
        'ASK FOR RAW VALUE FROM SENSOR
        Do
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H67})
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
            If Not inbytes Is Nothing Then
                'RECEIVE REPLY FROM DEVICE
                Distance3.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                RAW3.Text = Str(Distance3.Value)
                FT3.Text = String.Format("{0:f2}", ((Distance3.Value * 0.25) / 12))
                CM3.Text = String.Format("{0:f1}", ((Distance3.Value * 0.25) * 2.54))
                CMD_Data("Read Distance from Sensor 3:", "", False)
                RefreshText()
            End If
        Loop While chkLoop.Checked = True
        EnableInterface()

    End Sub

    ''' <summary>
    ''' Same pattern for sensor 4, with &amp;H68 as the second byte.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        DisableInterface()
        Distance4.Maximum = 512
        'ASK FOR RAW VALUE FROM SENSOR
        Do
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H68})
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
            If Not inbytes Is Nothing Then
                'RECEIVE REPLY FROM DEVICE
                Distance4.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                RAW4.Text = Str(Distance4.Value)
                FT4.Text = String.Format("{0:f2}", ((Distance4.Value * 0.25) / 12))
                CM4.Text = String.Format("{0:f1}", ((Distance4.Value * 0.25) * 2.54))
                CMD_Data("Read Distance from Sensor 4:", "", False)
                RefreshText()
            End If
        Loop While chkLoop.Checked = True
        EnableInterface()

    End Sub

    ''' <summary>
    ''' Same pattern for sensor 5, with &amp;H69 as the second byte. Its controls are hidden on the
    ''' four-sensor model.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        DisableInterface()
        Distance5.Maximum = 512
        'ASK FOR RAW VALUE FROM SENSOR
        Do
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H69})
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
            If Not inbytes Is Nothing Then
                'RECEIVE REPLY FROM DEVICE
                Distance5.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                RAW5.Text = Str(Distance5.Value)
                FT5.Text = String.Format("{0:f2}", ((Distance5.Value * 0.25) / 12))
                CM5.Text = String.Format("{0:f1}", ((Distance5.Value * 0.25) * 2.54))
                CMD_Data("Read Distance from Sensor 5:", "", False)
                RefreshText()
            End If
        Loop While chkLoop.Checked = True
        EnableInterface()

    End Sub

    ''' <summary>
    ''' Same pattern for sensor 6, with &amp;H6A as the second byte.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DisableInterface()
        Distance6.Maximum = 512
        'ASK FOR RAW VALUE FROM SENSOR
        Do
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H6A})
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
            If Not inbytes Is Nothing Then
                'RECEIVE REPLY FROM DEVICE
                Distance6.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                RAW6.Text = Str(Distance6.Value)
                FT6.Text = String.Format("{0:f2}", ((Distance6.Value * 0.25) / 12))
                CM6.Text = String.Format("{0:f1}", ((Distance6.Value * 0.25) * 2.54))
                CMD_Data("Read Distance from Sensor 6:", "", False)
                RefreshText()
            End If
        Loop While chkLoop.Checked = True
        EnableInterface()

    End Sub

    ''' <summary>
    ''' Same pattern for sensor 7, with &amp;H6B as the second byte.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DisableInterface()
        Distance7.Maximum = 512
        'ASK FOR RAW VALUE FROM SENSOR
        Do
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H6B})
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
            If Not inbytes Is Nothing Then
                'RECEIVE REPLY FROM DEVICE
                Distance7.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                RAW7.Text = Str(Distance7.Value)
                FT7.Text = String.Format("{0:f2}", ((Distance7.Value * 0.25) / 12))
                CM7.Text = String.Format("{0:f1}", ((Distance7.Value * 0.25) * 2.54))
                CMD_Data("Read Distance from Sensor 7:", "", False)
                RefreshText()
            End If
        Loop While chkLoop.Checked = True
        EnableInterface()

    End Sub

    ''' <summary>
    ''' Same pattern for sensor 8, with &amp;H6C as the second byte.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        DisableInterface()
        Distance8.Maximum = 512
        'ASK FOR RAW VALUE FROM SENSOR
        Do
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H6C})
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
            If Not inbytes Is Nothing Then
                'RECEIVE REPLY FROM DEVICE
                Distance8.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                RAW8.Text = Str(Distance8.Value)
                FT8.Text = String.Format("{0:f2}", ((Distance8.Value * 0.25) / 12))
                CM8.Text = String.Format("{0:f1}", ((Distance8.Value * 0.25) * 2.54))
                CMD_Data("Read Distance from Sensor 8:", "", False)
                RefreshText()
            End If
        Loop While chkLoop.Checked = True
        EnableInterface()

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if wired up elsewhere. When it does run, unticking
    ''' re-enables the buttons.
    ''' </summary>
    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkLoop.Checked = True Then
        Else
            EnableInterface()
        End If
    End Sub

    ''' <summary>
    ''' Locks every read trigger, so a second handler cannot start its own loop while one is
    ''' running. EnableInterface undoes it.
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
        btnRead8.Enabled = False
        First4.Enabled = False
        Second4.Enabled = False
    End Sub

    ''' <summary>
    ''' Mirror of DisableInterface. It must cover the same controls, or some buttons would stay
    ''' locked after a read.
    ''' </summary>
    Sub EnableInterface()
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        btnRead8.Enabled = True
        First4.Enabled = True
        Second4.Enabled = True
    End Sub

    ''' <summary>
    ''' Joins a high and a low byte into one value, rejecting anything above 511. The parameters are
    ''' untyped, so the arithmetic runs on Object values.
    ''' </summary>
    Function ConvertWord(ByVal MSB, ByVal LSB)
        ' Each byte passes through NCDLib.Safe.Limit_8BIT before being combined.
        MSB = NCDLib.Safe.Limit_8BIT(MSB)
        LSB = NCDLib.Safe.Limit_8BIT(LSB)
        ' For example, bytes 1 and 44 give 256 + 44 = 300, and bytes 2 and 0 give 512.
        ConvertWord = (MSB * 256) + LSB
        ' Any word above 511, such as the 512 above, becomes 0. Callers treat 0 as out of range.
        If ConvertWord > 511 Then
            ConvertWord = 0
        Else
        End If
    End Function

    ''' <summary>
    ''' Adjusts the form to the connected model before it is shown.
    ''' </summary>
    Private Sub frmSONAR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Marks the title so the user knows the command panel shows API-format data.
        If UsingAPI Then
            Me.Text = Me.Text & " (API Mode)"
        End If
        ' On the four-sensor model, hides the slider, text boxes and button for sensors 5 to 8.
        ' Their status labels and the Second4 button stay visible.
        If frmBASE.Sonar4 = True Then
            Distance8.Visible = False
            RAW8.Visible = False
            FT8.Visible = False
            CM8.Visible = False
            Button8.Visible = False
            Distance7.Visible = False
            RAW7.Visible = False
            FT7.Visible = False
            CM7.Visible = False
            Button7.Visible = False
            Distance6.Visible = False
            RAW6.Visible = False
            FT6.Visible = False
            CM6.Visible = False
            Button6.Visible = False
            Distance5.Visible = False
            RAW5.Visible = False
            FT5.Visible = False
            CM5.Visible = False
            Button5.Visible = False
        End If
    End Sub

    Private Sub frmSONAR_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Ends any running read loop when the form closes.
        chkLoop.Checked = False
    End Sub

    ''' <summary>
    ''' Fills the command panel from NCDLib's record of the last exchange. It must be called after
    ''' the write and read it describes. In this class, every call passes an empty Component and
    ''' False for OneWay.
    ''' </summary>
    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        ' In API mode, the note warns that the byte strings include NCDLib's API framing.
        If UsingAPI = False Then
            CMD_Description.Text = Description
        Else
            CMD_Description.Text = Description & "  Data Shown in API Format"
        End If
        ' OneWay replaces the transmit text with a fixed message instead of the last sent bytes.
        If OneWay = False Then
            CMD_Transmit.Text = NCDLib.GetLastTransmitString()
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        ' Always taken from NCDLib, whatever the OneWay setting.
        CMD_Receive.Text = NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Hands the address to the operating system's default handler through Process.Start. Any
    ''' exception it throws is discarded.
    ''' </summary>
    Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens a PDF document in the default viewer through LinkTo.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Fusion_Ultrasonic_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles the button caption between MORE and LESS and resizes the form to match. The caption
    ''' itself is the state being tested.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        'More/Less Toggle
        If MORE.Text = "MORE" Then
            'MORE is active
            MORE.Text = "LESS"
            ' Expanded height reaches the bottom of GroupBox23 plus frmBASE.OSOffset and a
            ' 20-pixel margin.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            'LESS is Active
            MORE.Text = "MORE"
            ' Collapsed height ends at the bottom of the First4 button plus frmBASE.OSOffset,
            ' hiding everything below it.
            Me.Height = First4.Top + First4.Height + frmBASE.OSOffset
        End If
    End Sub

    ''' <summary>
    ''' Reads one group of four sensors by adding a third request byte of 1. Second4 sends 2
    ''' instead. The reply is always treated as 8 bytes for sensors 1 to 4, whichever model flag is
    ''' set.
    ''' </summary>
    Private Sub First4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles First4.Click
        DisableInterface()
        ' All eight sliders are widened, although only the first four are written here.
        Distance1.Maximum = 512
        Distance2.Maximum = 512
        Distance3.Maximum = 512
        Distance4.Maximum = 512
        Distance5.Maximum = 512
        Distance6.Maximum = 512
        Distance7.Maximum = 512
        Distance8.Maximum = 512

        ' Unlike btnRead8 and Second4, this loop has no Try. An exception ends the handler, and
        ' the final EnableInterface is skipped.
        Do
            'SET PROGRESS BAR WITH DATA
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H64, 1})

            ' The 8-byte reply uses the same pair layout as btnRead8's four-sensor block.
            Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
            CMD_Data("Distance from 4 Sonar Sensors:", "", False)

            If Not inbytes Is Nothing Then
                ' Same rule as the other group reads: cleared on a good reply and set by any zero
                ' sensor.
                OOR.Visible = False
                'READ SENSOR1
                If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1))) > 0 Then
                    Label1.BackColor = Color.LightGreen
                    Distance1.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                Else
                    Label1.BackColor = Color.Red
                    OOR.Visible = True
                End If

                'READ SENSOR 2
                If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(2), inbytes(3))) > 0 Then
                    Label2.BackColor = Color.LightGreen
                    Distance2.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(2), inbytes(3)))
                Else
                    Label2.BackColor = Color.Red
                    OOR.Visible = True
                End If

                'READ SENSOR 3
                If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(4), inbytes(5))) > 0 Then
                    Label3.BackColor = Color.LightGreen
                    Distance3.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(4), inbytes(5)))
                Else
                    Label3.BackColor = Color.Red
                    OOR.Visible = True
                End If

                'READ SENSOR 4
                If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(6), inbytes(7))) > 0 Then
                    Label4.BackColor = Color.LightGreen
                    Distance4.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(6), inbytes(7)))
                Else
                    Label4.BackColor = Color.Red
                    OOR.Visible = True
                End If
            End If

            'Display Text and values on screen for user
            RefreshText()
        Loop While chkLoop.Checked = True
        EnableInterface()
    End Sub

    ''' <summary>
    ''' Requests the second group with third byte 2, mapping reply pairs 0 to 3 onto sensors 5 to 8.
    ''' The request is sent on any model, but the reply is read and shown only when frmBASE.Sonar8
    ''' is set.
    ''' </summary>
    Private Sub Second4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Second4.Click
        DisableInterface()
        Distance1.Maximum = 512
        Distance2.Maximum = 512
        Distance3.Maximum = 512
        Distance4.Maximum = 512
        Distance5.Maximum = 512
        Distance6.Maximum = 512
        Distance7.Maximum = 512
        Distance8.Maximum = 512

        Do
            ' Exceptions are swallowed per pass, as in btnRead8.
            Try
                'SET PROGRESS BAR WITH DATA
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HBC, &H64, 2})

                ' On the four-sensor model nothing is read, so the reply stays unread and
                ' RefreshText just redraws the existing values.
                If frmBASE.Sonar8 = True Then
                    'ONLY WORKS WITH 8 Sensor Model
                    Dim inbytes() As Byte = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
                    CMD_Data("Distance from 4 Sonar Sensors:", "", False)
                    If Not inbytes Is Nothing Then
                        OOR.Visible = False
                        'READ SENSOR 5
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1))) > 0 Then
                            ' Uses the same reversed label order as btnRead8: Label8 for sensor 5,
                            ' down to Label5 for sensor 8.
                            Label8.BackColor = Color.LightGreen
                            Distance5.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(0), inbytes(1)))
                        Else
                            Label8.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 6
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(2), inbytes(3))) > 0 Then
                            Label7.BackColor = Color.LightGreen
                            Distance6.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(2), inbytes(3)))
                        Else
                            Label7.BackColor = Color.Red
                            OOR.Visible = True
                        End If

                        'READ SENSOR 7
                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(4), inbytes(5))) > 0 Then
                            Label6.BackColor = Color.LightGreen
                            Distance7.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(4), inbytes(5)))
                        Else
                            Label6.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                        'READ SENSOR 8

                        If NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(6), inbytes(7))) > 0 Then
                            Label5.BackColor = Color.LightGreen
                            Distance8.Value = NCDLib.Safe.Limit_10BIT(ConvertWord(inbytes(6), inbytes(7)))
                        Else
                            Label5.BackColor = Color.Red
                            OOR.Visible = True
                        End If
                    End If
                End If

                'Display Text and values on screen for user
                RefreshText()
            Catch
            End Try
        Loop While chkLoop.Checked = True
        ' Reached once chkLoop is unticked or the form closes, restoring all read buttons.
        EnableInterface()
    End Sub

End Class
