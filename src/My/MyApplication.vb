' Handles the app's single-instance startup events. The first launch plays a sound, optionally
' opens the monitor-log window and logs. Each later launch is routed to the running instance,
' which shows its main form or tray icon, rechecks arguments, marks the new instance and opens the
' first passed argument as a file.
Namespace My

Partial Class MyApplication

	
    Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
        e.BringToForeground = True
        If My.Forms.CalteLor.DirectStartChk.Checked = False Then
            My.Forms.CalteLor.Show()
        Else
            My.Forms.CalteLor.NotifyIcon1.Visible = True
        End If
        My.Forms.CalteLor.WindowState = FormWindowState.Normal
        My.Forms.CalteLor.checkarguments()

        ' The integer 1 is implicitly converted to the label text "1".
        My.Forms.CalteLor.newinstanceLbl.Text = 1

        ' Only the first argument is loaded; any others are ignored.
        If e.CommandLine.Count > 0 Then
            Dim Frm As Global.CalteLor.CalteLor = TryCast(My.Application.MainForm, Global.CalteLor.CalteLor)
            Frm.LoadFile(e.CommandLine.Item(0))
        End If

        MonitorLog("Application Event Startup NextInstance...")
    End Sub

    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        dingsound()
        If ActivateMonitorLogs = True Then
            My.Forms.MonitorLogs.Show()
        End If

        MonitorLog("Application Event Startup...")

    End Sub
End Class
End Namespace
