' Game icons. iconetloc is the server folder that keeps a copy of every game's icon; ExtractIcon2
' saves the icon of a game's program as <dir><title>.ico (read by GameList's icon box and the
' desktop shortcuts) and <iconetloc><title>.ico, where the title is the game folder's name, as
' GameTargetBtn takes it. An .ico already there (e.g. one chosen in ReplaceIcon) is kept. It never
' throws: a game without a readable program simply gets no icon files.
Public Module IconExtract
    Public iconetloc As String = GSsrvSysPath & "\[GameIcons]\"

    Public Sub ExtractIcon2(ByVal dir As String, ByVal app As String)
        Try
            Dim gameicon As Icon = Icon.ExtractAssociatedIcon(dir & app)
            Dim title As String = dir.TrimEnd("\"c).Split("\"c).Last
            My.Computer.FileSystem.CreateDirectory(iconetloc)
            For Each icofile As String In {dir & title & ".ico", iconetloc & title & ".ico"}
                If Not My.Computer.FileSystem.FileExists(icofile) Then
                    Using fs As New IO.FileStream(icofile, IO.FileMode.Create)
                        gameicon.Save(fs)
                    End Using
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
End Module
