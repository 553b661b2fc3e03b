' When any of the sixteen data-source drop-downs changes, this handler turns the chosen text into
' command bytes with ReactorV2.TextToCommand and saves them to the controller's extended EEPROM
' through StoreExtendedEEPROMonCPU. The sender's Tag gives a slot number, which picks both the
' LocalRemoteArray entry that decides local or remote and the 32-byte EEPROM block that is
' written. For a remote device the command is wrapped: bytes from index 2 move up two places, a
' node number and &HF are inserted, and the byte at index 1 grows by 2. Local reads are stored as
' returned. Nothing runs while LoadingForm is True.
Imports System.IO.File
Imports ConfigurationUtility.NCDLib
Imports ConfigurationUtility

Partial Public Class frmDataCollector_Remote
    Inherits System.Windows.Forms.Form

    '======================================================================
    '======================================================================

    Public Sub ChangeDataSource(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DS1.SelectedIndexChanged, DS2.SelectedIndexChanged, DS3.SelectedIndexChanged, DS4.SelectedIndexChanged, DS5.SelectedIndexChanged, DS6.SelectedIndexChanged, DS7.SelectedIndexChanged, DS8.SelectedIndexChanged, DS9.SelectedIndexChanged, DS10.SelectedIndexChanged, DS11.SelectedIndexChanged, DS12.SelectedIndexChanged, DS13.SelectedIndexChanged, DS14.SelectedIndexChanged, DS15.SelectedIndexChanged, DS16.SelectedIndexChanged

        ' While LoadingForm is True no bytes are built or written, so selection changes made
        ' during form loading leave the EEPROM untouched.
        If LoadingForm = True Then Exit Sub
        ' i comes from the sender's Tag and is used twice: it picks the LocalRemoteArray entry
        ' that is checked below, and it sets the EEPROM address as 297 + i * 32.
        Dim i As Integer
        Dim j As Integer

        'Sensor Data Source selection changed
        i = Int(sender.tag)
        j = sender.SelectedIndex

        'Save all Sensor Data Source Controls to CPU
        B = ReactorV2.TextToCommand(sender.Text)

        ' The shared array B is rebuilt here according to the slot's local or remote setting, and
        ' it must hold at least 11 elements for the indexes used below; any text that matches no
        ' case leaves B as TextToCommand returned it.
        Select Case LocalRemoteArray(i).text
            ' Local reads need no wrapping, so B is stored exactly as converted.
            Case "Read Local Sensor"


            ' Each remote case makes the same change and differs only in the node number written
            ' to B(3).
            Case "Remote Device 0" ' Remote: TIM Net 1.2
                ' Copying runs from the top index down so each byte is read before it is
                ' overwritten; copying upward would repeat B(2) into every slot. Worked example:
                ' {b0, b1, b2, ..., b8} becomes {b0, b1 + 2, &HF, node, b2, ..., b8}, and the old
                ' B(9) and B(10) are lost.
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                ' The node number put here is the same as the device number in the Case text.
                B(3) = 0        'node#0
                B(2) = &HF      'type 4 cmd
                ' This adds 2 to match the two inserted bytes, so 3 becomes 5; a value above 253
                ' makes CByte throw an OverflowException, and then the store below never runs.
                B(1) = CByte(B(1) + 2)
                ' B(0) keeps its value in every remote case.
                B(0) = B(0)

            Case "Remote Device 1" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 1        'node#1
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 2" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 2        'node#2
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 3" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 3        'node#3
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 4" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 4        'node#4
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 5" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 5        'node#5
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 6" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 6        'node#6
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 7" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 7        'node#7
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 8" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 8        'node#8
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 9" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 9        'node#9
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 10" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 10        'node#10
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 11" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 11        'node#11
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 12" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 12        'node#12
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 13" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 13        'node#13
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            Case "Remote Device 14" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 14        'node#14
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)

            ' This is the last remote case, so only devices 0 to 15 are handled.
            Case "Remote Device 15" ' Remote: TIM Net 1.2
                B(10) = B(8)
                B(9) = B(7)
                B(8) = B(6)
                B(7) = B(5)
                B(6) = B(4)
                B(5) = B(3)
                B(4) = B(2)
                B(3) = 15    'node#15
                B(2) = &HF      'type 4 cmd
                B(1) = CByte(B(1) + 2)
                B(0) = B(0)
        End Select

        ' This always writes 11 bytes from B(0) to B(10) into the slot's block. Worked example:
        ' for Tag 3 the address is 297 + 3 * 32 = 393, and the next slot starts at 425.
        StoreExtendedEEPROMonCPU(NCDComponent1, 297 + i * 32, B(0), B(1), B(2), B(3), B(4), B(5), B(6), B(7), B(8), B(9), B(10))

    End Sub

End Class
