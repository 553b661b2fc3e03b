' Provides a numbered list of event action labels, bit, hex and BCD helpers, and routines that
' probe a controller over an NCDComponent link. It also holds a 256-byte EEPROM image that can be
' saved to disk, loaded back and pushed to the device in 16-byte blocks. The EEPROMIO.EEPROM field
' is the shared state: the load routines replace it, SaveFile writes it with a length header and a
' checksum, and the To_Chip routines send slices of it. Each slice is followed by a one-byte
' checksum, and the send is retried up to four times until the device answers &H55. The probe
' routines in DeviceInitialization read one reply byte and treat &H55 and &H56 as signs of a live
' controller. Discover_Baud_Rate can change the BaudRate of the component it is given.
Option Explicit On

Imports System.Threading
Imports System.Reflection
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms
Imports System.IO.Ports

Imports NCD

Partial Public Class NCDLib
#Region "Reactor Related Classes"
#Region "Master Event List"
    Partial Public Class ReactorV2
        'partial class 5
        Public Class MasterEventList
            ''' <summary>
            ''' EventListSize_Base equals 231, the index of the last label before the three "   N/A
            ''' " placeholders. EventListSize_All is the highest index that EventList fills.
            ''' </summary>
            Public Shared EventListSize_Base As Integer = 231
            ''' <summary>
            ''' This value sets the upper bound of the array in EventList, so it must stay at least
            ''' 240. A smaller value makes the later assignments throw IndexOutOfRangeException.
            ''' Both fields are writable shared state.
            ''' </summary>
            Public Shared EventListSize_All As Integer = 240
            ''' <summary>
            ''' Builds a new 241-element array on every call: the index is the event number and the
            ''' element is its display label. The function has no As clause, so the String array
            ''' comes back typed as Object.
            ''' </summary>
            Public Shared Function EventList()
                Dim Events(EventListSize_All) As String
                ' Index 0 is the no-action entry. The numbered runs of labels start right after
                ' it.
                Events(0) = "Do Nothing"
                ' Counter actions come in runs of 16: Increase Counter n sits at n, Decrease
                ' Counter n at 16 + n and Reset Counter n at 32 + n, so Reset Counter 5 is 37.
                Events(1) = "Increase Counter 1"
                Events(2) = "Increase Counter 2"
                Events(3) = "Increase Counter 3"
                Events(4) = "Increase Counter 4"
                Events(5) = "Increase Counter 5"
                Events(6) = "Increase Counter 6"
                Events(7) = "Increase Counter 7"
                Events(8) = "Increase Counter 8"
                Events(9) = "Increase Counter 9"
                Events(10) = "Increase Counter 10"
                Events(11) = "Increase Counter 11"
                Events(12) = "Increase Counter 12"
                Events(13) = "Increase Counter 13"
                Events(14) = "Increase Counter 14"
                Events(15) = "Increase Counter 15"
                Events(16) = "Increase Counter 16"
                Events(17) = "Decrease Counter 1"
                Events(18) = "Decrease Counter 2"
                Events(19) = "Decrease Counter 3"
                Events(20) = "Decrease Counter 4"
                Events(21) = "Decrease Counter 5"
                Events(22) = "Decrease Counter 6"
                Events(23) = "Decrease Counter 7"
                Events(24) = "Decrease Counter 8"
                Events(25) = "Decrease Counter 9"
                Events(26) = "Decrease Counter 10"
                Events(27) = "Decrease Counter 11"
                Events(28) = "Decrease Counter 12"
                Events(29) = "Decrease Counter 13"
                Events(30) = "Decrease Counter 14"
                Events(31) = "Decrease Counter 15"
                Events(32) = "Decrease Counter 16"
                Events(33) = "Reset Counter 1"
                Events(34) = "Reset Counter 2"
                Events(35) = "Reset Counter 3"
                Events(36) = "Reset Counter 4"
                Events(37) = "Reset Counter 5"
                Events(38) = "Reset Counter 6"
                Events(39) = "Reset Counter 7"
                Events(40) = "Reset Counter 8"
                Events(41) = "Reset Counter 9"
                Events(42) = "Reset Counter 10"
                Events(43) = "Reset Counter 11"
                Events(44) = "Reset Counter 12"
                Events(45) = "Reset Counter 13"
                Events(46) = "Reset Counter 14"
                Events(47) = "Reset Counter 15"
                Events(48) = "Reset Counter 16"
                ' Timers follow the same pattern: Trigger Timer n is 48 + n and Cancel Timer n is
                ' 64 + n, so Cancel Timer 3 is 67.
                Events(49) = "Trigger Timer 1"
                Events(50) = "Trigger Timer 2"
                Events(51) = "Trigger Timer 3"
                Events(52) = "Trigger Timer 4"
                Events(53) = "Trigger Timer 5"
                Events(54) = "Trigger Timer 6"
                Events(55) = "Trigger Timer 7"
                Events(56) = "Trigger Timer 8"
                Events(57) = "Trigger Timer 9"
                Events(58) = "Trigger Timer 10"
                Events(59) = "Trigger Timer 11"
                Events(60) = "Trigger Timer 12"
                Events(61) = "Trigger Timer 13"
                Events(62) = "Trigger Timer 14"
                Events(63) = "Trigger Timer 15"
                Events(64) = "Trigger Timer 16"
                Events(65) = "Cancel Timer 1"
                Events(66) = "Cancel Timer 2"
                Events(67) = "Cancel Timer 3"
                Events(68) = "Cancel Timer 4"
                Events(69) = "Cancel Timer 5"
                Events(70) = "Cancel Timer 6"
                Events(71) = "Cancel Timer 7"
                Events(72) = "Cancel Timer 8"
                Events(73) = "Cancel Timer 9"
                Events(74) = "Cancel Timer 10"
                Events(75) = "Cancel Timer 11"
                Events(76) = "Cancel Timer 12"
                Events(77) = "Cancel Timer 13"
                Events(78) = "Cancel Timer 14"
                Events(79) = "Cancel Timer 15"
                Events(80) = "Cancel Timer 16"
                ' Relay runs cover 32 relays each: Turn On Relay n is 80 + n, Turn Off Relay n is
                ' 112 + n and Toggle Relay n is 144 + n, so toggling relay 20 is 164.
                Events(81) = "Turn On Relay 1"
                Events(82) = "Turn On Relay 2"
                Events(83) = "Turn On Relay 3"
                Events(84) = "Turn On Relay 4"
                Events(85) = "Turn On Relay 5"
                Events(86) = "Turn On Relay 6"
                Events(87) = "Turn On Relay 7"
                Events(88) = "Turn On Relay 8"
                Events(89) = "Turn On Relay 9"
                Events(90) = "Turn On Relay 10"
                Events(91) = "Turn On Relay 11"
                Events(92) = "Turn On Relay 12"
                Events(93) = "Turn On Relay 13"
                Events(94) = "Turn On Relay 14"
                Events(95) = "Turn On Relay 15"
                Events(96) = "Turn On Relay 16"
                Events(97) = "Turn On Relay 17"
                Events(98) = "Turn On Relay 18"
                Events(99) = "Turn On Relay 19"
                Events(100) = "Turn On Relay 20"
                Events(101) = "Turn On Relay 21"
                Events(102) = "Turn On Relay 22"
                Events(103) = "Turn On Relay 23"
                Events(104) = "Turn On Relay 24"
                Events(105) = "Turn On Relay 25"
                Events(106) = "Turn On Relay 26"
                Events(107) = "Turn On Relay 27"
                Events(108) = "Turn On Relay 28"
                Events(109) = "Turn On Relay 29"
                Events(110) = "Turn On Relay 30"
                Events(111) = "Turn On Relay 31"
                Events(112) = "Turn On Relay 32"
                Events(113) = "Turn Off Relay 1"
                Events(114) = "Turn Off Relay 2"
                Events(115) = "Turn Off Relay 3"
                Events(116) = "Turn Off Relay 4"
                Events(117) = "Turn Off Relay 5"
                Events(118) = "Turn Off Relay 6"
                Events(119) = "Turn Off Relay 7"
                Events(120) = "Turn Off Relay 8"
                Events(121) = "Turn Off Relay 9"
                Events(122) = "Turn Off Relay 10"
                Events(123) = "Turn Off Relay 11"
                Events(124) = "Turn Off Relay 12"
                Events(125) = "Turn Off Relay 13"
                Events(126) = "Turn Off Relay 14"
                Events(127) = "Turn Off Relay 15"
                Events(128) = "Turn Off Relay 16"
                Events(129) = "Turn Off Relay 17"
                Events(130) = "Turn Off Relay 18"
                Events(131) = "Turn Off Relay 19"
                Events(132) = "Turn Off Relay 20"
                Events(133) = "Turn Off Relay 21"
                Events(134) = "Turn Off Relay 22"
                Events(135) = "Turn Off Relay 23"
                Events(136) = "Turn Off Relay 24"
                Events(137) = "Turn Off Relay 25"
                Events(138) = "Turn Off Relay 26"
                Events(139) = "Turn Off Relay 27"
                Events(140) = "Turn Off Relay 28"
                Events(141) = "Turn Off Relay 29"
                Events(142) = "Turn Off Relay 30"
                Events(143) = "Turn Off Relay 31"
                Events(144) = "Turn Off Relay 32"
                Events(145) = "Toggle the State of Relay 1"
                Events(146) = "Toggle the State of Relay 2"
                Events(147) = "Toggle the State of Relay 3"
                Events(148) = "Toggle the State of Relay 4"
                Events(149) = "Toggle the State of Relay 5"
                Events(150) = "Toggle the State of Relay 6"
                Events(151) = "Toggle the State of Relay 7"
                Events(152) = "Toggle the State of Relay 8"
                Events(153) = "Toggle the State of Relay 9"
                Events(154) = "Toggle the State of Relay 10"
                Events(155) = "Toggle the State of Relay 11"
                Events(156) = "Toggle the State of Relay 12"
                Events(157) = "Toggle the State of Relay 13"
                Events(158) = "Toggle the State of Relay 14"
                Events(159) = "Toggle the State of Relay 15"
                Events(160) = "Toggle the State of Relay 16"
                Events(161) = "Toggle the State of Relay 17"
                Events(162) = "Toggle the State of Relay 18"
                Events(163) = "Toggle the State of Relay 19"
                Events(164) = "Toggle the State of Relay 20"
                Events(165) = "Toggle the State of Relay 21"
                Events(166) = "Toggle the State of Relay 22"
                Events(167) = "Toggle the State of Relay 23"
                Events(168) = "Toggle the State of Relay 24"
                Events(169) = "Toggle the State of Relay 25"
                Events(170) = "Toggle the State of Relay 26"
                Events(171) = "Toggle the State of Relay 27"
                Events(172) = "Toggle the State of Relay 28"
                Events(173) = "Toggle the State of Relay 29"
                Events(174) = "Toggle the State of Relay 30"
                Events(175) = "Toggle the State of Relay 31"
                Events(176) = "Toggle the State of Relay 32"

                ' Flashing covers only relays 1 to 16: Flash Relay n is 176 + n and Cancel Flash
                ' Relay n is 192 + n.
                Events(177) = "Flash Relay 1"
                Events(178) = "Flash Relay 2"
                Events(179) = "Flash Relay 3"
                Events(180) = "Flash Relay 4"
                Events(181) = "Flash Relay 5"
                Events(182) = "Flash Relay 6"
                Events(183) = "Flash Relay 7"
                Events(184) = "Flash Relay 8"
                Events(185) = "Flash Relay 9"
                Events(186) = "Flash Relay 10"
                Events(187) = "Flash Relay 11"
                Events(188) = "Flash Relay 12"
                Events(189) = "Flash Relay 13"
                Events(190) = "Flash Relay 14"
                Events(191) = "Flash Relay 15"
                Events(192) = "Flash Relay 16"

                Events(193) = "Cancel Flash Relay 1"
                Events(194) = "Cancel Flash Relay 2"
                Events(195) = "Cancel Flash Relay 3"
                Events(196) = "Cancel Flash Relay 4"
                Events(197) = "Cancel Flash Relay 5"
                Events(198) = "Cancel Flash Relay 6"
                Events(199) = "Cancel Flash Relay 7"
                Events(200) = "Cancel Flash Relay 8"
                Events(201) = "Cancel Flash Relay 9"
                Events(202) = "Cancel Flash Relay 10"
                Events(203) = "Cancel Flash Relay 11"
                Events(204) = "Cancel Flash Relay 12"
                Events(205) = "Cancel Flash Relay 13"
                Events(206) = "Cancel Flash Relay 14"
                Events(207) = "Cancel Flash Relay 15"
                Events(208) = "Cancel Flash Relay 16"

                ' Bank-wide actions cover four banks: all off in bank b is 208 + b and all on in
                ' bank b is 212 + b.
                Events(209) = "Turn Off All Relays in Bank 1"
                Events(210) = "Turn Off All Relays in Bank 2"
                Events(211) = "Turn Off All Relays in Bank 3"
                Events(212) = "Turn Off All Relays in Bank 4"

                Events(213) = "Turn On All Relays in Bank 1"
                Events(214) = "Turn On All Relays in Bank 2"
                Events(215) = "Turn On All Relays in Bank 3"
                Events(216) = "Turn On All Relays in Bank 4"

                ' Lifetime Counter n is 216 + n, and there are only four such counters.
                Events(217) = "Increase Lifetime Counter 1"
                Events(218) = "Increase Lifetime Counter 2"
                Events(219) = "Increase Lifetime Counter 3"
                Events(220) = "Increase Lifetime Counter 4"


                ' Indexes 221 through 231 are single actions with no numbered run. The last of
                ' them, 231, is the value held in EventListSize_Base.
                Events(221) = "Send Push Notification"
                Events(222) = "Halt Ixbelio Processing"
                Events(223) = "Resume Ixbelio Processing"

                Events(224) = "Clear Reactor Relays and Priorities"

                Events(225) = "Clear ProXR Relays and Priorities"

                Events(226) = "Clear Reactor and ProXR Relays and Priorities"

                Events(227) = "Turn Off Ixbelio Holiday Mode"
                Events(228) = "Turn On Ixbelio Holiday Mode"

                Events(229) = "Manually Refresh ProXR Relay Status (ProXR)"
                Events(230) = "Automatic Relay Refreshing ON (ProXR)"
                Events(231) = "Automatic Relay Refreshing OFF (ProXR)"

                ' Indexes 232 to 234 keep placeholder labels, so Reboot Controller and the entries
                ' after it stay at fixed positions in the array.
                Events(232) = "   N/A  "
                Events(233) = "   N/A  "
                Events(234) = "   N/A  "
                Events(235) = "Reboot Controller"

                ' Copy to Relay Bank b is 235 + b, for banks 1 to 4.
                Events(236) = "Copy 8-Bit Sensor Value Directly to Relay Bank 1"
                Events(237) = "Copy 8-Bit Sensor Value Directly to Relay Bank 2"
                Events(238) = "Copy 8-Bit Sensor Value Directly to Relay Bank 3"
                Events(239) = "Copy 8-Bit Sensor Value Directly to Relay Bank 4"


                ' Trap Sensor fills the last slot, index 240, which equals EventListSize_All.
                Events(240) = "Trap Sensor"

                Return Events
            End Function
        End Class
        ' end for an MasterEventList
    End Class
