''' <summary>
''' One Ixbelio timer event: a 16-byte frame ([0] flags, [1..8] century, year, month, day, weekday,
''' hour, minute, second in BCD, [9] event type, [10..15] its data) and the text shown in the list.
''' </summary>
Public Class FrameData
    Public Frame() As Byte
    Public Description As String = ""

    Public Sub Init()
        Frame = New Byte(15) {}
    End Sub
End Class

''' <summary>
''' The event list (up to 999 events; the callers keep the limit). AddFrame and Insert store copies.
''' A file holds one event a line: the 16 frame bytes in hex, a tab, the description.
''' </summary>
Public Class FrameDataCollection
    Public frames As New List(Of FrameData)

    Public ReadOnly Property Count As Integer
        Get
            Return frames.Count
        End Get
    End Property

    Public Function GetFrame(ByVal index As Integer) As FrameData
        Return frames(index)
    End Function

    Public Sub SetFrame(ByVal index As Integer, ByVal fd As FrameData)
        frames(index) = Copy(fd)
    End Sub

    Public Sub AddFrame(ByVal fd As FrameData)
        frames.Add(Copy(fd))
    End Sub

    Public Sub Insert(ByVal index As Integer, ByVal fd As FrameData)
        frames.Insert(index, Copy(fd))
    End Sub

    Private Shared Function Copy(ByVal fd As FrameData) As FrameData
        Dim c As New FrameData
        c.Description = fd.Description
        If fd.Frame IsNot Nothing Then c.Frame = CType(fd.Frame.Clone(), Byte())
        Return c
    End Function

    Public Sub DeleteFrame(ByVal index As Integer)
        frames.RemoveAt(index)
    End Sub

    Public Sub DeleteAllFrames()
        frames.Clear()
    End Sub

    Public Sub Swap(ByVal i As Integer, ByVal j As Integer)
        Dim t As FrameData = frames(i)
        frames(i) = frames(j)
        frames(j) = t
    End Sub

    ''' <summary>Chronological: century, year, month, day, hour, minute, second (BCD sorts as numbers).</summary>
    Public Sub Sort()
        frames = frames.OrderBy(Function(f) SortKey(f)).ToList()
    End Sub

    Private Shared Function SortKey(ByVal f As FrameData) As String
        Dim key As String = ""
        For Each i As Integer In {1, 2, 3, 4, 6, 7, 8}
            key &= f.Frame(i).ToString("X2")
        Next
        Return key
    End Function

    Public Sub Save(ByVal filename As String)
        Dim lines As New List(Of String)
        For Each f As FrameData In frames
            lines.Add(BitConverter.ToString(f.Frame).Replace("-", "") & vbTab & f.Description)
        Next
        System.IO.File.WriteAllLines(filename, lines)
    End Sub

    Public Sub Load(ByVal filename As String)
        If Not System.IO.File.Exists(filename) Then Return
        frames.Clear()
        For Each line As String In System.IO.File.ReadAllLines(filename)
            If line.Length < 32 Then Continue For
            Dim fd As New FrameData
            fd.Init()
            For i As Integer = 0 To 15
                fd.Frame(i) = Convert.ToByte(line.Substring(i * 2, 2), 16)
            Next
            fd.Description = If(line.Length > 33, line.Substring(33), "")
            frames.Add(fd)
        Next
    End Sub
End Class
