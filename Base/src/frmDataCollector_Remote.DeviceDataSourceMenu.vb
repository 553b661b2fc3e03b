' Builds the list of data source labels offered by one of sixteen drop-down menus, from five
' integer bitmask arguments that say which boards and ports are present. Labels are collected in a
' local array in a fixed group order, and each group is gated by one bit of A, B or C, so a
' label's position in the menu depends on which earlier groups were included. The current
' monitoring group also reads GetEE(238) for its units text and frmBASE.CMR_Channels for how many
' channels to list. Once collected, all labels are appended in array order to the menu chosen by
' the Menu index.
Imports System.Net.Sockets
Imports System.Data.SqlClient
Imports System.IO
Imports NCDComponent

Partial Public Class frmDataCollector_Remote
    Inherits Form

    ''' <summary>
    ''' Menu picks the target list, from DS1 (0) to DS16 (15). A, B and C are tested bit by bit
    ''' below, while D and E are used only in the early-exit check. The method's only effect is the
    ''' items it adds to one menu. Nothing here clears that menu first, so a caller that wants a
    ''' fresh list must empty it before calling, or each call appends the whole set again.
    ''' </summary>
    Public Sub PopulateEachDropMenu(ByVal Menu As Integer, ByVal A As Integer, ByVal B As Integer, ByVal C As Integer, ByVal D As Integer, ByVal E As Integer)
        ' When all five arguments equal 255, the method returns before building anything. The
        ' chosen menu then gets no entries at all, not even the placeholder at index 0. Any other
        ' combination, including all zeros, yields at least the two fixed entries.
        If A = 255 And B = 255 And C = 255 And D = 255 And E = 255 Then
            Exit Sub
        End If

        Dim I As Integer
        ' Slots 0 to 1000 exist. With every gated group present, the array holds 264 labels: 2
        ' fixed, 32 AD8, 16 SCAN, 8 current, 2 KeyFob, 8 sonar, 4 relay and 192 AD1216. The
        ' highest index reached is therefore 263. Only slots 0 through NumberOfItems are ever
        ' read, so unused slots stay Nothing and are never added.
        Dim Items(1000) As String 'Array size will need more space as more features are added to this device.
        ' NumberOfItems holds the index of the last filled slot, not a count. Every group
        ' increments it before writing, and the final loop runs 0 To NumberOfItems, so
        ' NumberOfItems + 1 labels are copied. Writing before incrementing would overwrite the
        ' previous label and leave a Nothing at the end.
        Dim NumberOfItems As Integer
        NumberOfItems = 0

        ' Slot 0 is always this placeholder, so the first entry of the menu is the same whatever
        ' bits are set.
        Items(NumberOfItems) = "No Data Source Defined"

        ' SonarPortExists is set while C is scanned and is read only later. This lets the sonar
        ' labels be emitted together after the KeyFob entries rather than at the point where their
        ' bits are tested.
        Dim SonarPortExists As Boolean
        SonarPortExists = False

        ' SonarP1P2Exists records that sonar port 2 is present. When it is set, the single-port
        ' flag is forced off, so only the eight-label branch runs.
        Dim SonarP1P2Exists As Boolean
        SonarP1P2Exists = False
        ' Slot 1 is added unconditionally. With A, B and C all zero, the menu holds exactly two
        ' entries and NumberOfItems ends at 1.
        NumberOfItems = NumberOfItems + 1
        Items(NumberOfItems) = "Spontaneous Wireless Sensor Receiver"

        'AD8 Port 1 (Analog IO Board 1)
        If (A And 2) = 2 Then
            ' Bit value 2 of A adds sixteen labels: inputs 1 to 8 at 8-bit, then the same eight
            ' inputs at 10-bit. Example: with A = 2 and B = C = 0, these fill slots 2 to 17,
            ' NumberOfItems ends at 17 and the menu receives 18 entries.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 1 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 2 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 3 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 4 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 5 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 6 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 7 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 8 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            ' The 10-bit half starts eight slots after the group start, so an input's 8-bit and
            ' 10-bit labels are always eight apart. With the group starting at slot 2, input 3
            ' sits at slot 4 and at slot 12.
            Items(NumberOfItems) = "AD8 Port 1 Input 1 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 2 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 3 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 4 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 5 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 6 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 7 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 1 Input 8 (10-Bit)"
        End If
        'End AD8 Port 1

        'AD8 Port 2 (Analog IO Board 1)
        If (C And 2) = 2 Then
            ' Port 2 gets the same sixteen labels, gated by bit value 2 of C rather than A. Both
            ' ports can be present. When A also has bit 2 set, these labels follow port 1's and
            ' start at slot 18.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 1 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 2 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 3 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 4 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 5 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 6 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 7 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 8 (8-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 1 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 2 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 3 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 4 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 5 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 6 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 7 (10-Bit)"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8 Port 2 Input 8 (10-Bit)"
        End If
        'End AD8 Port 2

        'SCAN UXP port 1 (IO Board 2)

        If (A And 4) = 4 Then
            ' Bit value 4 of A adds eight contact closure bank labels for port 1. Their slots
            ' shift with the AD8 groups above: with A = 4 alone they occupy slots 2 to 9, and with
            ' A = 6 they occupy slots 18 to 25.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 1 Contact Closure Input Bank 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 1 Contact Closure Input Bank 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 1 Contact Closure Input Bank 3"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 1 Contact Closure Input Bank 4"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 1 Contact Closure Input Bank 5"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 1 Contact Closure Input Bank 6"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 1 Contact Closure Input Bank 7"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 1 Contact Closure Input Bank 8"
        End If
        'End SCAN UXP Port 1

        'SCAN UXP port 2 (IO Board 2)

        If (C And 4) = 4 Then
            ' Port 2's counterpart is gated by bit value 4 of C. It always follows port 1's banks
            ' and any AD8 labels already added.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 2 Contact Closure Input Bank 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 2 Contact Closure Input Bank 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 2 Contact Closure Input Bank 3"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 2 Contact Closure Input Bank 4"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 2 Contact Closure Input Bank 5"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 2 Contact Closure Input Bank 6"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 2 Contact Closure Input Bank 7"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "SCAN UXP Port 2 Contact Closure Input Bank 8"
        End If
        'End SCAN UXP Port 2


        'Analog IO Board 2 (Current Monitoring)
        If (A And 128) = 128 Then

            ' Bit value 128 of A adds the current monitoring group. The number of channel labels
            ' comes from frmBASE.CMR_Channels, not from any bit of the arguments.
            Dim ACScalingFactor As Byte
            ' Units starts empty, so channel labels carry no sensor description unless one of the
            ' checks below matches.
            Dim Units As String = ""
            ' GetEE(238) supplies a selector. Only 1, 2 and 3 map to a sensor description; 0 or
            ' any other value leaves Units empty. The value is stored as a Byte through implicit
            ' conversion from the string ToString returns.
            ACScalingFactor = GetEE(238).ToString

            ' The Byte is compared with string literals, which VB evaluates numerically under
            ' non-strict options, so these tests match the values 0 to 3. The checks are
            ' independent Ifs, but the value does not change between them, so at most one assigns.
            ' A selector of 0 just reassigns the empty string.
            If ACScalingFactor = "0" Then
                Units = ""
            End If
            If ACScalingFactor = "1" Then
                Units = "ACS712ELCTR-05B 185mv per Amp"
            End If
            If ACScalingFactor = "2" Then
                Units = "ACS712ELCTR-20A 100mv per Amp"
            End If
            If ACScalingFactor = "3" Then
                Units = "ACS712ELCTR-30A 66mv per Amp"
            End If

            ' Channel labels are added by cumulative thresholds on frmBASE.CMR_Channels. A value
            ' of 3 yields channels 1 to 3, a value of 0 or below yields none, and any value above
            ' 8 still stops at channel 8. Units is appended after a space, so with an empty Units
            ' each label ends in a trailing space, which any exact comparison against these
            ' strings must include.
            If frmBASE.CMR_Channels >= 1 Then
                NumberOfItems = NumberOfItems + 1
                ' With selector 2, for example, this label becomes the channel text followed by
                ' the 20A sensor description from Units.
                Items(NumberOfItems) = "Current Monitoring RAW Value Channel 1 " & Units
            End If
            If frmBASE.CMR_Channels >= 2 Then
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Current Monitoring RAW Value Channel 2 " & Units
            End If
            If frmBASE.CMR_Channels >= 3 Then
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Current Monitoring RAW Value Channel 3 " & Units
            End If
            If frmBASE.CMR_Channels >= 4 Then
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Current Monitoring RAW Value Channel 4 " & Units
            End If
            If frmBASE.CMR_Channels >= 5 Then
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Current Monitoring RAW Value Channel 5 " & Units
            End If
            If frmBASE.CMR_Channels >= 6 Then
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Current Monitoring RAW Value Channel 6 " & Units
            End If
            If frmBASE.CMR_Channels >= 7 Then
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Current Monitoring RAW Value Channel 7 " & Units
            End If
            ' This is the last threshold; no check exists beyond 8, which caps this group at eight
            ' labels.
            If frmBASE.CMR_Channels >= 8 Then
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Current Monitoring RAW Value Channel 8 " & Units
            End If
        End If


        'AD8 UXP Port 1 (Analog IO Board 0)
        If (B And 16) = 16 Then
            ' B is consulted only for these two single-entry groups. Bit value 16 adds the port 1
            ' digital input label and bit value 32 adds the port 2 label.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8/UXP Port 1 8-Bit Digital Input (KeyFob)"
        End If
        'End AD8 UXP Port 1

        'AD8 UXP Port 2 (Analog IO Board 0) UXP Port 2
        If (B And 32) = 32 Then
            ' This test does not depend on bit 16, so B = 32 alone produces only the port 2 KeyFob
            ' entry.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD8/UXP Port 2 8-Bit Digital Input (KeyFob)"
        End If
        'End AD8 UXP Port 2

        'Sonar Port 1 / This path also decides if sonar port 1 exists for AD1216 Devices
        If (C And 32) = 32 Then
            ' Bit value 32 of C only sets a flag here. The four port 1 sonar labels are written
            ' later, and only if bit value 64 is clear.
            SonarPortExists = True
        End If
        'End Sonar Port 1

        'Sonar Port 2
        If (C And 64) = 64 Then
            ' Bit value 64 of C overrides bit 32. Clearing SonarPortExists makes the test below
            ' skip the four-label branch, so C = 64 and C = 96 both produce the same eight labels.
            ' The order of the two blocks matters: with them swapped, a set bit 32 would turn
            ' SonarPortExists back on, and the four-label branch would hide port 2's labels.
            SonarP1P2Exists = True
            SonarPortExists = False
        End If
        'End Sonar Port 2

        If SonarPortExists = True Then
            ' This is the single-port case: four port 1 channels. Example: with C = 32 and no
            ' other bits set, these fill slots 2 to 5 and the menu receives 6 entries.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "Sonar Port 1 Channel 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "Sonar Port 1 Channel 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "Sonar Port 1 Channel 3"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "Sonar Port 1 Channel 4"
        Else
            ' This branch is reached only when SonarPortExists is False. It emits port 1's four
            ' channels followed by port 2's four. The port 1 labels read the same in both
            ' branches, so their text does not reveal which branch ran.
            If SonarP1P2Exists = True Then
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Sonar Port 1 Channel 1"
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Sonar Port 1 Channel 2"
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Sonar Port 1 Channel 3"
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Sonar Port 1 Channel 4"
                NumberOfItems = NumberOfItems + 1
                ' Port 2 sonar labels appear only in this branch, always after port 1's four.
                Items(NumberOfItems) = "Sonar Port 2 Channel 1"
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Sonar Port 2 Channel 2"
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Sonar Port 2 Channel 3"
                NumberOfItems = NumberOfItems + 1
                Items(NumberOfItems) = "Sonar Port 2 Channel 4"
            End If
        End If

        'UXP Port 1 (IO Board 0)
        If (A And 1) = 1 Then
            ' Bit value 1 of A adds four relay bank state labels. They come after the sonar
            ' entries, so setting sonar bits in C shifts these by 4 or 8 slots.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "Current State of Relay Bank 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "Current State of Relay Bank 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "Current State of Relay Bank 3"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "Current State of Relay Bank 4"
        End If
        'End IO Board UXP Port 1

        'AD1216 UXP Port 1 (Analog IO Board 0 ZX)
        If (A And 16) = 16 Then
            ' Bit value 16 of A adds 96 labels for port 1: 16 channels for each of devices 0, 1
            ' and 2 at 8-bit, then the same 48 at 12-bit. Within each resolution the order is
            ' device-major, so channel c of device d sits at offset 16 × d + c − 1 from the group
            ' start, and its 12-bit label sits 48 slots later. Example: channel 5 of device 1 is
            ' at offset 20 at 8-bit and at offset 68 at 12-bit.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 0"

            ' Device 1 of the 8-bit half occupies offsets 16 to 31 from the group start.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 1"

            ' Device 2 of the 8-bit half occupies offsets 32 to 47; the 8-bit half ends here.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 2"


            ' The 12-bit half begins at offset 48 with device 0 and repeats the channel and device
            ' layout of the 8-bit half.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 0"

            ' Device 1 of the 12-bit half occupies offsets 64 to 79.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 1"

            ' Device 2 of the 12-bit half occupies offsets 80 to 95, the last of port 1's 96
            ' labels.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 2"
        End If
        'End AD1216 UXP Port 1

        'AD1216 UXP Port 2 (Analog IO Board 0 ZX)
        If (C And 16) = 16 Then
            ' Bit value 16 of C adds port 2's 96 labels with the same layout as port 1. This is
            ' the last group, so it moves no other label. With only bit 16 set in both A and C,
            ' port 1 fills slots 2 to 97 and port 2 fills slots 98 to 193.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 0"

            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 1"

            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 2"


            ' Port 2's 12-bit half starts at offset 48 from this group's start, matching port 1.
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 0"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 0"


            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 1"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 1"


            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 2"
            NumberOfItems = NumberOfItems + 1
            Items(NumberOfItems) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 2"
        End If
        'End AD1216 UXP Port 2


        For I = 0 To NumberOfItems
            ' The Select is evaluated once per label, even though Menu does not change during the
            ' call. A Menu value outside 0 to 15 matches no Case, so the labels are built but none
            ' are added anywhere.
            Select Case Menu
                Case 0
                    ' Items.Add appends, and labels go in ascending slot order. For a menu that
                    ' was empty beforehand, each item's menu index equals its slot here: index 0
                    ' is the placeholder, index 1 the wireless receiver, and the rest follow the
                    ' group order above.
                    DS1.Items.Add(Items(I))
                Case 1
                    DS2.Items.Add(Items(I))
                Case 2
                    DS3.Items.Add(Items(I))
                Case 3
                    DS4.Items.Add(Items(I))
                Case 4
                    DS5.Items.Add(Items(I))
                Case 5
                    DS6.Items.Add(Items(I))
                Case 6
                    DS7.Items.Add(Items(I))
                Case 7
                    DS8.Items.Add(Items(I))
                Case 8
                    DS9.Items.Add(Items(I))
                Case 9
                    DS10.Items.Add(Items(I))
                Case 10
                    DS11.Items.Add(Items(I))
                Case 11
                    DS12.Items.Add(Items(I))
                Case 12
                    DS13.Items.Add(Items(I))
                Case 13
                    DS14.Items.Add(Items(I))
                Case 14
                    DS15.Items.Add(Items(I))
                Case 15
                    ' The mapping holds through the last case: Menu n always fills DS(n + 1), so
                    ' 15 maps to DS16.
                    DS16.Items.Add(Items(I))
            End Select
        Next

    End Sub

End Class
