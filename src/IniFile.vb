''' <summary>
''' An INI text file: "[SECTION]" lines, each followed by its "key=value" lines.
''' </summary>
Public Class IniFile
    Private ReadOnly path As String

    Public Sub New(ByVal INIPath As String)
        path = INIPath
    End Sub

    ''' <summary>
    ''' Replaces the key's line in the section, or adds it at the end of the section (the section
    ''' is added at the end of the file when missing). The key is matched without regard to case.
    ''' </summary>
    Public Sub WriteValue(ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Dim lines As New List(Of String)
        If IO.File.Exists(path) Then lines.AddRange(IO.File.ReadAllLines(path))
        Dim start As Integer = lines.FindIndex(Function(l) l.Trim().Equals("[" & Section & "]", StringComparison.OrdinalIgnoreCase))
        If start < 0 Then
            lines.Add("[" & Section & "]")
            start = lines.Count - 1
        End If
        Dim i As Integer = start + 1
        Do While i < lines.Count AndAlso Not lines(i).TrimStart().StartsWith("[")
            If lines(i).Split("="c)(0).Trim().Equals(Key, StringComparison.OrdinalIgnoreCase) Then
                lines(i) = Key & "=" & Value
                IO.File.WriteAllLines(path, lines)
                Return
            End If
            i += 1
        Loop
        lines.Insert(i, Key & "=" & Value)
        IO.File.WriteAllLines(path, lines)
    End Sub
End Class
