' Test helpers: rebuild the server share fresh with stubs/mkshare.sh and query its database files
' through Mono.Data.Sqlite (tests must not name System.Data.OleDb: that binds to the framework's);
' drive the program's forms in this process, or the built program on the test's display.
Public Module TestShare
    ''' <summary>The share's Dbase folder, where MONO_IOMAP puts \\localhost\GameSaves\root.{...}\Dbase.</summary>
    Public ReadOnly DbasePath As String = "/localhost/GameSaves/root.{CB1DFE3A-EDFF-4d1f-867D-8ADB02926F4B}/Dbase"

    ''' <summary>The repository's stubs folder, found in the nearest folder above the test binaries.</summary>
    Public Function Stubs() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(dir, "stubs", "mkshare.sh"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Return IO.Path.Combine(dir, "stubs")
    End Function

    ''' <summary>Runs stubs/mkshare.sh.</summary>
    Public Sub Rebuild()
        Dim script As String = """" & IO.Path.Combine(Stubs(), "mkshare.sh") & """"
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

    Public Function Row(file As String, sql As String, ParamArray args() As Object) As Object()
        Return Query(file, sql, args)(0)
    End Function

    ''' <summary>
    ''' The program reads its themes beside its exe (Application.StartupPath). In the test process
    ''' that is the test host's folder, so the built themes are copied there once.
    ''' </summary>
    Public Sub CopyThemesBesideTestHost()
        Dim themes As String = IO.Path.Combine(Windows.Forms.Application.StartupPath, "Themes")
        If Not IO.Directory.Exists(themes) Then My.Computer.FileSystem.CopyDirectory(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Themes"), themes)
    End Sub

    ''' <summary>Calls a form's event handler by name, as its control's event would.</summary>
    Public Sub Click(form As Object, handler As String)
        form.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {form, EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs act, answering every modal box it shows with reply (a modal box blocks a headless run);
    ''' returns the boxes' texts.
    ''' </summary>
    Public Function Answer(reply As Windows.Forms.DialogResult, act As Action) As List(Of String)
        Dim seen As New List(Of String)
        WhileModal(Sub(f)
                       Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                       seen.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                       f.DialogResult = reply
                   End Sub, act)
        Return seen
    End Function

    ''' <summary>Runs act, handing each modal form it shows to handle.</summary>
    Public Sub WhileModal(handle As Action(Of Windows.Forms.Form), act As Action)
        Dim t As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).Where(Function(x) x.Modal).ToArray()
                                   handle(f)
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>Waits (handling form events) until check is true, at most the given seconds.</summary>
    Public Function WaitFor(check As Func(Of Boolean), Optional seconds As Integer = 20) As Boolean
        For i As Integer = 1 To seconds * 5
            If check() Then Return True
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(200)
        Next
        Return check()
    End Function

    Public Function Xdo(args As String) As String
        Dim p As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    ''' <summary>Runs the built program (beside the tests) with args, on the test's display.</summary>
    Public Function RunProgram(args As String) As Diagnostics.Process
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CalteLor.exe")
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & exe & """ " & args) With {.UseShellExecute = False}
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Diagnostics.Process.Start(start)
    End Function

    ''' <summary>
    ''' Starts the program and logs the seeded admin in as a user does: waits for the login window,
    ''' types name and password into it, and presses Enter until the session row is written (LOGIN
    ''' opens after the trial countdown; the next Enter closes the trial notice logging in brings up).
    ''' </summary>
    Public Function StartAndLogIn() As Diagnostics.Process
        Dim app As Diagnostics.Process = RunProgram("")
        Assert.True(WaitFor(Function() Xdo("search --onlyvisible --name ^CalteLor$") <> "", 40), "no main window")
        Threading.Thread.Sleep(10000)
        Xdo("search --onlyvisible --name ^CalteLor$ windowfocus --sync")
        Xdo("type --delay 50 admin")
        Xdo("key Tab")
        Xdo("type --delay 50 admin12345")
        For i As Integer = 1 To 60
            If Query("online.mdb", "SELECT * FROM onlines WHERE USER_NAME=?", "admin").Count = 1 Then Return app
            Xdo("key Return")
            Threading.Thread.Sleep(1000)
        Next
        app.Kill()
        Throw New Xunit.Sdk.XunitException("admin not logged in")
    End Function
End Module
