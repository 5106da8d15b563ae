<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the built program the way a user does, on the test's X display, against a fresh share,
''' and drives it with xdotool: the login window must come up, LOGIN must open after the trial
''' countdown, and the seeded admin must get logged in.
''' </summary>
Public Class StartupTests
    <Fact>
    Public Sub StartReachesLoginAndSeededAdminLogsIn()
        TestShare.Rebuild()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CalteLor.exe")
        Dim start As New Diagnostics.ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Dim app As Diagnostics.Process = Diagnostics.Process.Start(start)
        Try
            Assert.True(WaitFor(Function() Xdo("search --onlyvisible --name ^CalteLor$") <> "", 40), "no main window")
            ' The trial countdown enables LOGIN about 11 s after the form's Load.
            Threading.Thread.Sleep(13000)
            Xdo("type --delay 50 admin")
            Xdo("key Tab")
            Xdo("type --delay 50 admin12345")
            Xdo("key Return")
            Assert.True(WaitFor(Function() Xdo("search --onlyvisible --name ""^FREE TRIAL VERSION$""") <> "", 10), "no trial notice")
            Xdo("key Return")
            Assert.True(WaitFor(Function() TestShare.Query("online.mdb", "SELECT NewPC FROM onlines WHERE USER_NAME=?", "admin").Count = 1, 10), "admin not online")
            Assert.Equal(Environment.MachineName, TestShare.Query("online.mdb", "SELECT NewPC FROM onlines WHERE USER_NAME=?", "admin")(0)(0))
            Assert.False(app.HasExited)
        Finally
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    Private Shared Function Xdo(args As String) As String
        Dim p As Diagnostics.Process = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    Private Shared Function WaitFor(check As Func(Of Boolean), seconds As Integer) As Boolean
        For i As Integer = 1 To seconds * 2
            If check() Then Return True
            Threading.Thread.Sleep(500)
        Next
        Return False
    End Function
End Class
