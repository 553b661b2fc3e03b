' Drives the display half of a quality-test form with numbered result rows 0 to 48. Rows 1 to 48
' form three blocks of sixteen, one block per device number 0, 1 or 2. Load fills two parallel
' lists so that position i holds ADi and PFi, calls Setup8BitMeters and then enables Timer1.
' SetActive and SetInactive show or hide one device's block and set that device's Active flag.
' Clear_Click resets the flags, hides all three blocks and turns every pass/fail label back to a
' red FAIL. The Sound methods give blocking Console.Beep cues of different pitch and length for
' fail, pass, skip and finish.
Partial Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    Private Sub frmAD1216_Quality_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both lists are rebuilt on every Load. Clear_Click reads PassFailArray at positions 0
        ' through 48, so it must hold exactly these 49 controls in this order. Removing an entry
        ' makes that loop throw ArgumentOutOfRangeException when it reaches the last index.
        ADInputArray = New System.Collections.ArrayList
        PassFailArray = New System.Collections.ArrayList

        ' The Adds alternate between the two lists so that both grow in step and each pair lands
        ' at the same position. For example, the third pair puts PF2 and AD2 at index 2 of their
        ' lists. Reordering or skipping a line breaks that pairing for every later row.
        PassFailArray.Add(PF0)
        ADInputArray.Add(AD0)
        PassFailArray.Add(PF1)
        ADInputArray.Add(AD1)
        PassFailArray.Add(PF2)
        ADInputArray.Add(AD2)
        PassFailArray.Add(PF3)
        ADInputArray.Add(AD3)
        PassFailArray.Add(PF4)
        ADInputArray.Add(AD4)
        PassFailArray.Add(PF5)
        ADInputArray.Add(AD5)
        PassFailArray.Add(PF6)
        ADInputArray.Add(AD6)
        PassFailArray.Add(PF7)
        ADInputArray.Add(AD7)
        PassFailArray.Add(PF8)
        ADInputArray.Add(AD8)
        PassFailArray.Add(PF9)
        ADInputArray.Add(AD9)
        PassFailArray.Add(PF10)
        ADInputArray.Add(AD10)
        PassFailArray.Add(PF11)
        ADInputArray.Add(AD11)
        PassFailArray.Add(PF12)
        ADInputArray.Add(AD12)
        PassFailArray.Add(PF13)
        ADInputArray.Add(AD13)
        PassFailArray.Add(PF14)
        ADInputArray.Add(AD14)
        PassFailArray.Add(PF15)
        ADInputArray.Add(AD15)
        PassFailArray.Add(PF16)
        ADInputArray.Add(AD16)
        PassFailArray.Add(PF17)
        ADInputArray.Add(AD17)
        PassFailArray.Add(PF18)
        ADInputArray.Add(AD18)
        PassFailArray.Add(PF19)
        ADInputArray.Add(AD19)
        PassFailArray.Add(PF20)
        ADInputArray.Add(AD20)
        PassFailArray.Add(PF21)
        ADInputArray.Add(AD21)
        PassFailArray.Add(PF22)
        ADInputArray.Add(AD22)
        PassFailArray.Add(PF23)
        ADInputArray.Add(AD23)
        PassFailArray.Add(PF24)
        ADInputArray.Add(AD24)
        PassFailArray.Add(PF25)
        ADInputArray.Add(AD25)
        PassFailArray.Add(PF26)
        ADInputArray.Add(AD26)
        PassFailArray.Add(PF27)
        ADInputArray.Add(AD27)
        PassFailArray.Add(PF28)
        ADInputArray.Add(AD28)
        PassFailArray.Add(PF29)
        ADInputArray.Add(AD29)
        PassFailArray.Add(PF30)
        ADInputArray.Add(AD30)
        PassFailArray.Add(PF31)
        ADInputArray.Add(AD31)
        PassFailArray.Add(PF32)
        ADInputArray.Add(AD32)
        PassFailArray.Add(PF33)
        ADInputArray.Add(AD33)
        PassFailArray.Add(PF34)
        ADInputArray.Add(AD34)
        PassFailArray.Add(PF35)
        ADInputArray.Add(AD35)
        PassFailArray.Add(PF36)
        ADInputArray.Add(AD36)
        PassFailArray.Add(PF37)
        ADInputArray.Add(AD37)
        PassFailArray.Add(PF38)
        ADInputArray.Add(AD38)
        PassFailArray.Add(PF39)
        ADInputArray.Add(AD39)
        PassFailArray.Add(PF40)
        ADInputArray.Add(AD40)
        PassFailArray.Add(PF41)
        ADInputArray.Add(AD41)
        PassFailArray.Add(PF42)
        ADInputArray.Add(AD42)
        PassFailArray.Add(PF43)
        ADInputArray.Add(AD43)
        PassFailArray.Add(PF44)
        ADInputArray.Add(AD44)
        PassFailArray.Add(PF45)
        ADInputArray.Add(AD45)
        PassFailArray.Add(PF46)
        ADInputArray.Add(AD46)
        PassFailArray.Add(PF47)
        ADInputArray.Add(AD47)
        PassFailArray.Add(PF48)
        ADInputArray.Add(AD48)

        ' This runs only after both lists hold all 49 entries. Timer1 is enabled last, so the
        ' timer starts only once the lists and the meter setup are complete.
        Setup8BitMeters()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Device 0 shows rows 1 to 16, device 1 shows rows 17 to 32 and device 2 shows rows 33 to 48.
    ''' Each row is four controls: a Label, AD, ADT and PF. Any other Device value matches none of
    ''' the three Ifs and changes nothing, not even a flag. Row 0 (AD0, PF0) belongs to no block and
    ''' is never shown or hidden here.
    ''' </summary>
    Public Sub SetActive(ByVal Device As Integer)
        ' The three Ifs test distinct values, so at most one block runs per call even though they
        ' are not chained with ElseIf.
        If Device = 0 Then
            Active0 = True
            ' Label numbers do not follow row numbers. Rows 1 to 4 use Label1 to Label4, rows 5 to
            ' 8 use Label8 down to Label5, and rows 9 to 16 use Label16 down to Label9. When
            ' moving or adding a row, match controls by the pairing written here, not by their
            ' numbers.
            Label1.Visible = True
            AD1.Visible = True
            ADT1.Visible = True
            PF1.Visible = True
            Label2.Visible = True
            AD2.Visible = True
            ADT2.Visible = True
            PF2.Visible = True
            Label3.Visible = True
            AD3.Visible = True
            ADT3.Visible = True
            PF3.Visible = True
            Label4.Visible = True
            AD4.Visible = True
            ADT4.Visible = True
            PF4.Visible = True
            Label8.Visible = True
            AD5.Visible = True
            ADT5.Visible = True
            PF5.Visible = True
            Label7.Visible = True
            AD6.Visible = True
            ADT6.Visible = True
            PF6.Visible = True
            Label6.Visible = True
            AD7.Visible = True
            ADT7.Visible = True
            PF7.Visible = True
            Label5.Visible = True
            AD8.Visible = True
            ADT8.Visible = True
            PF8.Visible = True
            Label16.Visible = True
            AD9.Visible = True
            ADT9.Visible = True
            PF9.Visible = True
            Label15.Visible = True
            AD10.Visible = True
            ADT10.Visible = True
            PF10.Visible = True
            Label14.Visible = True
            AD11.Visible = True
            ADT11.Visible = True
            PF11.Visible = True
            Label13.Visible = True
            AD12.Visible = True
            ADT12.Visible = True
            PF12.Visible = True
            Label12.Visible = True
            AD13.Visible = True
            ADT13.Visible = True
            PF13.Visible = True
            Label11.Visible = True
            AD14.Visible = True
            ADT14.Visible = True
            PF14.Visible = True
            Label10.Visible = True
            AD15.Visible = True
            ADT15.Visible = True
            PF15.Visible = True
            Label9.Visible = True
            AD16.Visible = True
            ADT16.Visible = True
            PF16.Visible = True
        End If
        If Device = 1 Then
            Active1 = True
            ' In this block the labels run in reverse order: row 17 uses Label32 and row 32 uses
            ' Label17.
            Label32.Visible = True
            AD17.Visible = True
            ADT17.Visible = True
            PF17.Visible = True
            Label31.Visible = True
            AD18.Visible = True
            ADT18.Visible = True
            PF18.Visible = True
            Label30.Visible = True
            AD19.Visible = True
            ADT19.Visible = True
            PF19.Visible = True
            Label29.Visible = True
            AD20.Visible = True
            ADT20.Visible = True
            PF20.Visible = True
            Label28.Visible = True
            AD21.Visible = True
            ADT21.Visible = True
            PF21.Visible = True
            Label27.Visible = True
            AD22.Visible = True
            ADT22.Visible = True
            PF22.Visible = True
            Label26.Visible = True
            AD23.Visible = True
            ADT23.Visible = True
            PF23.Visible = True
            Label25.Visible = True
            AD24.Visible = True
            ADT24.Visible = True
            PF24.Visible = True
            Label24.Visible = True
            AD25.Visible = True
            ADT25.Visible = True
            PF25.Visible = True
            Label23.Visible = True
            AD26.Visible = True
            ADT26.Visible = True
            PF26.Visible = True
            Label22.Visible = True
            AD27.Visible = True
            ADT27.Visible = True
            PF27.Visible = True
            Label21.Visible = True
            AD28.Visible = True
            ADT28.Visible = True
            PF28.Visible = True
            Label20.Visible = True
            AD29.Visible = True
            ADT29.Visible = True
            PF29.Visible = True
            Label19.Visible = True
            AD30.Visible = True
            ADT30.Visible = True
            PF30.Visible = True
            Label18.Visible = True
            AD31.Visible = True
            ADT31.Visible = True
            PF31.Visible = True
            Label17.Visible = True
            AD32.Visible = True
            ADT32.Visible = True
            PF32.Visible = True
        End If
        If Device = 2 Then
            Active2 = True
            ' The labels run in reverse here as well: row 33 uses Label48 and row 48 uses Label33.
            Label48.Visible = True
            AD33.Visible = True
            ADT33.Visible = True
            PF33.Visible = True
            Label47.Visible = True
            AD34.Visible = True
            ADT34.Visible = True
            PF34.Visible = True
            Label46.Visible = True
            AD35.Visible = True
            ADT35.Visible = True
            PF35.Visible = True
            Label45.Visible = True
            AD36.Visible = True
            ADT36.Visible = True
            PF36.Visible = True
            Label44.Visible = True
            AD37.Visible = True
            ADT37.Visible = True
            PF37.Visible = True
            Label43.Visible = True
            AD38.Visible = True
            ADT38.Visible = True
            PF38.Visible = True
            Label42.Visible = True
            AD39.Visible = True
            ADT39.Visible = True
            PF39.Visible = True
            Label41.Visible = True
            AD40.Visible = True
            ADT40.Visible = True
            PF40.Visible = True
            Label40.Visible = True
            AD41.Visible = True
            ADT41.Visible = True
            PF41.Visible = True
            Label39.Visible = True
            AD42.Visible = True
            ADT42.Visible = True
            PF42.Visible = True
            Label38.Visible = True
            AD43.Visible = True
            ADT43.Visible = True
            PF43.Visible = True
            Label37.Visible = True
            AD44.Visible = True
            ADT44.Visible = True
            PF44.Visible = True
            Label36.Visible = True
            AD45.Visible = True
            ADT45.Visible = True
            PF45.Visible = True
            Label35.Visible = True
            AD46.Visible = True
            ADT46.Visible = True
            PF46.Visible = True
            Label34.Visible = True
            AD47.Visible = True
            ADT47.Visible = True
            PF47.Visible = True
            Label33.Visible = True
            AD48.Visible = True
            ADT48.Visible = True
            PF48.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' This mirrors SetActive control for control and only hides. PF texts and colours are left as
    ''' they are, so a block shown again later still has its old results unless Clear_Click reset
    ''' them. Any row added to SetActive has to be added here too, or hiding a device would leave
    ''' that row on screen.
    ''' </summary>
    Public Sub SetInactive(ByVal Device As Integer)
        If Device = 0 Then
            Active0 = False
            Label1.Visible = False
            AD1.Visible = False
            ADT1.Visible = False
            PF1.Visible = False
            Label2.Visible = False
            AD2.Visible = False
            ADT2.Visible = False
            PF2.Visible = False
            Label3.Visible = False
            AD3.Visible = False
            ADT3.Visible = False
            PF3.Visible = False
            Label4.Visible = False
            AD4.Visible = False
            ADT4.Visible = False
            PF4.Visible = False
            Label8.Visible = False
            AD5.Visible = False
            ADT5.Visible = False
            PF5.Visible = False
            Label7.Visible = False
            AD6.Visible = False
            ADT6.Visible = False
            PF6.Visible = False
            Label6.Visible = False
            AD7.Visible = False
            ADT7.Visible = False
            PF7.Visible = False
            Label5.Visible = False
            AD8.Visible = False
            ADT8.Visible = False
            PF8.Visible = False
            Label16.Visible = False
            AD9.Visible = False
            ADT9.Visible = False
            PF9.Visible = False
            Label15.Visible = False
            AD10.Visible = False
            ADT10.Visible = False
            PF10.Visible = False
            Label14.Visible = False
            AD11.Visible = False
            ADT11.Visible = False
            PF11.Visible = False
            Label13.Visible = False
            AD12.Visible = False
            ADT12.Visible = False
            PF12.Visible = False
            Label12.Visible = False
            AD13.Visible = False
            ADT13.Visible = False
            PF13.Visible = False
            Label11.Visible = False
            AD14.Visible = False
            ADT14.Visible = False
            PF14.Visible = False
            Label10.Visible = False
            AD15.Visible = False
            ADT15.Visible = False
            PF15.Visible = False
            Label9.Visible = False
            AD16.Visible = False
            ADT16.Visible = False
            PF16.Visible = False
        End If
        If Device = 1 Then
            Active1 = False
            Label32.Visible = False
            AD17.Visible = False
            ADT17.Visible = False
            PF17.Visible = False
            Label31.Visible = False
            AD18.Visible = False
            ADT18.Visible = False
            PF18.Visible = False
            Label30.Visible = False
            AD19.Visible = False
            ADT19.Visible = False
            PF19.Visible = False
            Label29.Visible = False
            AD20.Visible = False
            ADT20.Visible = False
            PF20.Visible = False
            Label28.Visible = False
            AD21.Visible = False
            ADT21.Visible = False
            PF21.Visible = False
            Label27.Visible = False
            AD22.Visible = False
            ADT22.Visible = False
            PF22.Visible = False
            Label26.Visible = False
            AD23.Visible = False
            ADT23.Visible = False
            PF23.Visible = False
            Label25.Visible = False
            AD24.Visible = False
            ADT24.Visible = False
            PF24.Visible = False
            Label24.Visible = False
            AD25.Visible = False
            ADT25.Visible = False
            PF25.Visible = False
            Label23.Visible = False
            AD26.Visible = False
            ADT26.Visible = False
            PF26.Visible = False
            Label22.Visible = False
            AD27.Visible = False
            ADT27.Visible = False
            PF27.Visible = False
            Label21.Visible = False
            AD28.Visible = False
            ADT28.Visible = False
            PF28.Visible = False
            Label20.Visible = False
            AD29.Visible = False
            ADT29.Visible = False
            PF29.Visible = False
            Label19.Visible = False
            AD30.Visible = False
            ADT30.Visible = False
            PF30.Visible = False
            Label18.Visible = False
            AD31.Visible = False
            ADT31.Visible = False
            PF31.Visible = False
            Label17.Visible = False
            AD32.Visible = False
            ADT32.Visible = False
            PF32.Visible = False
        End If
        If Device = 2 Then
            Active2 = False
            Label48.Visible = False
            AD33.Visible = False
            ADT33.Visible = False
            PF33.Visible = False
            Label47.Visible = False
            AD34.Visible = False
            ADT34.Visible = False
            PF34.Visible = False
            Label46.Visible = False
            AD35.Visible = False
            ADT35.Visible = False
            PF35.Visible = False
            Label45.Visible = False
            AD36.Visible = False
            ADT36.Visible = False
            PF36.Visible = False
            Label44.Visible = False
            AD37.Visible = False
            ADT37.Visible = False
            PF37.Visible = False
            Label43.Visible = False
            AD38.Visible = False
            ADT38.Visible = False
            PF38.Visible = False
            Label42.Visible = False
            AD39.Visible = False
            ADT39.Visible = False
            PF39.Visible = False
            Label41.Visible = False
            AD40.Visible = False
            ADT40.Visible = False
            PF40.Visible = False
            Label40.Visible = False
            AD41.Visible = False
            ADT41.Visible = False
            PF41.Visible = False
            Label39.Visible = False
            AD42.Visible = False
            ADT42.Visible = False
            PF42.Visible = False
            Label38.Visible = False
            AD43.Visible = False
            ADT43.Visible = False
            PF43.Visible = False
            Label37.Visible = False
            AD44.Visible = False
            ADT44.Visible = False
            PF44.Visible = False
            Label36.Visible = False
            AD45.Visible = False
            ADT45.Visible = False
            PF45.Visible = False
            Label35.Visible = False
            AD46.Visible = False
            ADT46.Visible = False
            PF46.Visible = False
            Label34.Visible = False
            AD47.Visible = False
            ADT47.Visible = False
            PF47.Visible = False
            Label33.Visible = False
            AD48.Visible = False
            ADT48.Visible = False
            PF48.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Console.Beep blocks the calling thread for the tone's duration, here 400 Hz for 100 ms. The
    ''' following Refresh forces an immediate, synchronous repaint of the form and its child
    ''' controls. Text changes made before this call therefore appear without waiting for the
    ''' message loop.
    ''' </summary>
    Public Sub SoundFAIL()
        Console.Beep(400, 100)
        Me.Refresh()
    End Sub
    ''' <summary>
    ''' The parameterless Console.Beep plays the default tone, 800 Hz for 200 ms. It sits between
    ''' the low, short fail tone and the high tones used for skip and finish.
    ''' </summary>
    Public Sub SoundPASS()
        Console.Beep()
    End Sub
    ''' <summary>
    ''' This uses the same 1600 Hz pitch as SoundSkip but lasts a full second instead of 100 ms.
    ''' Because the call blocks, the caller waits that long before continuing.
    ''' </summary>
    Public Sub SoundFinished()
        Console.Beep(1600, 1000)
    End Sub
    Public Sub SoundSkip()
        Console.Beep(1600, 100)
    End Sub

    ''' <summary>
    ''' Unchecking MD0 hides UP0 and DOWN0. Checking it again does nothing in this handler, so the
    ''' two labels stay hidden until other code sets them visible. MD1 and MD2 below follow the same
    ''' rule for their own UP and DOWN labels.
    ''' </summary>
    Private Sub MD0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MD0.CheckedChanged
        If MD0.Checked = False Then
            DOWN0.Visible = False
            UP0.Visible = False
        End If
    End Sub

    Private Sub MD1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MD1.CheckedChanged
        If MD1.Checked = False Then
            DOWN1.Visible = False
            UP1.Visible = False
        End If
    End Sub

    Private Sub MD2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MD2.CheckedChanged
        If MD2.Checked = False Then
            DOWN2.Visible = False
            UP2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The handler resets the form to its starting state: flags first, then visibility, then result
    ''' text. SetInactive clears Active0, Active1 and Active2 as well, so those flags need no
    ''' separate reset here.
    ''' </summary>
    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click

        Test85 = False
        Test86 = False
        DeviceUp0 = False
        DeviceUp1 = False
        DeviceUp2 = False
        DeviceDown0 = False
        DeviceDown1 = False
        DeviceDown2 = False

        ' Hiding all three blocks leaves only row 0 and the UP/DOWN labels on screen. After this,
        ' a device has to be passed to SetActive again before its rows reappear.
        SetInactive(0)
        SetInactive(1)
        SetInactive(2)

        ' The range 0 To 48 is inclusive, so 49 entries are reset, including PF0, which
        ' SetInactive never hides. The list items are typed Object, so .text and .forecolor are
        ' resolved by late binding at run time. A list entry without those members would throw
        ' when the loop reaches it.
        For i As Integer = 0 To 48
            PassFailArray(i).text = "FAIL"
            PassFailArray(i).forecolor = Color.Red
        Next

        ' The six UP and DOWN labels are reset to a red FAIL just like the rows. Their visibility
        ' is left alone, so any that an MD checkbox handler hid stay hidden.
        DOWN0.Text = "FAIL"
        DOWN0.ForeColor = Color.Red
        DOWN1.Text = "FAIL"
        DOWN1.ForeColor = Color.Red
        DOWN2.Text = "FAIL"
        DOWN2.ForeColor = Color.Red
        UP0.Text = "FAIL"
        UP0.ForeColor = Color.Red
        UP1.Text = "FAIL"
        UP1.ForeColor = Color.Red
        UP2.Text = "FAIL"
        UP2.ForeColor = Color.Red

    End Sub

End Class
