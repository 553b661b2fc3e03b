' Reads a block of bytes from the attached device and shows it on the form: the first 16 bytes
' become rows of eight bit cells, the last 16 go to counter text boxes. ReadBinaryCounterValues
' sends the request, reads the reply and passes each of the first bytes to ShowBinary. The same
' form also fills the trigger-event drop-down from the master event list.
Imports ConfigurationUtility.NCDLib.ReactorV2
Imports ConfigurationUtility.NCDLib


Partial Public Class frmoverview
    Inherits System.Windows.Forms.Form



    Public Sub AddEventsToAllDropMenus()
        Dim Dat(1000) As String
        Dim i As Integer
        Dat = MasterEventList.EventList
        ' The upper bound is inclusive, so a size of N adds N+1 entries, indices 0 through N.
        For i = 0 To MasterEventList.EventListSize_Base
            TriggerEvent.Items.Add(Dat(i))
        Next
        ' The box shows entry 0 ("Do Nothing") until the user picks another.
        TriggerEvent.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The untyped parameters are late-bound; for example MSB 1 and LSB 44 give 1*256+44 = 300.
    ''' </summary>
    Public Function ConvertWord(ByVal MSB, ByVal LSB)
        ConvertWord = MSB * 256 + LSB
    End Function

    Public Sub ReadBinaryCounterValues()
        Dim Dat As Byte()
        Dim i As Integer
        ' The three-byte request must be written before the 32-byte read, which takes the device's
        ' reply.
        WriteBytesAPI(NCDComponent1, True, New Byte() {&HE9, &H65, &H6})
        Dat = ReadBytesAPI(NCDComponent1, True, 32)
        ' If nothing comes back, no control is touched and the previous values stay on screen.
        If Not Dat Is Nothing Then
            For i = 0 To 15
                Call ShowBinary(i, Dat(i))
            Next
            For i = 16 To 31
                ' Reply bytes 16 to 31 fill counter boxes 0 to 15, each shown as a decimal string.
                TestCounterValueArray(i - 16).text = Dat(i)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Column j of row Index shows bit j, lowest bit first. For example, 5 sets columns 0 and 2 to
    ''' a red "1" and the other six to a white "0". Bits above 7 are ignored.
    ''' </summary>
    Public Sub ShowBinary(ByVal Index As Integer, ByVal Dat As Integer)
        If (Dat And &H1) = &H1 Then
            BinaryArray(Index)(0).text = "1"
            BinaryArray(Index)(0).backcolor = Color.Red
        Else
            BinaryArray(Index)(0).text = "0"
            BinaryArray(Index)(0).backcolor = Color.White
        End If
        If (Dat And &H2) = &H2 Then
            BinaryArray(Index)(1).text = "1"
            BinaryArray(Index)(1).backcolor = Color.Red
        Else
            BinaryArray(Index)(1).text = "0"
            BinaryArray(Index)(1).backcolor = Color.White
        End If
        If (Dat And &H4) = &H4 Then
            BinaryArray(Index)(2).text = "1"
            BinaryArray(Index)(2).backcolor = Color.Red
        Else
            BinaryArray(Index)(2).text = "0"
            BinaryArray(Index)(2).backcolor = Color.White
        End If
        If (Dat And &H8) = &H8 Then
            BinaryArray(Index)(3).text = "1"
            BinaryArray(Index)(3).backcolor = Color.Red
        Else
            BinaryArray(Index)(3).text = "0"
            BinaryArray(Index)(3).backcolor = Color.White
        End If
        If (Dat And &H10) = &H10 Then
            BinaryArray(Index)(4).text = "1"
            BinaryArray(Index)(4).backcolor = Color.Red
        Else
            BinaryArray(Index)(4).text = "0"
            BinaryArray(Index)(4).backcolor = Color.White
        End If
        If (Dat And &H20) = &H20 Then
            BinaryArray(Index)(5).text = "1"
            BinaryArray(Index)(5).backcolor = Color.Red
        Else
            BinaryArray(Index)(5).text = "0"
            BinaryArray(Index)(5).backcolor = Color.White
        End If
        If (Dat And &H40) = &H40 Then
            BinaryArray(Index)(6).text = "1"
            BinaryArray(Index)(6).backcolor = Color.Red
        Else
            BinaryArray(Index)(6).text = "0"
            BinaryArray(Index)(6).backcolor = Color.White
        End If
        If (Dat And &H80) = &H80 Then
            BinaryArray(Index)(7).text = "1"
            BinaryArray(Index)(7).backcolor = Color.Red
        Else
            BinaryArray(Index)(7).text = "0"
            BinaryArray(Index)(7).backcolor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Writes one counter value as decimal text into the box at Index.
    ''' </summary>
    Public Sub ShowTestCounter(ByVal Index As Integer, ByVal Dat As Integer)
        TestCounterValueArray(Index).text = Dat.ToString
    End Sub
End Class