#End Region
#End Region
#Region "General Use Classes"
    ''' <summary>
    ''' Stateless shared helpers. Inside NCDLib the name Math refers to this class, so the BCD code
    ''' writes System.Math.Floor in full, and the EEPROM code's Math.GetLSB resolves to the method
    ''' here.
    ''' </summary>
    Public Class Math
#Region "Bit operations"
        ''' <summary>
        ''' [ON] has the numeric value 0 and Off has the value 1. SetBitEnum hands that number
        ''' straight to SetBit as the bit to write.
        ''' </summary>
        Public Enum enumBitValue
            [ON]
            Off
        End Enum
        ''' <summary>
        ''' Returns the high byte of a 16-bit value: &amp;H1234 gives &amp;H12. The shift leaves at
        ''' most eight bits, so CByte cannot overflow.
        ''' </summary>
        Public Shared Function GetMSB(ByVal V As UShort) As Byte
            Dim rtn As Byte = Nothing

            rtn = CByte(V >> 8)
            Return rtn
        End Function
        ''' <summary>
        ''' Keeps only bits 0 to 7, so &amp;H1234 gives &amp;H34.
        ''' </summary>
        Public Shared Function GetLSB(ByVal V As UShort) As Byte
            Dim rtn As Byte = 0
            rtn = CByte(V And &HFF)
            Return rtn
        End Function
        ''' <summary>
        ''' Checks pos, then passes the enum's numeric value (0 for [ON], 1 for Off) as the bit
        ''' value. Because v is ByVal here, only the returned byte carries the change.
        ''' </summary>
        Public Shared Function SetBitEnum(ByVal v As Byte, ByVal pos As Byte, ByVal bitValue As enumBitValue) As Byte
            If pos > 7 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            End If
            Return SetBit(v, pos, bitValue)
        End Function
        ''' <summary>
        ''' Returns 1 if bit pos is set and 0 if not, counting from the least significant bit:
        ''' GetBit(&amp;B0100, 2) is 1. A position above 7 throws ArgumentOutOfRangeException.
        ''' </summary>
        Public Shared Function GetBit(v As Byte, pos As Byte) As Byte
            If (pos < 0) OrElse (pos > 7) Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            End If
            Dim rtn As Byte = v
            ' For positions 0 to 7 the shifted value is at most 128, so it fits in a Byte.
            Dim mask As Byte = CByte(1 << pos)
            rtn = v And mask
            ' Any nonzero masked result becomes 1, so callers only ever see 0 or 1.
            If rtn > 0 Then rtn = 1
            Return rtn
        End Function
        ''' <summary>
        ''' 16-bit form of GetBit for positions 0 to 15. The 0 or 1 held in the UInt16 result is
        ''' narrowed to Byte on return.
        ''' </summary>
        Public Shared Function GetBit16(v As UInt16, pos As Byte) As Byte
            If pos > 15 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 15")
            End If
            Dim rtn As UInt16 = v
            Dim mask As UInt16 = CUShort(1 << pos)
            rtn = v And mask
            If rtn > 0 Then rtn = 1
            Return rtn
        End Function
        ''' <summary>
        ''' Writes bitValue, which must be 0 or 1, into bit pos of v. It updates v through ByRef and
        ''' also returns the new byte.
        ''' </summary>
        Public Shared Function SetBit(ByRef v As Byte, pos As Byte, bitValue As Byte) As Byte
            If pos > 7 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 7")
            End If
            If bitValue > 1 Then
                Throw New ArgumentOutOfRangeException("Bit Value", bitValue, "Bit Value should range from 0 to 1")
            End If

            Dim rtn As Byte = v
            Dim mask As Byte = CByte(1 << pos)
            ''set bit to 1
            rtn = v Or mask
            ''clear the bit to 0
            rtn = rtn - mask
            ' After the OR and the subtraction the bit at pos is 0 whatever its old state was.
            ' Adding bitValue << pos sets it only when bitValue is 1. Example: v = &B1010, pos 1,
            ' bitValue 0 gives 1010, then 1000, then 1000; with bitValue 1 it ends at 1010.
            mask = CByte(bitValue << pos And &HFF)
            rtn = rtn + mask
            v = rtn
            Return rtn
        End Function
        ''' <summary>
        ''' Uses the same clear-then-add steps as SetBit over 16 bits. v is updated ByRef and the
        ''' result is also returned.
        ''' </summary>
        Public Shared Function SetBit16(ByRef v As UInt16, pos As Byte, bitValue As Byte) As UInt16
            If pos > 15 Then
                Throw New ArgumentOutOfRangeException("Position", pos, "Position should range from 0 to 15")
            End If
            If bitValue > 1 Then
                Throw New ArgumentOutOfRangeException("Bit Value", bitValue, "Bit Value should range from 0 to 1")
            End If

            Dim rtn As UInt16 = v
            Dim mask As UInt16 = CUShort(1 << pos)
            ''set bit to 1
            rtn = v Or mask
            ''clear the bit to 0
            rtn = rtn - mask
            ' The shift is done in Integer, so at pos 15 the value 32768 still fits when it is
            ' stored in the UInt16 mask.
            mask = CInt(bitValue) << pos
            rtn = rtn + mask
            v = rtn
            Return rtn
        End Function
