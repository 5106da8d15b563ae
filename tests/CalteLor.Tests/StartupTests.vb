<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the built program the way a user does, on the test's X display, against a fresh share:
''' settings and themes load from the share, the login window comes up, LOGIN opens after the
''' trial countdown and the seeded admin gets logged in.
''' </summary>
Public Class StartupTests
    <Fact>
    Public Sub StartReachesLoginAndSeededAdminLogsIn()
        TestShare.Rebuild()
        Dim app As Diagnostics.Process = TestShare.StartAndLogIn()
        Try
            Assert.Equal(Environment.MachineName, TestShare.Query("online.mdb", "SELECT NewPC FROM onlines WHERE USER_NAME=?", "admin")(0)(0))
            Assert.False(app.HasExited)
        Finally
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub
End Class
