' Builds the list of data sources this form can offer and loads it into sixteen selector controls.
' PopulateDropMenus reads capability words held on frmBASE and tests single bits in them. For each
' set bit it appends a fixed group of descriptive strings to a local array. The current-monitoring
' group also depends on a channel count on frmBASE and a setting returned by GetEE. The array is
' then copied, in the same order, into each of DS1 through DS16, so every control offers identical
' entries whose positions depend on which capability bits are set.
Partial Class frmPush
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each group is gated by one bit of a capability word, and groups are appended in this fixed
    ''' code order rather than in bit order. An entry's index therefore shifts when earlier groups
    ''' are absent. For example, with only bit value 4 of the first word set, 'SCAN UXP Port 1
    ''' Contact Closure Input Bank 1' sits at index 1. With bit value 2 also set it moves to index
    ''' 17, behind the sixteen AD8 Port 1 entries.
    ''' </summary>
    Public Sub PopulateDropMenus()
        ' The buffer has indices 0 to 1000. The largest list the blocks below can produce is 1
        ' placeholder, 32 AD8, 16 contact closure, 8 current monitoring, 2 digital input, 8 sonar,
        ' 4 relay and 192 AD1216 entries. That is 263 entries, ending at index 262, so the shown
        ' blocks stay well inside the bound.
        Dim DS(1000) As String
        ' DSC is the index of the last filled slot, not a count. Every append increments it first
        ' and then writes, so after all blocks the array holds DSC + 1 entries.
        Dim DSC As Integer
        Dim AA As Integer
        Dim C As Integer
        Dim D As Integer
        Dim E As Integer
        Dim F As Integer
        Dim sMSG As String
        Dim EE_Data As String

        ' Index 0 always holds the placeholder. A node with no capability bits set still yields a
        ' one-entry list, and the final loop still runs once.
        DSC = 0
        DS(DSC) = "No Data Source Defined"

        ' Capability values are copied once into locals. AA is later reused as the loop counter,
        ' so every bit test on it must stay above the final loop.
        AA = frmBASE.NodeCapabilities1
        C = frmBASE.NodeCapabilities3
        D = frmBASE.NodeCapabilities4
        E = frmBASE.NodeCapabilities5
        F = frmBASE.NodeCapabilities6

        Dim SonarPort1 As Boolean
        Dim SonarPort2 As Boolean

        SonarPort1 = False
        SonarPort2 = False

        ' Bits are tested with And against a single power of two. Bit value 2 of the first
        ' capability word adds sixteen AD8 Port 1 entries: eight 8-bit inputs followed by eight
        ' 10-bit inputs.
        If (AA And 2) = 2 Then
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 1 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 2 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 3 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 4 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 5 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 6 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 7 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 8 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 1 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 2 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 3 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 4 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 5 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 6 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 7 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 1 Input 8 (10-Bit)"
        End If
        ' The same bit value 2, tested on the fourth capability word, adds the matching sixteen
        ' Port 2 entries. Port 1 entries therefore precede Port 2 entries when both are present.
        If (D And 2) = 2 Then
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 1 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 2 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 3 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 4 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 5 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 6 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 7 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 8 (8-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 1 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 2 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 3 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 4 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 5 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 6 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 7 (10-Bit)"
            DSC = DSC + 1 : DS(DSC) = "AD8 Port 2 Input 8 (10-Bit)"
        End If

        ' Bit value 4 of the first word adds eight contact-closure bank entries for Port 1. Bit
        ' value 4 of the fourth word does the same for Port 2 just below.
        If (AA And 4) = 4 Then
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 1 Contact Closure Input Bank 1"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 1 Contact Closure Input Bank 2"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 1 Contact Closure Input Bank 3"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 1 Contact Closure Input Bank 4"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 1 Contact Closure Input Bank 5"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 1 Contact Closure Input Bank 6"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 1 Contact Closure Input Bank 7"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 1 Contact Closure Input Bank 8"

        End If
        If (D And 4) = 4 Then
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 2 Contact Closure Input Bank 1"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 2 Contact Closure Input Bank 2"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 2 Contact Closure Input Bank 3"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 2 Contact Closure Input Bank 4"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 2 Contact Closure Input Bank 5"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 2 Contact Closure Input Bank 6"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 2 Contact Closure Input Bank 7"
            DSC = DSC + 1 : DS(DSC) = "SCAN UXP Port 2 Contact Closure Input Bank 8"

        End If

        ' Bit value 128 of the first word enables the current-monitoring group. Its entry count
        ' comes from frmBASE.CMR_Channels, and its label suffix comes from the setting read
        ' through GetEE(238).
        If (AA And 128) = 128 Then
            Dim CMR_EE239 As Byte
            ' The string from ToString is implicitly converted back to a Byte on assignment, and
            ' each comparison below against a quoted digit goes through the same implicit
            ' conversion. A result that is not a whole number from 0 to 255 would raise a
            ' conversion error at this line.
            CMR_EE239 = GetEE(238).ToString

            ' EE_Data starts empty, so any setting other than 1, 2 or 3, including 0, leaves the
            ' channel labels without a sensor suffix.
            EE_Data = ""

            ' These are separate If statements rather than an ElseIf chain. Because the tested
            ' values are distinct, at most one of them can match and set the suffix.
            If (CMR_EE239 = "0") Then
                EE_Data = ""
            End If
            If (CMR_EE239 = "1") Then
                EE_Data = "ACS712ELCTR-05B 185mv per Amp"
            End If
            If (CMR_EE239 = "2") Then
                EE_Data = "ACS712ELCTR-20A 100mv per Amp"
            End If
            If (CMR_EE239 = "3") Then
                EE_Data = "ACS712ELCTR-30A 66mv per Amp"
            End If
            ' Each channel test is independent and cumulative. A count of 3 adds channels 1, 2 and
            ' 3, a count of 0 or less adds none, and any count above 8 still adds only eight
            ' entries. Every channel gets the same suffix; for example, a setting of 2 gives
            ' 'Current Monitoring RAW Value Channel 1 ACS712ELCTR-20A 100mv per Amp'. With an
            ' empty suffix, the label keeps its trailing space.
            If (frmBASE.CMR_Channels >= 1) Then DSC = DSC + 1 : DS(DSC) = "Current Monitoring RAW Value Channel 1 " & EE_Data
            If (frmBASE.CMR_Channels >= 2) Then DSC = DSC + 1 : DS(DSC) = "Current Monitoring RAW Value Channel 2 " & EE_Data
            If (frmBASE.CMR_Channels >= 3) Then DSC = DSC + 1 : DS(DSC) = "Current Monitoring RAW Value Channel 3 " & EE_Data
            If (frmBASE.CMR_Channels >= 4) Then DSC = DSC + 1 : DS(DSC) = "Current Monitoring RAW Value Channel 4 " & EE_Data
            If (frmBASE.CMR_Channels >= 5) Then DSC = DSC + 1 : DS(DSC) = "Current Monitoring RAW Value Channel 5 " & EE_Data
            If (frmBASE.CMR_Channels >= 6) Then DSC = DSC + 1 : DS(DSC) = "Current Monitoring RAW Value Channel 6 " & EE_Data
            If (frmBASE.CMR_Channels >= 7) Then DSC = DSC + 1 : DS(DSC) = "Current Monitoring RAW Value Channel 7 " & EE_Data
            If (frmBASE.CMR_Channels >= 8) Then DSC = DSC + 1 : DS(DSC) = "Current Monitoring RAW Value Channel 8 " & EE_Data
        End If

        ' In a single-line If, every colon-separated statement after Then is conditional, so DSC
        ' only advances when the entry is written. Bit values 16 and 32 of the third capability
        ' word add one digital-input entry each, for Port 1 and Port 2 respectively.
        If (C And 16) = 16 Then DSC = DSC + 1 : DS(DSC) = "AD8/UXP Port 1 8-Bit Digital Input (KeyFob)"
        If (C And 32) = 32 Then DSC = DSC + 1 : DS(DSC) = "AD8/UXP Port 2 8-Bit Digital Input (KeyFob)"

        ' Sonar selection is resolved into two flags before any entries are added. Bit value 32 of
        ' the fourth word sets the Port 1 flag. Bit value 64 sets the Port 2 flag and clears the
        ' Port 1 flag, so when both bits are set the Port 2 case wins.
        If (D And 32) = 32 Then SonarPort1 = True
        If (D And 64) = 64 Then SonarPort2 = True : SonarPort1 = False

        ' The two cases are exclusive. The Port 1 case adds four Port 1 channels. The Port 2 case
        ' adds those same four Port 1 channels and then four Port 2 channels, eight in all. With
        ' neither bit set, no sonar entries appear.
        If (SonarPort1 = True) Then
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 1 Channel 1"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 1 Channel 2"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 1 Channel 3"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 1 Channel 4"
        ElseIf (SonarPort2 = True) Then
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 1 Channel 1"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 1 Channel 2"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 1 Channel 3"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 1 Channel 4"

            ' These four labels are the only Port 2 sonar entries, and they appear only in the
            ' Port 2 case, always directly after the four Port 1 sonar entries.
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 2 Channel 1"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 2 Channel 2"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 2 Channel 3"
            DSC = DSC + 1 : DS(DSC) = "Sonar Port 2 Channel 4"
        End If


        ' Relay bank entries are gated by bit value 1 of the first word but are listed after the
        ' sonar group, because list position follows code order rather than bit order.
        If (AA And 1) = 1 Then
            DSC = DSC + 1 : DS(DSC) = "Current State of Relay Bank 1"
            DSC = DSC + 1 : DS(DSC) = "Current State of Relay Bank 2"
            DSC = DSC + 1 : DS(DSC) = "Current State of Relay Bank 3"
            DSC = DSC + 1 : DS(DSC) = "Current State of Relay Bank 4"

        End If
        ' Bit value 16 of the first word adds the largest group: 16 channels for each of devices
        ' 0, 1 and 2, first at 8-bit and then at 12-bit resolution, 96 entries in all. They are
        ' ordered by resolution, then device, then channel.
        If (AA And 16) = 16 Then
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 0"

            ' Within the 8-bit part, channel n of device d sits at offset 16 × d + n − 1 from the
            ' start of the group. For example, channel 1 of device 1 is at offset 16 and channel
            ' 16 of device 2 at offset 47.
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 1"

            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 2"


            ' The 12-bit entries repeat the 8-bit channel and device layout, offset by 48. For
            ' example, 12-bit channel 5 of device 2 sits at offset 48 + 32 + 4 = 84 within the
            ' 96-entry group.
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 0"

            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 1"

            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 2"

        End If

        ' Bit value 16 of the fourth word adds the same 96-entry layout for Port 2. Because this
        ' block comes last, it never shifts the position of any other entry.
        If (D And 16) = 16 Then
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 0"

            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 1"

            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 2"


            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 0"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 0"

            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 1"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 1"

            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 2"
            DSC = DSC + 1 : DS(DSC) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 2"

        End If

        ' The loop runs from 0 through DSC inclusive, copying every filled slot, including the
        ' placeholder. Each entry is appended to all sixteen controls in turn, so the same index
        ' selects the same data source in every control. Items.Add appends without clearing, so
        ' calling this on controls that already hold entries would list every entry again after
        ' the existing ones.
        For AA = 0 To DSC
            DS1.Items.Add(DS(AA))
            DS2.Items.Add(DS(AA))
            DS3.Items.Add(DS(AA))
            DS4.Items.Add(DS(AA))
            DS5.Items.Add(DS(AA))
            DS6.Items.Add(DS(AA))
            DS7.Items.Add(DS(AA))
            DS8.Items.Add(DS(AA))
            DS9.Items.Add(DS(AA))
            DS10.Items.Add(DS(AA))
            DS11.Items.Add(DS(AA))
            DS12.Items.Add(DS(AA))
            DS13.Items.Add(DS(AA))
            DS14.Items.Add(DS(AA))
            DS15.Items.Add(DS(AA))
            DS16.Items.Add(DS(AA))
        Next
    End Sub


End Class