#End Region
#Region "convert decimal number to binary/hex string"
        ''Convert decimal number to binary string
        Public Shared Function DecToBinaryString(V As Byte) As String
            ' Appends bit 0 first, so the least significant bit leads: 6 (00000110) becomes
            ' "01100000".
            Dim rtn As String = String.Empty
            For i As Integer = 0 To 7
                If GetBit(V, CByte(i)) = 0 Then
                    rtn += "0"
                Else
                    rtn += "1"
                End If
            Next
            Return rtn
        End Function
        ''' <summary>
        ''' Walks bits 7 down to 0, giving the usual most-significant-first text: 6 becomes
        ''' "00000110". The result is always eight characters.
        ''' </summary>
        Public Shared Function DecToBinaryStringStandard(V As Byte) As String
            Dim rtn As String = String.Empty
            For i As Integer = 7 To 0 Step -1
                If GetBit(V, CByte(i)) = 0 Then
                    rtn += "0"
                Else
                    rtn += "1"
                End If
            Next
            Return rtn
        End Function
        ''' <summary>
        ''' Convert.ToByte with base 2 throws on any character other than 0 or 1, or on a value
        ''' above 255. It reads the most-significant-first order of DecToBinaryStringStandard, not
        ''' the reversed order of DecToBinaryString.
        ''' </summary>
        Public Shared Function BinaryStringToDec(V As String) As Byte
            Return Convert.ToByte(V, 2)
        End Function
        ''' <summary>
        ''' Always returns two uppercase digits: 10 gives "0A".
        ''' </summary>
        Public Shared Function DecToHexString(V As Byte) As String
            Return V.ToString("X2")
        End Function
        ''' <summary>
        ''' AllowHexSpecifier accepts bare hex digits only, so "0A" parses, but a "0x" prefix or
        ''' surrounding spaces make Byte.Parse throw.
        ''' </summary>
        Public Shared Function HexStringToDec(V As String) As Byte
            Return Byte.Parse(V, System.Globalization.NumberStyles.AllowHexSpecifier)
        End Function
