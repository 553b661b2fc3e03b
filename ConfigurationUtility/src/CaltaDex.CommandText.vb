Imports System
Imports System.Windows.Forms
Imports NCD

Partial Public Class NCDLib

    Partial Public Class ReactorV2

        ''' <summary>
        ''' Maps one stored ten-byte data-source command to a display string by exact match against
        ''' a fixed table. Every byte takes part in the match, so two commands that differ only in a
        ''' trailing byte are different entries. In every row B1 equals the count of command bytes
        ''' that follow it. For example, 2, 254, 150 has B1 = 2 and two bytes after it, and 4, 254,
        ''' 175, 0, 2 has B1 = 4 and four bytes after it. Keep that pattern when adding rows. B6 to
        ''' B10 are zero in every row, so any command with a nonzero byte there falls through to the
        ''' final Else. The method is Shared and reads no other state, so the same ten bytes always
        ''' give the same text.
        ''' </summary>
        Public Shared Function CommandToText(ByVal B1 As Byte, ByVal B2 As Byte, ByVal B3 As Byte, ByVal B4 As Byte, ByVal B5 As Byte, ByVal B6 As Byte, ByVal B7 As Byte, ByVal B8 As Byte, ByVal B9 As Byte, ByVal B10 As Byte)

            ' The all-zero command returns the same text as the unrecognised case in the final
            ' Else. The returned string alone therefore cannot tell an empty slot from an unknown
            ' command. Each row is an exact ten-byte match and no two rows in the table share the
            ' same bytes. Branch order changes only how many comparisons run, not which text comes
            ' back. A row added later with the same bytes as an existing one would never be
            ' reached.
            If (B1 = 0 And B2 = 0 And B3 = 0 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' TextToCommand returns this same all-zero command when it finds no match. An
                ' unknown display text therefore round-trips back to this branch and not to the
                ' final Else, though the text is the same either way.
                Return "No Data Source Defined"

                'Wireless
            ElseIf (B1 = 4 And B2 = 77 And B3 = 77 And B4 = 77 And B5 = 77 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' TextToCommand builds this from its five-element wireless row. The count is 5 - 2
                ' + 1 = 4 for port 1, and the four 77 bytes land in B2 to B5. Its port-2 form, a
                ' count of 5 with a 2 in B6, has no row, so there is only one wireless text.
                Return "Spontaneous Wireless Sensor Receiver"

                'ALL AD8's

                'AD8 DAT 1
            ElseIf (B1 = 2 And B2 = 254 And B3 = 150 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' In the port-1 8-bit group only B3 changes, from 150 to 157, so input n sits at
                ' B3 = 149 + n. Here 150 gives input 1. TextToCommand produces these rows from {0,
                ' 254, 150 + i} with i from 0 to 7.
                Return "AD8 Port 1 Input 1 (8-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 151 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B3 = 151 is input 2. B4 and the bytes after it stay zero for every port-1 input,
                ' so a nonzero B4 with a count of 2 falls through.
                Return "AD8 Port 1 Input 2 (8-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 152 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 3 (8-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 153 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B3 = 153 gives input 4, following the same B3 = 149 + n rule as the rest of this
                ' group.
                Return "AD8 Port 1 Input 4 (8-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 154 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 5 (8-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 155 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 6 (8-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 156 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 7 (8-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 157 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B3 = 157 ends the 8-bit range. The next value, 158, opens the 10-bit group
                ' below, so resolution is decided by B3 alone and not by the count.
                Return "AD8 Port 1 Input 8 (8-Bit)"

                'AD8 DAT 2
            ElseIf (B1 = 3 And B2 = 254 And B3 = 150 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Port 2 keeps the port-1 B2 and B3 but raises the count to 3 and adds a 2 in B4
                ' after the command. Thus 3, 254, 150, 2 gives port 2 input 1. TextToCommand's
                ' port-2 pass builds exactly this from the same row by adding one to the count and
                ' writing the 2 at B(4).
                Return "AD8 Port 2 Input 1 (8-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 151 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 2 (8-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 152 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 3 (8-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 153 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' For 3, 254, 153, 2, port 2 input 4, B3 = 153 reads the same as on port 1, and
                ' only B1 and B4 mark the port.
                Return "AD8 Port 2 Input 4 (8-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 154 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 5 (8-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 155 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 6 (8-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 156 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 7 (8-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 157 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' For 3, 254, 157, 2, port 2 input 8, a count of 3 with B4 left at 0 matches no
                ' row and would reach the fallback.
                Return "AD8 Port 2 Input 8 (8-Bit)"

                'AD8 DAT 10
            ElseIf (B1 = 2 And B2 = 254 And B3 = 158 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' The 10-bit group runs B3 from 158 to 165, so input n sits at B3 = 157 + n; here
                ' 158 is input 1. TextToCommand builds these from {1, 254, 158 + i}, which pairs
                ' them with method 1.
                Return "AD8 Port 1 Input 1 (10-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 159 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 2 (10-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 160 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 3 (10-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 161 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' For 2, 254, 161, input 4 on the 10-bit scale, 161 = 157 + 4 under the same
                ' offset as the rest of this group.
                Return "AD8 Port 1 Input 4 (10-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 162 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 5 (10-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 163 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 6 (10-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 164 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 1 Input 7 (10-Bit)"
            ElseIf (B1 = 2 And B2 = 254 And B3 = 165 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B3 = 165 is the last 10-bit input. Any count-2 command with B2 = 254 and B3
                ' above 165 has no row in this part of the table.
                Return "AD8 Port 1 Input 8 (10-Bit)"

                'AD8 DAT 20
            ElseIf (B1 = 3 And B2 = 254 And B3 = 158 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' The port-2 10-bit form is 3, 254, 158, 2. As with the 8-bit rows, the port shows
                ' only in the count and the trailing 2 at B4.
                Return "AD8 Port 2 Input 1 (10-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 159 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 2 (10-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 160 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 3 (10-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 161 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' For 3, 254, 161, 2, port 2 input 4, B3 again follows 157 + n.
                Return "AD8 Port 2 Input 4 (10-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 162 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 5 (10-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 163 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 6 (10-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 164 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD8 Port 2 Input 7 (10-Bit)"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 165 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 3, 254, 165, 2 gives port 2 input 8, the last AD8 row of either resolution.
                Return "AD8 Port 2 Input 8 (10-Bit)"

                'SONAR
            ElseIf (B1 = 2 And B2 = 188 And B3 = 101 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' The sonar rows keep a count of 2 and no trailing byte for both ports named in
                ' the text. Port and channel are packed into B3 from 101 to 108. Here 2, 188, 101
                ' is port 1 channel 1. TextToCommand's port-2 candidates for sonar, 3, 188, 101 +
                ' i, 2, match nothing and are skipped.
                Return "Sonar Port 1 Channel 1"
            ElseIf (B1 = 2 And B2 = 188 And B3 = 102 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Sonar Port 1 Channel 2"
            ElseIf (B1 = 2 And B2 = 188 And B3 = 103 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Sonar Port 1 Channel 3"
            ElseIf (B1 = 2 And B2 = 188 And B3 = 104 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B3 = 104 is the fourth and last port-1 channel. Channel n on port 1 sits at B3 =
                ' 100 + n.
                Return "Sonar Port 1 Channel 4"
            ElseIf (B1 = 2 And B2 = 188 And B3 = 105 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' "Port 2" here comes from B3 = 105 alone, with the same count of 2 as port 1.
                ' Port 2 channel n sits at B3 = 104 + n, unlike the count-and-trailing-byte scheme
                ' used for the AD8 ports.
                Return "Sonar Port 2 Channel 1"
            ElseIf (B1 = 2 And B2 = 188 And B3 = 106 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Sonar Port 2 Channel 2"
            ElseIf (B1 = 2 And B2 = 188 And B3 = 107 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Sonar Port 2 Channel 3"
            ElseIf (B1 = 2 And B2 = 188 And B3 = 108 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 2, 188, 108 is the last sonar row. The sonar group therefore covers eight B3
                ' values under one count.
                Return "Sonar Port 2 Channel 4"

                'SCAN-UXP CONTACT CLOSURE INPUT
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Contact-closure banks use a zero-based index in B4, shown one-based in the text,
                ' so B4 = 0 is bank 1. TextToCommand builds these from head 175, which it pairs
                ' with method 6.
                Return "SCAN UXP Port 1 Contact Closure Input Bank 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 1 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B4 = 1 gives bank 2, since the text is always the index plus one.
                Return "SCAN UXP Port 1 Contact Closure Input Bank 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 3"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 3 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 4"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 4 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 5"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 5 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 6"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 6 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 7"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 7 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 8"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 8 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 9"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 9 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B4 = 9 gives bank 10. The index is a plain byte value, so two-digit bank numbers
                ' need no change to the layout.
                Return "SCAN UXP Port 1 Contact Closure Input Bank 10"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 10 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 11"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 11 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 12"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 12 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 13"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 13 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 14"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 14 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 1 Contact Closure Input Bank 15"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 175 And B4 = 15 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B4 = 15 is the last bank index listed for port 1, giving 16 banks per port.
                Return "SCAN UXP Port 1 Contact Closure Input Bank 16"

            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 0 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' On port 2 the bank index keeps its place in B4, so the trailing 2 moves to B5
                ' and the count becomes 4. For 4, 254, 175, 0, 2, TextToCommand's port-2 pass
                ' writes that 2 at B(Row.Length + 1) = B(5) for the four-element row.
                Return "SCAN UXP Port 2 Contact Closure Input Bank 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 1 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 2 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 3"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 3 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 4"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 4 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 5"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 5 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 6"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 6 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 7"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 7 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 4, 254, 175, 7, 2 gives port 2 bank 8, index 7 plus one.
                Return "SCAN UXP Port 2 Contact Closure Input Bank 8"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 8 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 9"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 9 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 10"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 10 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 11"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 11 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 12"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 12 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 13"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 13 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "SCAN UXP Port 2 Contact Closure Input Bank 14"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 14 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B4 = 14 gives bank 15. Only the final index, 15, comes after this row.
                Return "SCAN UXP Port 2 Contact Closure Input Bank 15"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 175 And B4 = 15 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Port 2 also ends at bank index 15, so both ports list the same 16 banks.
                Return "SCAN UXP Port 2 Contact Closure Input Bank 16"
                'SCAN-UXP RELAY BANK
            ElseIf (B1 = 4 And B2 = 254 And B3 = 124 And B4 = 1 And B5 = 1 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Relay banks number B4 from 1, unlike the zero-based contact-closure banks, and
                ' every relay row carries a fixed 1 in B5 with a count of 4. So 4, 254, 124, 1, 1
                ' is bank 1. TextToCommand uses i + 1 for these rows to match. Its port-2 relay
                ' candidates, a count of 5 with a 2 in B6, have no row.
                Return "Current State of Relay Bank 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 124 And B4 = 2 And B5 = 1 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Current State of Relay Bank 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 124 And B4 = 3 And B5 = 1 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 4, 254, 124, 3, 1 gives bank 3. The bank number reads straight from B4 with no
                ' offset.
                Return "Current State of Relay Bank 3"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 124 And B4 = 4 And B5 = 1 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Bank 4 is the last relay bank listed; B4 = 5 or above with B3 = 124 returns the
                ' fallback text.
                Return "Current State of Relay Bank 4"
                'CAT222-3
            ElseIf (B1 = 2 And B2 = 222 And B3 = 1 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Current channels sit one-based in B3 after B2 = 222, for example 2, 222, 1 for
                ' channel 1, and only a count-2, port-1 form exists. TextToCommand keeps only the
                ' first 39 characters of these texts. Rewording the part before the channel number
                ' would shift that cut and break the match.
                Return "Current Monitoring RAW Value Channel 1 ACS712ELCTR-05B 185mv per Amp"
            ElseIf (B1 = 2 And B2 = 222 And B3 = 2 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Current Monitoring RAW Value Channel 2 ACS712ELCTR-05B 185mv per Amp"
            ElseIf (B1 = 2 And B2 = 222 And B3 = 3 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Current Monitoring RAW Value Channel 3 ACS712ELCTR-05B 185mv per Amp"
            ElseIf (B1 = 2 And B2 = 222 And B3 = 4 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 2, 222, 4 gives channel 4. The sensor suffix is the same on every channel, so
                ' only the channel digit tells these texts apart.
                Return "Current Monitoring RAW Value Channel 4 ACS712ELCTR-05B 185mv per Amp"
            ElseIf (B1 = 2 And B2 = 222 And B3 = 5 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Current Monitoring RAW Value Channel 5 ACS712ELCTR-05B 185mv per Amp"
            ElseIf (B1 = 2 And B2 = 222 And B3 = 6 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Current Monitoring RAW Value Channel 6 ACS712ELCTR-05B 185mv per Amp"
            ElseIf (B1 = 2 And B2 = 222 And B3 = 7 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "Current Monitoring RAW Value Channel 7 ACS712ELCTR-05B 185mv per Amp"
            ElseIf (B1 = 2 And B2 = 222 And B3 = 8 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Channel 8 is the last current channel; B3 = 9 with B2 = 222 has no row.
                Return "Current Monitoring RAW Value Channel 8 ACS712ELCTR-05B 185mv per Amp"

                'AD1216 PORT 1
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' The AD1216 8-bit rows for port 1 use a count of 3 and a zero-based channel index
                ' in B4, so channel n sits at B4 = n - 1. The device is chosen by B3: 195 for
                ' device 0, 203 for device 1 and 208 for device 2. Here 3, 254, 195, 0 is channel
                ' 1 of device 0.
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 1 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 3 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 4 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 5 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 6 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 7 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 3, 254, 195, 7 gives channel 8, index 7 plus one.
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 8 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 9 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 10 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 11 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 12 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 13 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 14 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 195 And B4 = 15 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' B4 = 15 gives channel 16, the last of sixteen per device. This matches
                ' TextToCommand's loop bound of 15.
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 0"

            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Device 1 switches B3 to 203 and keeps the same channel indexing. The device B3
                ' values are not evenly spaced (195, 203, 208), so a device number cannot be
                ' worked out from B3 by a fixed offset.
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 1 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 3 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 4 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 5 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 6 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 7 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 8 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 3, 254, 203, 8 gives channel 9 of device 1.
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 9 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 10 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 11 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 12 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 13 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 14 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 203 And B4 = 15 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 1"

            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Device 2 uses B3 = 208. It is the last 8-bit head in TextToCommand's Heads array
                ' and is paired with method 0.
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 1 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 3 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 4 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 5 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 6 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 7 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 8 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 3, 254, 208, 8 gives device 2 channel 9.
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 9 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 10 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 11 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 12 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 13 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 14 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 208 And B4 = 15 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 2"

                'AD1216 PORT 2 8-Bit
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 0 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' The port-2 8-bit rows raise the count to 4 and put the trailing 2 in B5, behind
                ' the channel index in B4. So 4, 254, 195, 0, 2 is port 2 channel 1 of device 0.
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 1 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 2 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 3 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 4 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 5 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 6 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 7 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 8 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 4, 254, 195, 8, 2 gives port 2 channel 9 of device 0.
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 9 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 10 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 11 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 12 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 13 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 14 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 195 And B4 = 15 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 0"

            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 0 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Port 2 device 1 pairs B3 = 203 with the count of 4 and B5 = 2, as in 4, 254,
                ' 203, 0, 2.
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 1 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 2 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 3 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 4 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 5 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 6 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 7 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 8 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 4, 254, 203, 8, 2 gives port 2 device 1 channel 9.
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 9 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 10 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 11 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 12 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 13 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 14 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 203 And B4 = 15 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 1"

            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 0 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Port 2 device 2 uses B3 = 208 with a count of 4 and B5 = 2.
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 1 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 2 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 3 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 4 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 5 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 6 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 7 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 8 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 9 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 10 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 11 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 12 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 13 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 14 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 208 And B4 = 15 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 4, 254, 208, 15, 2 closes the 8-bit AD1216 rows. That makes 96 of them: 2 ports
                ' × 3 devices × 16 channels.
                Return "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 2"

                '12 BIT AD12 PORT 1'
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' The 12-bit rows use the same count, channel index and port scheme as the 8-bit
                ' ones. Only B3 differs: 199, 207 and 209 for devices 0, 1 and 2. TextToCommand
                ' pairs these heads with method 1, not 0. So 3, 254, 199, 0 is 12-bit channel 1 of
                ' device 0, while 3, 254, 195, 0 is 8-bit.
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 1 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 3 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 4 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 5 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 6 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 7 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 8 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 3, 254, 199, 8 gives 12-bit channel 9 of device 0.
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 9 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 10 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 11 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 12 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 13 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 14 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 0"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 199 And B4 = 15 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 0"

            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Device 1 in 12-bit uses B3 = 207, one below the 8-bit device-2 value of 208.
                ' Neighbouring B3 values here do not follow resolution or device order.
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 1 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 3 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 4 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 5 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 6 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 7 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 8 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 9 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 10 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 11 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 12 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 13 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 14 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 1"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 207 And B4 = 15 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 1"

            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' Device 2 in 12-bit uses B3 = 209, the highest head in TextToCommand's Heads
                ' array.
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 1 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 3 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 4 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 5 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 6 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 7 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 8 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 9 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 10 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 11 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 12 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 13 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 14 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 2"
            ElseIf (B1 = 3 And B2 = 254 And B3 = 209 And B4 = 15 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 2"

                '12 BIT AD12 PORT 2’
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 0 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' The port-2 12-bit form is 4, 254, 199, 0, 2: the count is 4 and the trailing 2
                ' sits in B5, the same shape as the 8-bit port-2 rows.
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 1 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 2 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 3 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 4 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 5 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 6 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 7 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 8 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 9 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 10 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 11 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 12 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 13 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 14 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 0"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 199 And B4 = 15 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 0"

            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 0 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 4, 254, 207, 0, 2 gives port 2 12-bit channel 1 of device 1.
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 1 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 2 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 3 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 4 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 5 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 6 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 7 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 8 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 9 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 10 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 11 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 12 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 13 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 14 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 1"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 207 And B4 = 15 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 1"

            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 0 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 4, 254, 209, 0, 2 starts the last group of sixteen rows, for 12-bit port 2
                ' device 2.
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 1 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 2 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 3 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 4 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 5 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 6 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 7 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 8 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 9 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 10 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 11 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 12 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 13 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 14 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 2"
            ElseIf (B1 = 4 And B2 = 254 And B3 = 209 And B4 = 15 And B5 = 2 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' 4, 254, 209, 15, 2 is the final AD1216 row, which makes 96 12-bit rows to match
                ' the 96 8-bit ones.
                Return "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 2"

                'AD8 UXP Keyfob'
            ElseIf (B1 = 2 And B2 = 236 And B3 = 1 And B4 = 0 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' The keyfob rows use B2 = 236 with B3 = 1. The port-1 form is 2, 236, 1 and the
                ' port-2 form below adds one to the count and puts a 2 in B4. TextToCommand
                ' reaches both from its single row {6, 236, 1}.
                Return "AD8/UXP Port 1 8-Bit Digital Input (KeyFob)"
            ElseIf (B1 = 3 And B2 = 236 And B3 = 1 And B4 = 2 And B5 = 0 And B6 = 0 And B7 = 0 And B8 = 0 And B9 = 0 And B10 = 0) Then
                ' This is the last listed row, so any command not matched by now reaches the Else
                ' below.
                Return "AD8/UXP Port 2 8-Bit Digital Input (KeyFob)"


            Else
                ' Every byte pattern not listed above lands here. That includes a known command
                ' with a stray nonzero byte in B6 to B10, or one whose B1 does not count its
                ' bytes. It returns the same text as the all-zero case at the top.
                Return "No Data Source Defined"


            End If

        End Function

        ''' <summary>
        ''' The inverse of CommandToText. Elements 1 to 10 are the ten command bytes that
        ''' CommandToText turns back into Text; element 0 is the interpretation method the source is
        ''' evaluated with (an index into the setup forms' method list: 0 8-bit analog, 1 16-bit
        ''' analog, 6 8-bit digital, 9 sonar, 14 byte 1 of a wireless result). A text that no row
        ''' gives returns all zeros, no data source. A current monitoring text ends in the sensor type
        ''' the controller reports, which the command does not carry, so it is matched up to its
        ''' channel number.
        ''' </summary>
        Public Shared Function TextToCommand(ByVal Text As String) As Byte()
            ' Builds every known command in compact form and then searches it, rather than keeping
            ' a second text table. Each row holds the method byte followed by the command bytes
            ' that come after the count. The count and any port-2 trailing byte are added later,
            ' so one row stands for both ports. Example: {0, 254, 150} becomes 2, 254, 150 for
            ' port 1 and 3, 254, 150, 2 for port 2. Rows hold 150 entries in all: 2 fixed ones,
            ' 112 from the 16 × 7 inner loop, 32 from the i < 8 line and 4 from the i < 4 line.
            Dim Rows As New List(Of Byte()) ' method, then the command bytes after the count
            ' Heads and Methods are read pairwise by the same index h, so they must stay the same
            ' length and in the same order. 175 pairs with 6, the heads 195, 203 and 208 pair with
            ' 0, and 199, 207 and 209 pair with 1. Each head is the third command byte of a group
            ' of sixteen rows in CommandToText whose fourth byte runs 0 to 15. Adding a head here
            ' without matching rows in CommandToText only adds candidates that fall through to the
            ' fallback text and get skipped.
            Dim Heads() As Byte = {175, 195, 199, 203, 207, 208, 209}, Methods() As Byte = {6, 0, 1, 0, 1, 0, 1}
            ' The wireless row has four command bytes, so the port-1 pass gives 4, 77, 77, 77, 77,
            ' which CommandToText knows. The port-2 pass gives a count of 5 with a 2 in B(6). No
            ' row has that pattern, so it returns the fallback and is passed over.
            Rows.Add(New Byte() {14, 77, 77, 77, 77})
            ' With two command bytes, port 1 yields 2, 236, 1 and port 2 yields 3, 236, 1, 2. Both
            ' of these are rows in CommandToText, so this one entry covers both keyfob texts.
            Rows.Add(New Byte() {6, 236, 1})
            ' i serves three ranges at once: the full 0 to 15 for the sixteen-entry groups, 0 to 7
            ' for the eight-entry groups and 0 to 3 for the relay banks. This only works while no
            ' group has more than sixteen entries.
            For i As Integer = 0 To 15
                ' For each index i, all seven heads are added before the next i. The list is
                ' therefore interleaved by index rather than grouped by head. That order only
                ' affects how soon a match is found, since the texts in CommandToText are all
                ' different.
                For h As Integer = 0 To 6
                    ' The fourth element is the zero-based index i, matching the zero-based fourth
                    ' byte in CommandToText. For example, h = 1 and i = 15 give {0, 254, 195, 15}.
                    ' Port 1 turns that into 3, 254, 195, 15, the row for channel 16 of device 0.
                    Rows.Add(New Byte() {Methods(h), 254, Heads(h), i})
                Next
                ' Four eight-entry groups come from one line. The AD8 8-bit rows run 150 to 157
                ' and the 10-bit rows 158 to 165, both read from i. Sonar runs 101 to 108. Current
                ' monitoring uses i + 1 because its channel byte in CommandToText is one-based, 1
                ' to 8. Only the two AD8 groups have port-2 rows in CommandToText. The port-2
                ' candidates for sonar and current monitoring fall through and are skipped.
                If i < 8 Then Rows.AddRange({New Byte() {0, 254, 150 + i}, New Byte() {1, 254, 158 + i}, New Byte() {9, 188, 101 + i}, New Byte() {1, 222, i + 1}})
                ' Relay rows use i + 1 because the relay bank byte in CommandToText starts at 1,
                ' not 0. They also carry a fixed fifth byte of 1, so port 1 gives a count of 4,
                ' for example 4, 254, 124, 3, 1 for bank 3. Their port-2 candidates have a count
                ' of 5 and no matching row.
                If i < 4 Then Rows.Add(New Byte() {6, 254, 124, i + 1, 1})
            Next
            ' This is a linear search over 300 candidates, two per row. Each candidate costs one
            ' pass down the If chain in CommandToText. A text that matches nothing therefore makes
            ' all 300 calls before reaching the zero result at the end.
            For Each Row As Byte() In Rows
                ' Port 1 is tried before port 2. That order only matters for speed, because no
                ' text appears for both forms of the same row.
                For Port As Integer = 1 To 2
                    ' Port 2 rows add a 2 after the command.
                    Dim B(10) As Byte
                    ' The copy skips the method byte at Row(0) and starts writing at B(2). This
                    ' leaves B(0) for the method and B(1) for the count. A row of length n + 1
                    ' fills B(2) through B(n + 1), and the longest row, of length 5, reaches B(5).
                    Array.Copy(Row, 1, B, 2, Row.Length - 1)
                    ' The row has Row.Length - 1 command bytes. The count is that number for port
                    ' 1 and one more for port 2, which makes room for the trailing 2. A
                    ' three-element row gives 3 - 2 + 1 = 2 for port 1 and 3 for port 2, the same
                    ' count CommandToText expects in B1.
                    B(1) = Row.Length - 2 + Port
                    ' Index Row.Length + 1 is the slot just after the last copied byte. For a
                    ' three-element row that is B(4); for a four-element row it is B(5). The
                    ' highest index reached is B(6) for the five-element rows, well inside the
                    ' 11-element array.
                    If Port = 2 Then B(Row.Length + 1) = 2
                    ' B(0) is not passed, so the method byte never affects which text the
                    ' candidate maps to. The method is attached only after a match.
                    Dim T As String = CommandToText(B(1), B(2), B(3), B(4), B(5), B(6), B(7), B(8), B(9), B(10))
                    ' The fallback check comes first, so a candidate with no row can never match,
                    ' even when the caller passes the fallback text itself. Exact equality is
                    ' tried before the prefix test. The prefix test only calls Substring after
                    ' StartsWith has confirmed a current monitoring text. Every such text is far
                    ' longer than 39 characters, so the cut cannot run past the end. The
                    ' 39-character cut ends just after the channel digit and its space, as in
                    ' "Current Monitoring RAW Value Channel 1 ". That holds only while channel
                    ' numbers stay single digits.
                    If T <> "No Data Source Defined" AndAlso (T = Text OrElse (T.StartsWith("Current Monitoring") AndAlso Text.StartsWith(T.Substring(0, 39)))) Then
                        ' The method byte is written only on a hit. The returned array is exactly
                        ' the candidate that produced Text, plus its method. Passing B(1) to B(10)
                        ' back into CommandToText therefore gives the matched table text again.
                        B(0) = Row(0)
                        ' Each pass of the inner loop declares B afresh, so the returned array
                        ' holds no bytes left over from an earlier candidate. For example, port 2
                        ' writes a trailing 2 that the next port-1 candidate must not inherit.
                        Return B
                    End If
                Next
            Next
            ' The returned array has 11 zero elements: method 0 and an all-zero command.
            ' CommandToText maps that command to the same fallback text, so an unknown text
            ' survives a round trip as "No Data Source Defined". The method byte of 0 cannot be
            ' told apart from a real method 0 without looking at the command bytes.
            Return New Byte(10) {}
        End Function

    End Class

End Class
