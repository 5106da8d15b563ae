' Test helper: rebuilds the server share fresh with stubs/mkshare.sh and queries its database files
' through Mono.Data.Sqlite (tests must not name System.Data.OleDb: that binds to the framework's).
Public Module TestShare
    ''' <summary>The share's Dbase folder, where MONO_IOMAP puts \\localhost\GameSaves\root.{...}\Dbase.</summary>
    Public ReadOnly DbasePath As String = "/localhost/GameSaves/root.{CB1DFE3A-EDFF-4d1f-867D-8ADB02926F4B}/Dbase"

    ''' <summary>Runs stubs/mkshare.sh, found in the nearest folder above the test binaries.</summary>
    Public Sub Rebuild()
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(dir, "stubs", "mkshare.sh"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Dim script As String = """" & IO.Path.Combine(dir, "stubs", "mkshare.sh") & """"
        Dim p As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("sh", script) With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    ''' <summary>
    ''' Runs sql on Dbase/&lt;file&gt; (e.g. "dbase.mdb"), binding args to the ? marks in order, and
    ''' returns the rows. BOOLEAN columns come back as Boolean, DATETIME columns as their stored text.
    ''' </summary>
    Public Function Query(file As String, sql As String, ParamArray args() As Object) As List(Of Object())
        Dim rows As New List(Of Object())
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DbasePath & "/" & file & ";FailIfMissing=True")
            con.Open()
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sql, con)
                For Each arg As Object In args
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = arg})
                Next
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        For i As Integer = 0 To r.FieldCount - 1
                            row(i) = If(Not r.IsDBNull(i) AndAlso r.GetFieldType(i) Is GetType(DateTime), r.GetString(i), r.GetValue(i))
                        Next
                        rows.Add(row)
                    End While
                End Using
            End Using
        End Using
        Return rows
    End Function
End Module