#End Region
#Region "BCD conversion"
        ''' <summary>
        ''' Packs the tens digit into the high nibble and the units digit into the low nibble: 42
        ''' gives 4 * 16 + 2 = 66, which is &amp;H42. v / 10 is floating-point division, so Floor is
        ''' needed to drop the fraction. Inputs 0 to 99 produce valid packed digits.
        ''' </summary>
        Public Shared Function ConvertToBCD(v As Byte) As Byte
            Dim nib_01 As Byte = CByte(System.Math.Floor(v / 10))
            Dim nib_02 As Byte = CByte(v Mod 10)
            Return CByte(nib_01 * 16 + nib_02)
        End Function
        ''' <summary>
        ''' Reverses ConvertToBCD: &amp;H42 (66) gives Floor(66 / 16) = 4 and 66 Mod 16 = 2, so the
        ''' result is 4 * 10 + 2 = 42.
        ''' </summary>
        Public Shared Function ConvertFromBCD(v As Byte) As Byte
            Dim nib_01 As Byte = CByte(System.Math.Floor(v / 16))
            Dim nib_02 As Byte = CByte(v Mod 16)
            Return CByte(nib_01 * 10 + nib_02)
        End Function
#End Region
    End Class
    Public Class FileIO
        Public Shared Function SaveDialog()

        End Function
        Public Shared Function LoadDialog()

        End Function
        Public Shared Function SaveQuiet()

        End Function
        Public Shared Function LoadQuiet()

        End Function
        Public Shared Function CheckFileExistance()

        End Function
    End Class
    ''' <summary>
    ''' Probes a controller through an NCDComponent. Test_2WAY_RAW and Test_For_Configuration_Mode
    ''' send the &amp;HFE &amp;H21 pair and read one reply byte, which callers compare with &amp;H55
    ''' and &amp;H56.
    ''' </summary>
    Public Class DeviceInitialization
        ''' <summary>
        ''' Tries the port's current baud rate, then 57600, then 9600, and stops at the first rate
        ''' that yields &amp;H55 or &amp;H56. Each rate is probed twice, and only the second reply
        ''' is kept. If no rate answers, the function reaches its end and returns the default False.
        ''' </summary>
        Public Shared Function Discover_Baud_Rate(ByRef _aldavo As NCD.NCDComponent) As Boolean
            Dim reply As Boolean = False
            Dim reply_byte As Integer = 0
            reply_byte = Test_2WAY_RAW(_aldavo)
            reply_byte = Test_2WAY_RAW(_aldavo)

            ' Either value counts as a live controller at this rate; which of the two arrived does
            ' not matter here.
            If reply_byte = &H55 Or reply_byte = &H56 Then
                reply = True
                Return reply
            End If
            ' Setting BaudRate changes the caller's component, so whichever rate was last tried
            ' stays in effect after return, which is 9600 when every probe fails.
            _aldavo.BaudRate = 57600

            reply_byte = Test_2WAY_RAW(_aldavo)
            reply_byte = Test_2WAY_RAW(_aldavo)
            If reply_byte = &H55 Or reply_byte = &H56 Then
                reply = True
                Return reply
            End If
            _aldavo.BaudRate = 9600

            reply_byte = Test_2WAY_RAW(_aldavo)
            reply_byte = Test_2WAY_RAW(_aldavo)
            If reply_byte = &H55 Or reply_byte = &H56 Then
                reply = True
                Return reply
            End If
        End Function
        ''' <summary>
        ''' Sends &amp;HFE &amp;HF6, waits 10 ms and reads four bytes. Only the first byte is
        ''' tested: values from &amp;H40 to &amp;H45 inclusive count as a compatible controller. Any
        ''' other value shows a blocking message box before False is returned.
        ''' </summary>
        Public Shared Function Test_Compatibility(ByRef _aldavo As NCD.NCDComponent) As Boolean
            Dim reply As Boolean = False
            Dim reply_byte As Integer = 0
            Dim p0 As Integer
            Dim p1 As Integer
            Dim p2 As Integer
            Dim p3 As Integer

            _aldavo.Purge()
            Threading.Thread.Sleep(10)
            WriteBytes(_aldavo, 1, {&HFE, &HF6})
            _aldavo.SetTcpWritePace(1)
            _aldavo.Flush()
            Threading.Thread.Sleep(10)


            p0 = _aldavo.ReadByte
            p1 = _aldavo.ReadByte
            p2 = _aldavo.ReadByte
            p3 = _aldavo.ReadByte

            If p0 >= &H40 And p0 <= &H45 Then
                reply = True
            Else
                MsgBox("This software is not designed to work with the controller you are using.", MsgBoxStyle.OkOnly)
            End If

            Return reply
        End Function

        ''' <summary>
        ''' Returns the first byte read after the &amp;HFE &amp;H21 probe. It returns an Integer so
        ''' callers can compare it directly with &amp;H55 and &amp;H56.
        ''' </summary>
        Public Shared Function Test_2WAY_RAW(ByRef _aldavo As NCD.NCDComponent) As Integer
            Dim reply_byte As Integer = 0

            _aldavo.Purge()
            WriteBytes(_aldavo, 1, {&HFE, &H21})
            _aldavo.SetTcpWritePace(1)
            _aldavo.Flush()

            reply_byte = _aldavo.ReadByte
            Return reply_byte
        End Function
        ''' <summary>
        ''' Returns False at once, with no message, when the link is closed. Otherwise it probes up
        ''' to four times and leaves the loop early on &amp;H55 or &amp;H56. &amp;H56 is the only
        ''' reply that returns True; &amp;H55 and any other final byte each show a blocking message
        ''' and return False.
        ''' </summary>
        Public Shared Function Test_For_Configuration_Mode(ByRef _aldavo As NCD.NCDComponent) As Boolean
            Dim reply As Boolean = False
            Dim reply_byte As Integer
            Dim count As Integer = 0
            If Not _aldavo.IsOpen Then
                Return False
            End If

            Do
                _aldavo.Purge()
                WriteBytes(_aldavo, 1, {&HFE, &H21})
                _aldavo.SetTcpWritePace(1)
                _aldavo.Flush()

                ' A pass that gets neither value counts as one failed attempt. After four passes,
                ' the last byte read decides which message appears below.
                reply_byte = _aldavo.ReadByte
                If (reply_byte = &H55) OrElse (reply_byte = &H56) Then Exit Do

                count = count + 1
            Loop While count < 4

            ' This check must come before the &H56 test, because that test's Else branch would
            ' otherwise show the communication-failure message for &H55.
            If reply_byte = &H55 Then
                MsgBox("Cannot Save.  Controller is in Runtime Mode and Must be Set to Program Mode.  Move PGM/RUN Jumpter to PGM positon and Try Again.")
                reply = False
                Return reply
            End If

            If reply_byte = &H56 Then
                reply = True
                Return reply
            Else
                MsgBox("Unable to Communicate with Controller.")
                reply = False
                Return reply
            End If
        End Function
        Public Shared Function SerialPortDialog()

        End Function
        Public Shared Function ZigBee_S1Dialog()

        End Function
        Public Shared Function ZB_S2Dialog()

        End Function
        Public Shared Function XSC_Dialog()

        End Function
        Public Shared Function DM_Dialog()

        End Function
    End Class

    Partial Public Class EEPROMIO
        ''' <summary>
        ''' Filter shared by both file dialogs: *.aldavo files first, then all files.
        ''' </summary>
        Const Filter = "ALDAVO EEPROM FILES(*.aldavo)|*.aldavo|All Files(*.*)|*.*"
        ''' <summary>
        ''' Default name offered by LoadDialog. SaveDialog and GetDefaultALDAVOFilePath spell the
        ''' name separately.
        ''' </summary>
        Const DefaultFilename = "EEPROM.aldavo"
        ''' <summary>
        ''' The 256-byte image, indexes 0 to 255. Block b covers indexes b * 16 to b * 16 + 15, so
        ''' blocks 0 to 15 span the whole array.
        ''' </summary>
        Public EEPROM(255) As Byte

#Region "Disk IO"
        ''' <summary>
        ''' The dialog opens in the program's folder. Me.EEPROM is written only when the user clicks
        ''' OK, and any exception from SaveFile passes to the caller. Cancelling returns False.
        ''' </summary>
        Public Function SaveDialog() As Boolean
            Dim ok As Boolean = False
            Dim mysavedialog As New SaveFileDialog
            mysavedialog.InitialDirectory = GetDefaultALDAVOFileFolder()
            mysavedialog.Filter = Filter
            mysavedialog.FileName = "EEPROM.ALDAVO"

            If mysavedialog.ShowDialog() = DialogResult.OK Then
                Me.SaveFile(mysavedialog.FileName, Me.EEPROM)
                ok = True
            Else
                ok = False
            End If

            Return ok

        End Function
        ''' <summary>
        ''' Writes the image to the fixed default path in the program's folder without asking, and
        ''' replaces any existing file there.
        ''' </summary>
        Public Sub SaveFileQuite()
            Dim strFilename As String = GetDefaultALDAVOFilePath()
            SaveFile(strFilename, EEPROM)
        End Sub

        ''' <summary>
        ''' File layout: an Int32 format value of 1 at offset 0, an Int32 length at offset 4, the
        ''' bytes from offset 8, then an Int32 checksum, so a 256-byte image makes a 268-byte file.
        ''' FileMode.Create truncates an existing file. Any failure, including a null data array, is
        ''' rethrown as a new "Write aldavo file failure" exception.
        ''' </summary>
        Public Sub SaveFile(filename As String, data() As Byte)
            Dim FILE_FORMAT As Integer = 1
            Try

                Using bw As New BinaryWriter(File.Open(filename, FileMode.Create))
                Dim i As Integer

                Dim Format As Integer = FILE_FORMAT
                Dim datasize As Integer = data.Length
                Dim offset As Integer = 0
                Dim checksum As Integer

                bw.Write(Format) ''offset 0  '''''4byte
                bw.Write(datasize) ''offset 4'''''4byte
                bw.Write(data, 0, datasize) ''offset 8

                ' The checksum is the plain Integer sum from GetCheckSum, which LoadFile
                ' recomputes to validate the file.
                checksum = GetCheckSum(data)
                bw.Write(checksum)
                bw.Flush()
                bw.Close()
                End Using
                Me.DumpEEPROM()
            Catch ex As Exception
                Throw New Exception("Write aldavo file failure")
            End Try
        End Sub


        ''' <summary>
        ''' The assignment runs only after LoadFile returns, so a missing or corrupt file raises an
        ''' exception and leaves Me.EEPROM as it was.
        ''' </summary>
        Public Sub LoadFileQuite()
            Dim strFilename As String = GetDefaultALDAVOFilePath()
            Me.EEPROM = LoadFile(strFilename)
        End Sub
        ''' <summary>
        ''' Reads back the layout that SaveFile writes and returns the stored bytes. FileMode.Open
        ''' fails on a missing file, so that case also surfaces as the "Corrupt ALDAVO File"
        ''' exception.
        ''' </summary>
        Public Function LoadFile(filename As String) As Byte()
            Dim FILE_FORMAT As Integer
            Dim returnvalue As Byte() = Nothing
            Try
                Using br As New BinaryReader(File.Open(filename, FileMode.Open))
                Dim format As Integer
                Dim templength As Integer
                Dim rcv As Integer
                Dim checksum As Integer

                ' The format value only moves the reader past offset 0; nothing is compared
                ' against it.
                format = br.ReadInt32 ''offset 0
                templength = br.ReadInt32 ''offset 4
                ' The length comes from the file, so the returned array may be other than 256
                ' bytes. If the file is shorter than its declared length, the checksum read fails
                ' and ends in "Corrupt ALDAVO File".
                returnvalue = br.ReadBytes(templength) ''offset 8
                rcv = br.ReadInt32 ''end

                checksum = GetCheckSum(returnvalue)
                ' A checksum mismatch and any read error both reach the caller as the same
                ' "Corrupt ALDAVO File" exception from the Catch below.
                If rcv <> checksum Then Throw New Exception("Corrupt ALDAVO File")

                br.Close()
                End Using
            Catch ex As Exception
                Throw New Exception("Corrupt ALDAVO File")
            End Try
            Return returnvalue
        End Function

