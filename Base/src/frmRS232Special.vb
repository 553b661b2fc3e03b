''' <summary>
''' Reads and writes a controller's baud setting through NCDComponent1, which must be assigned
''' before the form loads. On load, the form reads the stored code and selects the matching BAUD
''' entry. A user pick first probes the controller. Depending on the reply, it either writes the new
''' index or restores the stored entry and shows the jumper message.
''' </summary>
Public Class frmRS232Special
    Public NCDComponent1 As NCD.NCDComponent
    Private SettingSelection As Boolean

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BAUD.SelectedIndexChanged
        ' Selections made by this form's own code set the flag, so they return here without
        ' talking to the controller.
        If SettingSelection Then Exit Sub
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(33)
        Dim TEMP As Integer = NCDComponent1.ReadByte()
        Dim TEMP2 As Integer
        ' A reply of &H55 takes the read-back path; any other reply sends the new setting.
        If TEMP = &H55 Then
            NCDComponent1.Purge()
            NCDComponent1.WriteByte(254)
            NCDComponent1.WriteByte(168)
            TEMP2 = NCDComponent1.ReadByte()
            ' A read of -1 leaves the user's pick in place with no message.
            If TEMP2 <> -1 Then
                ' Selecting a different entry raises SelectedIndexChanged again; the flag keeps it
                ' from re-entering this handler.
                SettingSelection = True
                If TEMP2 = 1 Then BAUD.SelectedItem = "2400 Baud"
                If TEMP2 = 2 Then BAUD.SelectedItem = "4800 Baud"
                If TEMP2 = 3 Then BAUD.SelectedItem = "9600 Baud"
                If TEMP2 = 4 Then BAUD.SelectedItem = "19.2K Baud"
                If TEMP2 = 5 Then BAUD.SelectedItem = "38.4K Baud"
                If TEMP2 = 6 Then BAUD.SelectedItem = "57.6K Baud"
                If TEMP2 = 7 Then BAUD.SelectedItem = "115.2K Baud"
                SettingSelection = False
                MsgBox("Please Move the Program/Run Jumper on the controller to the Program (PGM) Position " & _
                       "and Try Again.")
                Exit Sub
            End If
        Else
            NCDComponent1.Purge()
            NCDComponent1.WriteByte(254)
            NCDComponent1.WriteByte(169)
            ' The zero-based index goes out one higher, so the first entry is sent as 1, matching
            ' the 1 to 7 codes read back below.
            NCDComponent1.WriteByte(CByte(BAUD.SelectedIndex + 1))
            TEMP2 = NCDComponent1.ReadByte()
            If TEMP2 = 0 Then TEMP2 = 3
            If TEMP2 - 1 = 254 Then Exit Sub
        End If
    End Sub

    Private Sub frmRS232Special_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NCDComponent1.Purge()
        NCDComponent1.WriteByte(254)
        NCDComponent1.WriteByte(168)
        Dim TEMP2 As Integer
        TEMP2 = NCDComponent1.ReadByte()
        ' Codes outside 1 to 7 match no entry, so the current selection stays.
        If TEMP2 <> -1 Then
            SettingSelection = True
            If TEMP2 = 1 Then BAUD.SelectedItem = "2400 Baud"
            If TEMP2 = 2 Then BAUD.SelectedItem = "4800 Baud"
            If TEMP2 = 3 Then BAUD.SelectedItem = "9600 Baud"
            If TEMP2 = 4 Then BAUD.SelectedItem = "19.2K Baud"
            If TEMP2 = 5 Then BAUD.SelectedItem = "38.4K Baud"
            If TEMP2 = 6 Then BAUD.SelectedItem = "57.6K Baud"
            If TEMP2 = 7 Then BAUD.SelectedItem = "115.2K Baud"
            SettingSelection = False
        End If
    End Sub
End Class
