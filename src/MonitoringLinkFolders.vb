''' <summary>
''' Shows a small top-right notice that, once shown, waits seven timer ticks, then drifts up and
''' right while fading, and on its twelfth tick resets the tray icon to DefaultIcon and closes.
''' </summary>
Public Class MonitoringLinkFolders


    Dim countdown As Integer = 0

    Private Sub MonitoringLinkFolders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(screenWidth - Me.Size.Width, 0)
        Me.Timer1.Start()
        ForceMonitoringLinkFolders()

        If CalteLor.ActivityNotifChk.Checked = True Then
            Me.Opacity = 1
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.infoLbl.Visible = True


        Try
            ' Ticks 7 to 12 each move the form 3 right and 5 up and take 0.1 off opacity, so from
            ' 1 it closes at 0.4; an exception exits before the increment, so that stage repeats
            ' next tick.
            If countdown >= 7 Then
                Me.Location = New Point(Me.Location.X + 3, Me.Location.Y - 5)
                If Not Me.Opacity = 0 Then
                    Me.Opacity = Me.Opacity - 0.1
                End If
                If countdown >= 9 Then
                    Me.infoLbl.Text = "done..."
                End If
                If countdown >= 12 Then
                    CalteLor.NotifyIcon1.Icon = New Icon(DefaultIcon)
                    Timer1.Stop()
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            Exit Sub
        End Try
        countdown = countdown + 1
    End Sub
End Class
