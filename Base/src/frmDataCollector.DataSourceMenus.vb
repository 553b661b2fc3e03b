' Builds the list of selectable data sources from the hardware configuration held on frmBASE and
' loads that same list into sixteen list controls, DS1 through DS16. PopulateDropMenus reads three
' configuration words, EE_config_x1, EE_config_y1 and EE_config_x2. It tests single bits in each
' and, for every set bit, appends a fixed block of text labels to a local array in a fixed order.
' Two entries come first on every call, so a configuration with no bits set still yields a
' two-item list. The list is built in one pass and copied to all sixteen controls in the same
' order, so an item sits at the same position in every control, but that position shifts whenever
' the configuration bits change.
Partial Public Class frmDataCollector
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Works in two phases. It first fills ModuleItem from index 0 upward, with tt always holding
    ''' the index of the last filled slot, and then copies slots 0 through tt into every DS control.
    ''' The bit tests run in a fixed sequence (AD8, contact-closure banks, current monitoring, key
    ''' fob, sonar, relay state, AD1216), and that sequence fixes the order in which items appear.
    ''' Nothing here clears the controls first, so each call appends another full copy of the list
    ''' after any items already present.
    ''' </summary>
    Public Sub PopulateDropMenus()

        ' Holds up to 1001 labels, indices 0 to 1000. With every tested bit set and CMR_Channels
        ' at 8 or more, the method fills 264 of them, indices 0 through 263: 2 fixed entries, 32
        ' AD8, 16 contact-closure, 8 current, 2 key fob, 8 sonar, 4 relay and 192 AD1216.
        Dim ModuleItem(1000) As String
        Dim tt As Integer, configGood As Boolean
        Dim tmp1, tmp2, tmp3, tmp4 As Integer
        Dim P2Sonar As Integer = 0, P1Sonar As Integer = 0, P1Enable As Boolean = False, P2Enable As Boolean = False
        Dim com_stat As Integer = 0
        Dim i As Integer

        ' tt is an index, not a count. It starts at 0 for the first entry and is incremented
        ' before each later write, so when the method finishes the list has tt + 1 items.
        tt = 0
        ' Index 0 is written unconditionally, so this label is always the first item in every
        ' control whatever the configuration.
        ModuleItem(tt) = "No Data Source Defined"

        'collect system info from frmBase
        tmp1 = frmBASE.EE_config_x1
        ' The three words copied here drive every test below. Bits of x1 (tmp1) gate the Port 1
        ' blocks plus relay state and current monitoring, bits of x2 (tmp3) gate the Port 2 blocks
        ' and both sonar layouts, and y1 (tmp2) gates only the two key fob entries. Each value is
        ' copied once into a local Integer, so all tests in one call see the same values.
        tmp2 = frmBASE.EE_config_y1
        tmp3 = frmBASE.EE_config_x2
        tmp4 = frmBASE.EE_config_y2
        com_stat = frmBASE.EE_comm_hdwr
        configGood = False
        P1Enable = False
        P2Enable = False

        ' Index 1 is also unconditional, so the first configuration-dependent item is always at
        ' index 2. For example, with only bit value 2 of x1 set, index 2 is "AD8 Port 1 Input 1
        ' (8-Bit)", while with only bit value 2 of x2 set the same index is "AD8 Port 2 Input 1
        ' (8-Bit)".
        tt = tt + 1
        ModuleItem(tt) = "Spontaneous Wireless Sensor Receiver"

        'AD8e 
        If (tmp1 And 2) = 2 Then
            ' Bit value 2 of x1 adds sixteen entries for Port 1: inputs 1 to 8 at 8-bit, then the
            ' same inputs 1 to 8 at 10-bit. The 10-bit reading of an input therefore sits eight
            ' positions after its 8-bit reading.
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 1 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 2 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 3 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 4 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 5 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 6 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 7 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 8 (8-Bit)"

            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 1 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 2 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 3 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 4 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 5 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 6 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 7 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 1 Input 8 (10-Bit)"

        End If

        'AD8e
        If (tmp3 And 2) = 2 Then
            ' Same sixteen-entry layout as the Port 1 block, but gated by bit value 2 of x2. When
            ' both ports are present this block follows directly after the Port 1 block.
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 1 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 2 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 3 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 4 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 5 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 6 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 7 (8-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 8 (8-Bit)"

            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 1 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 2 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 3 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 4 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 5 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 6 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 7 (10-Bit)"
            tt = tt + 1
            ModuleItem(tt) = "AD8 Port 2 Input 8 (10-Bit)"

        End If

        'UXP - SCAN strobe input Relays on Port 1
        If (tmp1 And 4) = 4 Then
            ' Bit value 4 of x1 adds eight contact-closure banks for Port 1, numbered 1 to 8 in
            ' order.
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 1 Contact Closure Input Bank 1"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 1 Contact Closure Input Bank 2"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 1 Contact Closure Input Bank 3"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 1 Contact Closure Input Bank 4"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 1 Contact Closure Input Bank 5"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 1 Contact Closure Input Bank 6"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 1 Contact Closure Input Bank 7"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 1 Contact Closure Input Bank 8"
        End If

        'UXP - SCAN strobe input Relays on Port 2
        If (tmp3 And 4) = 4 Then
            ' Bit value 4 of x2 adds the matching eight banks for Port 2. When both bits are set
            ' these follow the eight Port 1 banks directly, since nothing is added between the two
            ' blocks.
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 2 Contact Closure Input Bank 1"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 2 Contact Closure Input Bank 2"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 2 Contact Closure Input Bank 3"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 2 Contact Closure Input Bank 4"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 2 Contact Closure Input Bank 5"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 2 Contact Closure Input Bank 6"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 2 Contact Closure Input Bank 7"
            tt = tt + 1
            ModuleItem(tt) = "SCAN UXP Port 2 Contact Closure Input Bank 8"
        End If

        'ENERGY MONITORING 1- 8
        If (tmp1 And 128) = 128 Then
            ' Bit value 128 of x1 enables the current-monitoring block. A sensor label suffix is
            ' chosen from the value returned by GetEE(238) and is appended to every channel label
            ' in this block.
            Dim SensorType As Byte
            ' The call's result is turned into text and then implicitly converted back to a Byte.
            ' If that text is not a whole number from 0 to 255, the conversion throws at run time.
            SensorType = (GetEE(238)).ToString
            ' Starts empty, so any SensorType other than 1, 2 or 3 (including 0) leaves the suffix
            ' blank. The labels then end with the single space that precedes the suffix, for
            ' example "Current Monitoring RAW Value Channel 1 ".
            Dim tmp_str As String = ""
            ' These are separate If tests rather than an ElseIf chain, but the four values differ,
            ' so at most one assignment runs. For example, SensorType 2 matches only the "2" test
            ' and selects the 20 A sensor text.
            If SensorType = "0" Then tmp_str = ""
            If SensorType = "1" Then tmp_str = "ACS712ELCTR-05B 185mv per Amp"
            If SensorType = "2" Then tmp_str = "ACS712ELCTR-20A 100mv per Amp"
            If SensorType = "3" Then tmp_str = "ACS712ELCTR-30A 66mv per Amp"
            ' The channel tests use >= and are cumulative, so CMR_Channels acts as a count. A
            ' value of 3 adds channels 1, 2 and 3. A value of 0 or less adds none even though the
            ' enable bit is set. Any value above 8 still adds only channels 1 to 8.
            If frmBASE.CMR_Channels >= 1 Then
                ' tt advances only inside a passing test, so no index is left empty when fewer
                ' than eight channels are listed.
                tt = tt + 1
                ModuleItem(tt) = "Current Monitoring RAW Value Channel 1 " + tmp_str
            End If
            If frmBASE.CMR_Channels >= 2 Then
                tt = tt + 1
                ModuleItem(tt) = "Current Monitoring RAW Value Channel 2 " + tmp_str
            End If
            If frmBASE.CMR_Channels >= 3 Then
                tt = tt + 1
                ModuleItem(tt) = "Current Monitoring RAW Value Channel 3 " + tmp_str
            End If
            If frmBASE.CMR_Channels >= 4 Then
                tt = tt + 1
                ModuleItem(tt) = "Current Monitoring RAW Value Channel 4 " + tmp_str
            End If
            If frmBASE.CMR_Channels >= 5 Then
                tt = tt + 1
                ModuleItem(tt) = "Current Monitoring RAW Value Channel 5 " + tmp_str
            End If
            If frmBASE.CMR_Channels >= 6 Then
                tt = tt + 1
                ModuleItem(tt) = "Current Monitoring RAW Value Channel 6 " + tmp_str
            End If
            If frmBASE.CMR_Channels >= 7 Then
                tt = tt + 1
                ModuleItem(tt) = "Current Monitoring RAW Value Channel 7 " + tmp_str
            End If
            If frmBASE.CMR_Channels >= 8 Then
                tt = tt + 1
                ModuleItem(tt) = "Current Monitoring RAW Value Channel 8 " + tmp_str
            End If

        End If

        'Key Fob Inputs
        If (tmp2 And 16) = 16 Then
            ' The key fob entries are gated by y1, not by x1 or x2. Bit value 16 of y1 adds the
            ' Port 1 digital input.
            tt = tt + 1
            ModuleItem(tt) = "AD8/UXP Port 1 8-Bit Digital Input (KeyFob)"
        End If

        'Key Fob Inputs
        If (tmp2 And 32) = 32 Then
            ' Bit value 32 of y1 adds the Port 2 digital input, independently of the Port 1 entry.
            tt = tt + 1
            ModuleItem(tt) = "AD8/UXP Port 2 8-Bit Digital Input (KeyFob)"
        End If

        'SONAR? -- if so determine if connected to P1 or P2
        ' added support for EO sonar and LV sonar models (LV & EO sonar models use 4 channels of P1 and P2)
        If (tmp3 And 32) = 32 Then P1Enable = True
        ' Bit value 64 overrides bit value 32 by clearing P1Enable. If x2 has both bits set (for
        ' example x2 = 96), only the Port 2 layout is listed, not both.
        If (tmp3 And 64) = 64 Then
            P2Enable = True : P1Enable = False
        End If
        ' The ElseIf makes the two layouts exclusive. The Port 1 layout lists four channels on
        ' Port 1. The Port 2 layout lists eight: Port 1 channels 1 to 4 followed by Port 2
        ' channels 1 to 4. With neither bit set, no sonar entries are added.
        If P1Enable = True Then
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 1 Channel 1"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 1 Channel 2"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 1 Channel 3"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 1 Channel 4"

        ElseIf P2Enable = True Then
            ' The first four labels here are identical to the Port 1 layout. Moving from bit value
            ' 32 to bit value 64 keeps those four at the same positions and inserts four more
            ' after them, shifting every later item down by four.
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 1 Channel 1"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 1 Channel 2"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 1 Channel 3"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 1 Channel 4"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 2 Channel 1"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 2 Channel 2"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 2 Channel 3"
            tt = tt + 1
            ModuleItem(tt) = "Sonar Port 2 Channel 4"
        Else
            'nothing enabled... data not logged.
        End If

        'Relay State
        If (tmp1 And 1) = 1 Then
            ' Bit value 1 of x1 adds four relay-bank state entries. This block comes after sonar,
            ' so its position depends on how many sonar entries (0, 4 or 8) came before.
            tt = tt + 1
            ModuleItem(tt) = "Current State of Relay Bank 1"
            tt = tt + 1
            ModuleItem(tt) = "Current State of Relay Bank 2"
            tt = tt + 1
            ModuleItem(tt) = "Current State of Relay Bank 3"
            tt = tt + 1
            ModuleItem(tt) = "Current State of Relay Bank 4"
        End If

        'UXP 8 Bit A/D Port 1
        If (tmp1 And 16) = 16 Then
            ' Bit value 16 of x1 adds 96 Port 1 entries: 16 channels for each of devices 0, 1 and
            ' 2 at 8-bit, then the same 48 at 12-bit. An entry's offset within the block is
            ' (resolution index × 48) + (device × 16) + (channel − 1), where the 8-bit half has
            ' resolution index 0. For example, 12-bit channel 3 on device 1 is at 48 + 16 + 2 =
            ' 66.
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 0"
            tt = tt + 1
            ' Device 1 of the 8-bit half starts 16 entries into the block.
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 2"
            tt = tt + 1
            ' The 12-bit half begins 48 entries into the block and repeats the same device and
            ' channel order as the 8-bit half.
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 2"
        End If

        'UXP 8 Bit A/D Port 2
        If (tmp3 And 16) = 16 Then
            ' Bit value 16 of x2 adds the same 96-entry layout for Port 2. As the last block, it
            ' ends the list whenever it is present. When both AD1216 bits are set, it starts
            ' exactly 96 items after the Port 1 block starts, because the two blocks are
            ' consecutive.
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 2"
            tt = tt + 1
            ' As in the Port 1 block, the 12-bit entries start at offset 48 within this block.
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 0"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 1"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 2"
            tt = tt + 1
            ModuleItem(tt) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 2"
        End If


        ' The loop bound is inclusive and tt is the last written index, so every filled slot is
        ' copied and no unwritten slot after tt is read.
        For i = 0 To tt
            ' Every control receives the items in the same iteration and the same order, so item i
            ' is the same label in all sixteen controls.
            Me.DS1.Items.Add(ModuleItem(i))
            Me.DS2.Items.Add(ModuleItem(i))
            Me.DS3.Items.Add(ModuleItem(i))
            Me.DS4.Items.Add(ModuleItem(i))
            Me.DS5.Items.Add(ModuleItem(i))
            Me.DS6.Items.Add(ModuleItem(i))
            Me.DS7.Items.Add(ModuleItem(i))
            Me.DS8.Items.Add(ModuleItem(i))
            Me.DS9.Items.Add(ModuleItem(i))
            Me.DS10.Items.Add(ModuleItem(i))
            Me.DS11.Items.Add(ModuleItem(i))
            Me.DS12.Items.Add(ModuleItem(i))
            Me.DS13.Items.Add(ModuleItem(i))
            Me.DS14.Items.Add(ModuleItem(i))
            Me.DS15.Items.Add(ModuleItem(i))
            Me.DS16.Items.Add(ModuleItem(i))
        Next

    End Sub

End Class