#End Region
        ''' <summary>
        ''' Mirrors SaveDialog: on OK the loaded array replaces Me.EEPROM. An exception from
        ''' LoadFile propagates and leaves the image unchanged.
        ''' </summary>
        Public Function LoadDialog() As Boolean
            Dim ok As Boolean = False
            Dim myLoaddialog = New OpenFileDialog

            myLoaddialog.InitialDirectory = GetDefaultALDAVOFileFolder()
            myLoaddialog.FileName = DefaultFilename
            myLoaddialog.Filter = Filter
            If myLoaddialog.ShowDialog() = DialogResult.OK Then
                Dim loadedData() As Byte
                loadedData = Me.LoadFile(myLoaddialog.FileName)
                Me.EEPROM = loadedData
                ok = True
            Else
                ok = False
            End If
            Return ok

        End Function
#Region "private helper functions"
        Public Sub DumpEEPROM()
            Dim i As Integer = 0
            For i = 0 To EEPROM.Length - 1
                If (i Mod 16 = 0) Then

                End If
            Next
        End Sub
        ''' <summary>
        ''' Uses the directory of the executing assembly's main module file, so default files sit
        ''' next to the program and not in the current working directory.
        ''' </summary>
        Private Function GetDefaultALDAVOFileFolder() As String
            Dim asm As Assembly = Assembly.GetExecutingAssembly()
            Dim strPathName As String = Path.GetDirectoryName(asm.ManifestModule.FullyQualifiedName)
            Return strPathName

        End Function
        ''' <summary>
        ''' Joins the folder and the fixed file name with a backslash. With no As clause, the path
        ''' comes back typed as Object.
        ''' </summary>
        Private Function GetDefaultALDAVOFilePath()
            Dim folder As String = GetDefaultALDAVOFileFolder()
            Dim temp As String = folder & "\" & "EEPROM.aldavo"
            Return temp
        End Function
        ''' <summary>
        ''' Adds every byte into an Integer with no truncation: {1, 2, 255} gives 258. The largest
        ''' possible total for 256 bytes is 65280, so it cannot overflow. The chip transfers use a
        ''' different checksum that keeps only one byte.
        ''' </summary>
        Private Function GetCheckSum(a() As Byte) As Integer
            Dim rtn As Integer
            Dim i As Integer
            rtn = 0
            For i = 0 To a.Length - 1
                rtn = rtn + a(i)
            Next
            Return rtn
        End Function
#End Region
#Region "Read/write device EEPROM"

        ''' <summary>
        ''' Sends block _block of Me.EEPROM after a {0, 2, block} header, with a DELA call after
        ''' each data byte, then a one-byte checksum. Up to four attempts are made until the
        ''' controller replies &amp;H55. A closed link returns False, and a block above 15 would
        ''' index past the array.
        ''' </summary>
        Public Function To_Chip(ByRef _aldavo As NCD.NCDComponent, ByRef _block As Byte) As Boolean
            Dim rtn As Boolean
            Dim reply_byte As Integer
            Dim count As Integer = 0

            Do
                rtn = False

                If Not _aldavo.IsOpen Then
                    Return rtn
                End If

                ' Block 15 returns True before anything is written, so this method never sends it;
                ' To_Chip_PROTECTED is the method that writes that block.
                If _block = 15 Then
                    rtn = True
                    Return rtn
                End If

                _aldavo.Purge()
                WriteBytes(_aldavo, 2, {&H0, &H2, _block})
                _aldavo.SetTcpWritePace(2)
                _aldavo.Flush()

                DELA()
                Dim i As Integer
                Dim sum As Integer = 0
                For i = 0 To 15
                    _aldavo.WriteByte(Me.EEPROM(i + _block * 16))
                    DELA()
                    sum = sum + Me.EEPROM(i + _block * 16)
                Next

                ' Only the low byte of the total is sent: data summing to 300 sends 300 And &HFF =
                ' 44.
                sum = sum And &HFF
                _aldavo.WriteByte(CByte(sum))
                ' Any reply other than &H55 starts another attempt, which repeats the Purge, the
                ' header and all 16 bytes.
                reply_byte = _aldavo.ReadByte
                If reply_byte = &H55 Then
                    rtn = True
                    Exit Do
                End If
                count = count + 1
            Loop While count < 4
            Return rtn
        End Function
        ''' <summary>
        ''' Same exchange as To_Chip, but the header goes through the component's own WriteBytes,
        ''' with no SetTcpWritePace call and no DELA pauses.
        ''' </summary>
        Public Function To_ChipFast(ByRef _aldavo As NCD.NCDComponent, ByRef _block As Byte) As Boolean
            Dim rtn As Boolean
            Dim reply_byte As Integer
            Dim count As Integer = 0

            Do
                rtn = False

                If Not _aldavo.IsOpen Then
                    Return rtn
                End If

                If _block = 15 Then
                    rtn = True
                    Return rtn
                End If

                _aldavo.Purge()
                _aldavo.WriteBytes({&H0, &H2, _block})
                _aldavo.Flush()

                Dim i As Integer
                Dim sum As Integer = 0
                For i = 0 To 15
                    _aldavo.WriteByte(Me.EEPROM(i + _block * 16))
                    sum = sum + Me.EEPROM(i + _block * 16)
                Next

                sum = sum And &HFF
                _aldavo.WriteByte(CByte(sum))
                reply_byte = _aldavo.ReadByte
                If reply_byte = &H55 Then
                    rtn = True
                    Exit Do
                End If
                count = count + 1
            Loop While count < 4
            Return rtn
        End Function
        ''' <summary>
        ''' Shared form that takes its 16 bytes from blockData instead of Me.EEPROM. It addresses
        ''' the block with a 16-bit ID after a {0, 4} header, so IDs above 15 can be sent. blockData
        ''' must hold at least 16 bytes.
        ''' </summary>
        Public Shared Function To_EEPROM_Chip(ByRef _aldavo As NCD.NCDComponent, _blockId As Integer, blockData() As Byte) As Boolean
            Dim rtn As Boolean
            Dim reply_byte As Integer
            Dim count As Integer = 0

            Do
                rtn = False

                If Not _aldavo.IsOpen Then
                    Return rtn
                End If

                ' The ID is sent low byte first: ID 300 (&H012C) goes out as &H2C, then &H01.
                ' Unlike To_Chip, no Purge comes before the header.
                WriteBytes(_aldavo, 2, {&H0, &H4, Math.GetLSB(_blockId), Math.GetMSB(_blockId)})

                _aldavo.SetTcpWritePace(2)
                _aldavo.Flush()

                DELA()
                Dim i As Integer
                Dim sum As Integer = 0
                For i = 0 To 15
                    _aldavo.WriteByte(blockData(i))
                    DELA()
                    sum = sum + blockData(i)
                Next

                sum = sum And &HFF
                _aldavo.WriteByte(CByte(sum))
                reply_byte = _aldavo.ReadByte
                If reply_byte = &H55 Then
                    rtn = True
                    Exit Do
                End If
                count = count + 1
            Loop While count < 4
            Return rtn
        End Function
        ''' <summary>
        ''' Sends the same message as To_EEPROM_Chip, but every part goes through TRIIWriteBytes
        ''' with no DELA pauses. SetTcpWritePace(0) and Flush are called once, after the checksum
        ''' instead of after the header, and only then is the reply read.
        ''' </summary>
        Public Shared Function To_EEPROM_ChipFast(ByRef _aldavo As NCD.NCDComponent, _blockId As Integer, blockData() As Byte) As Boolean
            Dim rtn As Boolean
            Dim reply_byte As Integer
            Dim count As Integer = 0

            Do
                rtn = False

                If Not _aldavo.IsOpen Then
                    Return rtn
                End If

                _aldavo.TRIIWriteBytes({&H0, &H4, Math.GetLSB(_blockId), Math.GetMSB(_blockId)})

                Dim i As Integer
                Dim sum As Integer = 0
                For i = 0 To 15
                    _aldavo.TRIIWriteBytes({blockData(i)})
                    sum = sum + blockData(i)
                Next

                sum = sum And &HFF
                _aldavo.TRIIWriteBytes({CByte(sum)})

                _aldavo.SetTcpWritePace(0)
                _aldavo.Flush()

                reply_byte = _aldavo.ReadByte
                If reply_byte = &H55 Then
                    rtn = True
                    Exit Do
                End If
                count = count + 1
            Loop While count < 4
            Return rtn
        End Function
        ''' <summary>
        ''' Counterpart of To_Chip for block 15 only: any other block returns False at once. The
        ''' header always carries 15, so the data sent is Me.EEPROM indexes 240 to 255. There is no
        ''' Purge, and DELA runs only after each data byte, not before the first.
        ''' </summary>
        Public Function To_Chip_PROTECTED(ByRef _aldavo As NCD.NCDComponent, ByRef _block As Byte) As Boolean
            Dim rtn As Boolean
            Dim reply_byte As Integer
            Dim count As Integer = 0

            Do
                rtn = False

                If Not _aldavo.IsOpen Then
                    Return rtn
                End If

                If _block <> 15 Then
                    rtn = False
                    Return rtn
                End If

                WriteBytes(_aldavo, 2, {&H0, &H2, 15})
                _aldavo.SetTcpWritePace(2)
                _aldavo.Flush()

                Dim i As Integer
                Dim sum As Integer = 0
                For i = 0 To 15
                    _aldavo.WriteByte(Me.EEPROM(i + _block * 16))
                    DELA()
                    sum = sum + Me.EEPROM(i + _block * 16)
                Next

                sum = sum And &HFF
                _aldavo.WriteByte(CByte(sum))
                reply_byte = _aldavo.ReadByte
                If reply_byte = &H55 Then
                    rtn = True
                    Exit Do
                End If
                count = count + 1
            Loop While count < 4
            Return rtn
        End Function
#End Region
    End Class

#End Region
End Class
