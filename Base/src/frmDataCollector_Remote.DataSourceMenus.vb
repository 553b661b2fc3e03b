' Builds the list of selectable data sources for the sixteen drop menus of the remote data
' collector form from port configuration values held by frmBASE. PopulateDropMenus copies those
' values into locals once and tests single bits of them to decide which hardware blocks to list.
' It appends each block's strings to a local array in a fixed order, after a leading placeholder.
' Current monitoring entries also read a stored value through GetEE and a channel count from
' frmBASE. The array, up to its last filled slot, is then appended to DS1 through DS16, so all
' sixteen menus get the same entries in the same order.
Imports Microsoft.Win32
Imports NCD
Imports System.Security.AccessControl

Partial Public Class frmDataCollector_Remote
    Inherits System.Windows.Forms.Form

#Region " Local Module Variables "


#End Region

#Region " Form and Control Events and Functions "


    ''' <summary>
    ''' Adds one entry per enabled source to each menu and returns nothing. It does not clear the
    ''' menus first, so it must run against empty menus, or a second call adds the whole list again
    ''' after the first. A source's position in a menu depends on which earlier blocks were enabled.
    ''' Adding, removing or reordering a block below shifts the index of every entry after it.
    ''' </summary>
    Public Sub PopulateDropMenus()

        'New method is to populate the drop menus real-time, based on what options are enabled in MasterGo (Base)
        Dim DataSources(1000) As String
        ' Index of the last slot filled, not a count. Each block increments it before writing, so
        ' after the placeholder it is 0, and the final loop uses it as an inclusive upper bound.
        ' With every flag set, 263 slots are filled (1 placeholder, 16+16 AD8, 8+8 contact banks,
        ' up to 8 current channels, 2 key fob, up to 8 sonar, 4 relay banks, 96+96 AD1216). The
        ' highest index reached is therefore 262, inside the 1001-slot array declared above.
        Dim i As Integer = 0

        ' Slot 0 always holds the placeholder, so it is the first entry of every menu even when no
        ' configuration bit is set. In that case i stays 0 and each menu receives only this one
        ' entry.
        DataSources(i) = "No Data Source Defined"

        ' The configuration values are read once into locals, so every test below works from one
        ' snapshot of frmBASE. Each value is treated as a set of bits: CBool(value And mask) is
        ' True when the masked result is nonzero. For example, a port 1 value of &H13 has bits
        ' &H1, &H2 and &H10 set. That adds the port 1 AD8, relay bank and AD1216 blocks, but not
        ' the contact closure (&H4) or current monitoring (&H80) blocks.
        Dim UXPPort1Config As Integer = frmBASE.UXPPort1Config
        Dim UXPPort1UtilityConfig As Integer = frmBASE.UXPPort1UtilityConfig
        Dim UXPPort2Config As Integer = frmBASE.UXPPort2Config
        Dim UXPPort1BusConfig As Integer = frmBASE.UXPPort1BusConfig
        Dim UXPPort2BusConfig As Integer = frmBASE.UXPPort2BusConfig


        ' Both are set from two bits of the port 2 value further down. Together they choose
        ' between no sonar entries, four port 1 channels, or eight channels across both ports.
        Dim SonarPort1 As Boolean = False
        Dim SonarPort2 As Boolean = False

        ' Bit &H2 of the port 1 value adds the sixteen AD8 entries for port 1. They are written as
        ' all eight 8-bit inputs followed by all eight 10-bit inputs, so each input's 10-bit entry
        ' sits exactly eight positions after its 8-bit entry.
        If CBool(UXPPort1Config And &H2) Then
            'Adding AD8 items;  items 1 though 8 are 8-bit, items 9 though 16 are 10-Bit values
            i += 1
            ' This is the first block after the placeholder, so it lands at index 1 whenever bit
            ' &H2 is set. The 8-bit inputs take indices 1 to 8 and the 10-bit inputs 9 to 16.
            DataSources(i) = "AD8 Port 1 Input 1 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 2 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 3 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 4 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 5 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 6 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 7 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 8 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 1 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 2 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 3 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 4 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 5 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 6 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 7 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 1 Input 8 (10-Bit)"
        End If

        ' Same sixteen-entry layout for port 2, driven by bit &H2 of the port 2 value. It starts
        ' at index 17 when the port 1 AD8 block is enabled and at index 1 when it is not.
        If CBool(UXPPort2Config And &H2) Then
            'Adding AD8 items;  items 1 though 8 are 8-bit, items 9 though 16 are 10-Bit values
            i += 1
            DataSources(i) = "AD8 Port 2 Input 1 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 2 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 3 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 4 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 5 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 6 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 7 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 8 (8-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 1 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 2 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 3 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 4 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 5 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 6 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 7 (10-Bit)"
            i += 1
            DataSources(i) = "AD8 Port 2 Input 8 (10-Bit)"
        End If

        ' Bit &H4 of the port 1 value adds eight contact closure entries for port 1, one per bank,
        ' numbered 1 to 8.
        If CBool(UXPPort1Config And &H4) Then
            'SCAN UXP contact closure inputs
            i += 1
            DataSources(i) = "SCAN UXP Port 1 Contact Closure Input Bank 1"
            i += 1
            DataSources(i) = "SCAN UXP Port 1 Contact Closure Input Bank 2"
            i += 1
            DataSources(i) = "SCAN UXP Port 1 Contact Closure Input Bank 3"
            i += 1
            DataSources(i) = "SCAN UXP Port 1 Contact Closure Input Bank 4"
            i += 1
            DataSources(i) = "SCAN UXP Port 1 Contact Closure Input Bank 5"
            i += 1
            DataSources(i) = "SCAN UXP Port 1 Contact Closure Input Bank 6"
            i += 1
            DataSources(i) = "SCAN UXP Port 1 Contact Closure Input Bank 7"
            i += 1
            DataSources(i) = "SCAN UXP Port 1 Contact Closure Input Bank 8"

        End If

        ' The port 2 contact closure banks use the same bit (&H4) of the port 2 value. They land
        ' directly after the port 1 banks when both are present.
        If CBool(UXPPort2Config And &H4) Then
            'SCAN UXP contact closure inputs
            i += 1
            DataSources(i) = "SCAN UXP Port 2 Contact Closure Input Bank 1"
            i += 1
            DataSources(i) = "SCAN UXP Port 2 Contact Closure Input Bank 2"
            i += 1
            DataSources(i) = "SCAN UXP Port 2 Contact Closure Input Bank 3"
            i += 1
            DataSources(i) = "SCAN UXP Port 2 Contact Closure Input Bank 4"
            i += 1
            DataSources(i) = "SCAN UXP Port 2 Contact Closure Input Bank 5"
            i += 1
            DataSources(i) = "SCAN UXP Port 2 Contact Closure Input Bank 6"
            i += 1
            DataSources(i) = "SCAN UXP Port 2 Contact Closure Input Bank 7"
            i += 1
            DataSources(i) = "SCAN UXP Port 2 Contact Closure Input Bank 8"
        End If

        ' Bit &H80 of the port 1 value is the only gate for current monitoring; the port 2 value
        ' is not checked. The value from GetEE(238) is turned into text and then into a Byte. If
        ' CByte cannot convert it, such as non-numeric text or a number above 255, an exception is
        ' raised here, before the final loop, so no menu receives any entry.
        If CBool(UXPPort1Config And &H80) Then
            'Adding current monitoring items
            Dim CMRVALUE As Byte = CByte(GetEE(238).ToString)



            ' Suffix added to every current monitoring entry to name the sensor range. It stays
            ' empty unless the stored value matches one of the three choices below.
            Dim CMRDATA As String = ""


            ' The Byte is compared against string literals, and Visual Basic converts the text to
            ' a number for the comparison. These lines therefore act as tests for 0, 1, 2 and 3.
            ' Any other value, for example 7, matches none of them and leaves the suffix empty.
            If CMRVALUE = "0" Then CMRDATA = ""
            If CMRVALUE = "1" Then CMRDATA = "ACS712ELCTR-05B 185mv per Amp"
            If CMRVALUE = "2" Then CMRDATA = "ACS712ELCTR-20A 100mv per Amp"
            If CMRVALUE = "3" Then CMRDATA = "ACS712ELCTR-30A 66mv per Amp"

            ' Each channel test is independent and compares against its own channel number. A
            ' CMR_Channels value of 3 adds channels 1, 2 and 3; a value of 0 or less adds none;
            ' any value above 8 still adds only eight. The label ends with a space before the
            ' suffix, so with an empty suffix the text is 'Current Monitoring RAW Value Channel 1
            ' ', trailing space included.
            If frmBASE.CMR_Channels >= 1 Then
                i += 1
                DataSources(i) = "Current Monitoring RAW Value Channel 1 " & CMRDATA
            End If

            If frmBASE.CMR_Channels >= 2 Then
                i += 1
                DataSources(i) = "Current Monitoring RAW Value Channel 2 " & CMRDATA
            End If

            If frmBASE.CMR_Channels >= 3 Then
                i += 1
                DataSources(i) = "Current Monitoring RAW Value Channel 3 " & CMRDATA
            End If

            If frmBASE.CMR_Channels >= 4 Then
                i += 1
                DataSources(i) = "Current Monitoring RAW Value Channel 4 " & CMRDATA
            End If
            If frmBASE.CMR_Channels >= 5 Then
                i += 1
                DataSources(i) = "Current Monitoring RAW Value Channel 5 " & CMRDATA
            End If
            If frmBASE.CMR_Channels >= 6 Then
                i += 1
                DataSources(i) = "Current Monitoring RAW Value Channel 6 " & CMRDATA
            End If
            If frmBASE.CMR_Channels >= 7 Then
                i += 1
                DataSources(i) = "Current Monitoring RAW Value Channel 7 " & CMRDATA
            End If
            ' Channel 8 is the last test, which caps this block at eight entries.
            If frmBASE.CMR_Channels >= 8 Then
                i += 1
                DataSources(i) = "Current Monitoring RAW Value Channel 8 " & CMRDATA
            End If

        End If

        ' Bit &H10 of the port 1 utility value adds a single 8-bit digital input entry labelled
        ' for port 1.
        If CBool(UXPPort1UtilityConfig And &H10) Then
            'Adding D8 Input item

            i += 1
            DataSources(i) = "AD8/UXP Port 1 8-Bit Digital Input (KeyFob)"
        End If

        ' The port 2 key fob entry is also controlled by the port 1 utility value, through its bit
        ' &H20. No port 2 utility value is read anywhere in this method.
        If CBool(UXPPort1UtilityConfig And &H20) Then
            'Adding D8 Input item

            i += 1
            DataSources(i) = "AD8/UXP Port 2 8-Bit Digital Input (KeyFob)"
        End If

        'Adding Sonar Items
        If CBool(UXPPort2Config And &H20) Then
            ' Bit &H20 of the port 2 value selects four sonar channels, all labelled as port 1.
            SonarPort1 = True
        End If

        ' Bit &H40 is tested second and overrides &H20: it sets SonarPort2 and clears SonarPort1.
        ' When both bits are set, for example a port 2 value of &H60, the eight-entry branch below
        ' runs instead of the four-entry one, so the port 1 channels are not listed twice.
        If CBool(UXPPort2Config And &H40) Then
            SonarPort2 = True
            SonarPort1 = False
        End If

        ' Only one branch can run because the second sits in the Else. This branch adds four
        ' entries and the other adds eight.
        If SonarPort1 Then
            'Adding SONAR items
            i += 1
            DataSources(i) = "Sonar Port 1 Channel 1"
            i += 1
            DataSources(i) = "Sonar Port 1 Channel 2"
            i += 1
            DataSources(i) = "Sonar Port 1 Channel 3"
            i += 1
            DataSources(i) = "Sonar Port 1 Channel 4"

        Else
            ' Reached only when bit &H40 was set. It repeats the four port 1 channels and then
            ' adds four port 2 channels, so the port 1 entries keep the same relative positions
            ' whichever sonar bit enabled them.
            If SonarPort2 Then

                i += 1
                DataSources(i) = "Sonar Port 1 Channel 1"
                i += 1
                DataSources(i) = "Sonar Port 1 Channel 2"
                i += 1
                DataSources(i) = "Sonar Port 1 Channel 3"
                i += 1
                DataSources(i) = "Sonar Port 1 Channel 4"
                i += 1
                DataSources(i) = "Sonar Port 2 Channel 1"
                i += 1
                DataSources(i) = "Sonar Port 2 Channel 2"
                i += 1
                DataSources(i) = "Sonar Port 2 Channel 3"
                i += 1
                DataSources(i) = "Sonar Port 2 Channel 4"

            End If
        End If


        ' Bit &H1 of the port 1 value adds four relay bank state entries. List order follows the
        ' order of these blocks, not the bit values, which is why this lowest bit appears after
        ' the sonar entries.
        If CBool(UXPPort1Config And &H1) Then
            i += 1
            DataSources(i) = "Current State of Relay Bank 1"
            i += 1
            DataSources(i) = "Current State of Relay Bank 2"
            i += 1
            DataSources(i) = "Current State of Relay Bank 3"
            i += 1
            DataSources(i) = "Current State of Relay Bank 4"
        End If

        ' Bit &H10 of the port 1 value adds ninety-six AD1216 entries: three devices numbered 0 to
        ' 2, sixteen channels each, first at 8-bit and then at 12-bit resolution. Within each
        ' resolution, the channel number changes fastest and the device number slowest.
        If CBool(UXPPort1Config And &H10) Then
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 1 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 2 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 3 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 4 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 5 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 6 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 7 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 8 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 9 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 10 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 11 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 12 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 13 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 14 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 15 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 8-Bit A/D Channel 16 Device 2"

            ' The 12-bit group starts 48 entries after the first 8-bit entry, so every channel and
            ' device's 12-bit entry sits exactly 48 positions after its 8-bit entry. Continuing
            ' the &H13 example for port 1, with every other value zero: AD8 takes indices 1 to 16,
            ' relay banks 17 to 20, the 8-bit group 21 to 68 and the 12-bit group 69 to 116.
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 1 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 2 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 3 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 4 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 5 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 6 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 7 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 8 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 9 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 10 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 11 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 12 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 13 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 14 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 15 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 1 12-Bit A/D Channel 16 Device 2"

        End If

        ' Bit &H10 of the port 2 value adds the matching ninety-six entries for port 2, in the
        ' same device, channel and resolution order. Because this is the last block, it ends the
        ' list whenever it is enabled.
        If CBool(UXPPort2Config And &H10) Then
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 1 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 2 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 3 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 4 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 5 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 6 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 7 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 8 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 9 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 10 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 11 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 12 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 13 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 14 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 15 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 8-Bit A/D Channel 16 Device 2"

            ' As in the port 1 block, each 12-bit entry sits 48 positions after the 8-bit entry
            ' for the same channel and device.
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 0"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 1"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 1 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 2 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 3 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 4 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 5 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 6 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 7 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 8 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 9 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 10 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 11 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 12 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 13 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 14 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 15 Device 2"
            i += 1
            DataSources(i) = "AD1216 UXP Port 2 12-Bit A/D Channel 16 Device 2"
        End If

        ' Copies slots 0 through i, inclusive, into every menu; slots above i are never written
        ' and never read. In the &H13 example i ends at 116, so each of the sixteen menus receives
        ' 117 entries, placeholder included.
        For i2 As Integer = 0 To i
            ' Every menu receives the same string at the same step. Provided the menus started
            ' empty, a given index then refers to the same source in all sixteen menus.
            DS1.Items.Add(DataSources(i2))
            DS2.Items.Add(DataSources(i2))
            DS3.Items.Add(DataSources(i2))
            DS4.Items.Add(DataSources(i2))
            DS5.Items.Add(DataSources(i2))
            DS6.Items.Add(DataSources(i2))
            DS7.Items.Add(DataSources(i2))
            DS8.Items.Add(DataSources(i2))
            DS9.Items.Add(DataSources(i2))
            DS10.Items.Add(DataSources(i2))
            DS11.Items.Add(DataSources(i2))
            DS12.Items.Add(DataSources(i2))
            DS13.Items.Add(DataSources(i2))
            DS14.Items.Add(DataSources(i2))
            DS15.Items.Add(DataSources(i2))
            DS16.Items.Add(DataSources(i2))

        Next

    End Sub


#End Region

End Class
