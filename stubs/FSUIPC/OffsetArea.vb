' Stand-in for the simulator's offset area: the file offsets.txt, one "address=value" line an offset
' (hexadecimal address, value as text); lines starting with # are comments. An address that is not
' in the file reads as zero or empty.
Friend Class OffsetArea
    Private ReadOnly file As String
    Private ReadOnly lines As List(Of String)
    Private changed As Boolean

    Public Sub New(ByVal file As String)
        Me.file = file
        lines = If(IO.File.Exists(file), IO.File.ReadAllLines(file).ToList(), New List(Of String))
    End Sub

    Private Function IndexOf(ByVal address As Integer) As Integer
        Return lines.FindIndex(Function(l) Not l.StartsWith("#") AndAlso l.Contains("=") AndAlso
                                   Convert.ToInt32(l.Substring(0, l.IndexOf("="c)).Trim(), 16) = address)
    End Function

    Public Function Read(ByVal address As Integer) As String
        Dim i As Integer = IndexOf(address)
        If i < 0 Then Return Nothing
        Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
    End Function

    Public Sub Write(ByVal address As Integer, ByVal value As String)
        Dim line As String = address.ToString("X4") & "=" & value
        Dim i As Integer = IndexOf(address)
        If i < 0 Then lines.Add(line) Else lines(i) = line
        changed = True
        ' As the simulator does, a value sent to the pause control shows at the pause indicator
        If address = &H262 Then Write(&H264, value)
    End Sub

    Public Sub Save()
        If Not changed Then Return
        IO.File.WriteAllLines(file, lines)
    End Sub
End Class
