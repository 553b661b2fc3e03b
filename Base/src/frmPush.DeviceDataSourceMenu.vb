' Builds the list of selectable data-source labels for one of the sixteen DS1–DS16 controls on
' this Windows Forms form. Bit flags packed into the A, B and C arguments decide which hardware
' groups are offered. PopulateEachDropMenu first collects the labels in a local array in a fixed
' group order, starting with a "No Data Source Defined" placeholder, then appends them all to the
' control chosen by Menu. The current-monitoring group also reads outside state: it calls
' GetEE(238) for a label suffix and reads frmBASE.CMR_Channels for its channel count. A group is
' added only when its flag is set, so every label's position depends on which earlier groups are
' present. An item index therefore only means something when read against the same flag values.
Partial Class frmPush
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Menu picks the target control (0 → DS1 … 15 → DS16). A, B and C are flag words whose single
    ''' bits switch label groups on; D and E are used only in the all-255 test at the top. Nothing
    ''' is returned, and the only effect is the items added to one control. Items are appended and
    ''' never removed, so a caller that fills the same control again must empty it first or every
    ''' label appears twice.
    ''' </summary>
    Public Sub PopulateEachDropMenu(ByVal Menu As Int32, ByVal A As Int32, ByVal B As Int32, ByVal C As Int32, ByVal D As Int32, ByVal E As Int32)

        ' Fill List with Base Defaults
        If A = 255 And B = 255 And C = 255 And D = 255 And E = 255 Then Exit Sub
        ' Reaching here means at least one argument differs from 255; when all five are 255 the
        ' method has already returned and the control gets no items, not even the placeholder.
        ' Sensor(1000) holds indices 0 through 1000. The largest list the flags can produce is 263
        ' labels: the placeholder, 16+16 AD8, 8+8 contact banks, up to 8 current channels, 2
        ' digital inputs, up to 8 sonar, 4 relay banks and 96+96 AD1216. So Index never goes past
        ' 262.
        Dim Sensor(1000) As String
        ' Index always points at the last filled slot, not the next free one. Each group
        ' increments before writing, which is why the final loop runs 0 To Index inclusive.
        Dim Index As Int32 = 0
        ' Slot 0 is filled unconditionally, so every populated control gets this placeholder first
        ' and real sources start at position 1. With no flag bits set, the control receives only
        ' this one entry.
        Sensor(Index) = "No Data Source Defined"
        ' Sonar and Sonar2 are set from C further down, and at most one of them ends up True. They
        ' choose between a four-entry and an eight-entry sonar block.
        Dim Sonar As Boolean = False
        Dim Sonar2 As Boolean = False

        ' Bit &H2 of A adds the 16 port 1 entries: inputs 1–8 at 8-bit, then the same inputs at
        ' 10-bit. Input n at 10-bit therefore sits 8 positions after input n at 8-bit; with only
        ' this bit set, "AD8 Port 1 Input 1 (10-Bit)" lands at position 9.
        If (A And &H2) = &H2 Then
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 1 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 2 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 3 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 4 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 5 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 6 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 7 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 8 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 1 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 2 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 3 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 4 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 5 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 6 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 7 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 1 Input 8 (10-Bit)"
        End If
        ' Bit &H2 of C mirrors the port 1 block for port 2, using the same bit value but tested in
        ' C instead of A. Its entries follow port 1's, so with both bits set port 2 input 1
        ' (8-bit) is at position 17; with only C's bit set it moves to position 1.
        If (C And &H2) = &H2 Then
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 1 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 2 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 3 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 4 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 5 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 6 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 7 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 8 (8-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 1 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 2 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 3 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 4 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 5 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 6 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 7 (10-Bit)"
            Index = Index + 1
            Sensor(Index) = "AD8 Port 2 Input 8 (10-Bit)"
        End If
        ' Bit &H4 of A adds eight contact-closure banks for port 1, always after both AD8 blocks.
        ' With A = &H6 and C = 0, bank 1 is at position 17; if C also carries &H2, it shifts to
        ' 33.
        If (A And &H4) = &H4 Then
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 1 Contact Closure Input Bank 1"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 1 Contact Closure Input Bank 2"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 1 Contact Closure Input Bank 3"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 1 Contact Closure Input Bank 4"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 1 Contact Closure Input Bank 5"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 1 Contact Closure Input Bank 6"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 1 Contact Closure Input Bank 7"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 1 Contact Closure Input Bank 8"
        End If
        ' Bit &H4 of C adds the matching eight banks for port 2, placed after port 1's banks when
        ' both are present.
        If (C And &H4) = &H4 Then
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 2 Contact Closure Input Bank 1"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 2 Contact Closure Input Bank 2"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 2 Contact Closure Input Bank 3"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 2 Contact Closure Input Bank 4"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 2 Contact Closure Input Bank 5"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 2 Contact Closure Input Bank 6"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 2 Contact Closure Input Bank 7"
            Index = Index + 1
            Sensor(Index) = "SCAN UXP Port 2 Contact Closure Input Bank 8"
        End If

        ' Bit &H80 of A turns on the current-monitoring block. Its label suffix and its number of
        ' entries both come from outside this method. The same flags can therefore give a
        ' different list if GetEE(238) or frmBASE.CMR_Channels changes between calls.
        If (A And &H80) = &H80 Then
            ' The value GetEE(238) returns is turned into text, then implicitly converted back to
            ' a Byte, which compiles only with Option Strict off. Text that cannot be read as a
            ' number in the Byte range makes this conversion throw. Because the control is filled
            ' only at the end, that leaves the control without any new items.
            Dim Current As Byte = GetEE(238).ToString
            Dim Sensortype As String = ""
            ' These compare a Byte with a String, which VB does numerically under Option Strict
            ' Off. Only 1, 2 and 3 give a suffix; 0 and every other value leave Sensortype empty.
            ' The channel labels still appear in that case, just without the sensor text and with
            ' a trailing space after the channel number.
            If Current = "0" Then Sensortype = ""
            If Current = "1" Then Sensortype = "ACS712ELCTR-05B 185mv per Amp"
            If Current = "2" Then Sensortype = "ACS712ELCTR-20A 100mv per Amp"
            If Current = "3" Then Sensortype = "ACS712ELCTR-30A 66mv per Amp"
            ' The >= tests are independent and cumulative. With CMR_Channels = 3 and GetEE(238)
            ' giving 2, three entries are added, the first reading "Current Monitoring RAW Value
            ' Channel 1 ACS712ELCTR-20A 100mv per Amp". A count of 0 or less adds nothing, and any
            ' count above 8 still adds only channels 1–8.
            If frmBASE.CMR_Channels >= 1 Then
                Index = Index + 1
                Sensor(Index) = "Current Monitoring RAW Value Channel 1 " + Sensortype
            End If
            If frmBASE.CMR_Channels >= 2 Then
                Index = Index + 1
                Sensor(Index) = "Current Monitoring RAW Value Channel 2 " + Sensortype
            End If
            If frmBASE.CMR_Channels >= 3 Then
                Index = Index + 1
                Sensor(Index) = "Current Monitoring RAW Value Channel 3 " + Sensortype
            End If
            If frmBASE.CMR_Channels >= 4 Then
                Index = Index + 1
                Sensor(Index) = "Current Monitoring RAW Value Channel 4 " + Sensortype
            End If
            If frmBASE.CMR_Channels >= 5 Then
                Index = Index + 1
                Sensor(Index) = "Current Monitoring RAW Value Channel 5 " + Sensortype
            End If
            If frmBASE.CMR_Channels >= 6 Then
                Index = Index + 1
                Sensor(Index) = "Current Monitoring RAW Value Channel 6 " + Sensortype
            End If
            If frmBASE.CMR_Channels >= 7 Then
                Index = Index + 1
                Sensor(Index) = "Current Monitoring RAW Value Channel 7 " + Sensortype
            End If
            If frmBASE.CMR_Channels >= 8 Then
                Index = Index + 1
                Sensor(Index) = "Current Monitoring RAW Value Channel 8 " + Sensortype
            End If

        End If
        ' Bits &H10 and &H20 of B each add one 8-bit digital-input entry, for port 1 and port 2.
        ' These are the only bits of B the method reads.
        If (B And &H10) = &H10 Then
            Index = Index + 1
            Sensor(Index) = "AD8/UXP Port 1 8-Bit Digital Input (KeyFob)"
        End If
        ' With both B bits set, the port 2 entry sits directly after the port 1 entry.
        If (B And &H20) = &H20 Then
            Index = Index + 1
            Sensor(Index) = "AD8/UXP Port 2 8-Bit Digital Input (KeyFob)"
        End If
        ' Bit &H20 of C asks for the four-channel sonar set on port 1.
        If (C And &H20) = &H20 Then Sonar = True
        ' This is a single-line If, so both statements after Then run only when bit &H40 is set.
        ' Clearing Sonar makes &H40 win over &H20: C = &H60 yields the eight-entry two-port list,
        ' and the port 1 labels are not added twice.
        If (C And &H40) = &H40 Then Sonar2 = True : Sonar = False
        ' The two branches are exclusive. The Sonar2 branch repeats the same four port 1 labels
        ' and then adds port 2 channels 1–4, so each port 1 channel keeps the same place inside
        ' the sonar block in both cases.
        If Sonar = True Then
            Index = Index + 1
            Sensor(Index) = "Sonar Port 1 Channel 1"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 1 Channel 2"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 1 Channel 3"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 1 Channel 4"
        ElseIf Sonar2 = True Then
            ' These four labels are identical to the ones in the Sonar branch above.
            Index = Index + 1
            Sensor(Index) = "Sonar Port 1 Channel 1"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 1 Channel 2"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 1 Channel 3"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 1 Channel 4"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 2 Channel 1"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 2 Channel 2"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 2 Channel 3"
            Index = Index + 1
            Sensor(Index) = "Sonar Port 2 Channel 4"
        End If
        ' Bit &H1 of A adds four relay-bank state entries after every input group above. Their
        ' positions shift whenever an AD8, contact-closure, current, digital-input or sonar group
        ' comes or goes. With A = &H3 and nothing else set, relay bank 1 is at position 17; with A
        ' = &H1 it is at position 1.
        If (A And &H1) = &H1 Then
            Index = Index + 1
            Sensor(Index) = "Current State of Relay Bank 1"
            Index = Index + 1
            Sensor(Index) = "Current State of Relay Bank 2"
            Index = Index + 1
            Sensor(Index) = "Current State of Relay Bank 3"
            Index = Index + 1
            Sensor(Index) = "Current State of Relay Bank 4"

        End If
        ' Bit &H10 of A adds the 96 AD1216 entries for port 1, ordered by resolution, then device,
        ' then channel. The 8-bit readings for devices 0, 1 and 2 (16 channels each) come first,
        ' followed by the same 48 at 12-bit. Within this block, 12-bit channel 5 of device 1 is
        ' entry 48 + 16 + 5 = 69.
        If (A And &H10) = &H10 Then
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 0"
            Index = Index + 1
            ' Device 1's sixteen channels start here, at entry 17 of the port 1 block.
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 2"
            Index = Index + 1
            ' The 12-bit half starts at entry 49 of the block. A 12-bit label is always 48 entries
            ' after the 8-bit label with the same channel and device.
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 2"
        End If
        ' Bit &H10 of C adds the port 2 AD1216 block with the same 96-entry layout. It is the last
        ' group, so adding or removing any other group moves all of these entries. With only A =
        ' &H10 and C = &H10 set, port 2's first entry is at position 97.
        If (C And &H10) = &H10 Then
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 2"
            Index = Index + 1
            ' As in port 1, the 12-bit half begins 48 entries into the port 2 block.
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 0"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 1"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 2"
            Index = Index + 1
            Sensor(Index) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 2"
        End If

        ' Slots 0 through Index are copied in order, so the control gets the placeholder first,
        ' then each enabled group in the order built above. If the control started empty, an
        ' item's position in the control equals its slot in Sensor.
        For zzz = 0 To Index
            ' Menu is tested again for every item but gives the same result each time. Values 0–15
            ' map to DS1–DS16; any other value matches no Case, so the list is built but nothing
            ' is added and no error is raised.
            Select Case Menu
                ' Each Case number is one less than the number in the control's name, and that
                ' offset holds down to Case 15 → DS16.
                Case 0 : DS1.Items.Add(Sensor(zzz))
                Case 1 : DS2.Items.Add(Sensor(zzz))
                Case 2 : DS3.Items.Add(Sensor(zzz))
                Case 3 : DS4.Items.Add(Sensor(zzz))
                Case 4 : DS5.Items.Add(Sensor(zzz))
                Case 5 : DS6.Items.Add(Sensor(zzz))
                Case 6 : DS7.Items.Add(Sensor(zzz))
                Case 7 : DS8.Items.Add(Sensor(zzz))
                Case 8 : DS9.Items.Add(Sensor(zzz))
                Case 9 : DS10.Items.Add(Sensor(zzz))
                Case 10 : DS11.Items.Add(Sensor(zzz))
                Case 11 : DS12.Items.Add(Sensor(zzz))
                Case 12 : DS13.Items.Add(Sensor(zzz))
                Case 13 : DS14.Items.Add(Sensor(zzz))
                Case 14 : DS15.Items.Add(Sensor(zzz))
                Case 15 : DS16.Items.Add(Sensor(zzz))
            End Select
        Next


    End Sub

End Class
