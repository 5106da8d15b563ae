''' <summary>
''' The developer's log window: MonitorLog appends to Logs while ActivateMonitorLogs is on.
''' </summary>
Public Class MonitorLogs
    ''' <summary>
    ''' Called on every seventh checkonline pass: once the log passes 1000 lines it starts again
    ''' empty, so appending stays cheap in a long session.
    ''' </summary>
    Public Sub checkit()
        If Logs.Lines.Length > 1000 Then Logs.Clear()
    End Sub
End Class
