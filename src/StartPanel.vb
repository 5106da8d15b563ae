Public Class StartPanel
    ''' <summary>
    ''' Set on mouse down and cleared on mouse up; while it is set, mouse moves over the form,
    ''' Panel1 or either label drag the window.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Cursor offset from the form's top-left corner at the moment the drag began.
    ''' </summary>
    Dim mousex, mousey As Integer
    ''' <summary>
    ''' Counts passes of the shakeit loop up to 120; it keeps its value between calls, so shakeit
    ''' resets it first.
    ''' </summary>
    Dim shakecount As Integer = 0
    ''' <summary>
    ''' Counts Timer2 ticks; the thresholds 7 and 12 in Timer2_Tick are measured against it.
    ''' </summary>
    Dim countdown As Integer = 0


    Private Sub StartPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonitorLog("StartPanel Start LinkerActive=" & isActive)

        ActiveAccLbl.Text = CalteLor.nameLbl.Text 'GET the CURRENT USER

        SkinThemes.StartPanelLocation()
        ' Places CalteLor directly above this panel with its bottom edge on this form's top, e.g.
        ' panel Y=500 and CalteLor height 300 give CalteLor Y=200.
        CalteLor.Location = New Drawing.Point(Me.Location.X, Me.Location.Y - CalteLor.Height)
    End Sub

    Private Sub StartPanel_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        StartpanelShown = True
        SkinThemes.forceskinStartPanel()
    End Sub

#Region "Form Drag Move"

    Private Sub Launcher_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown, Panel1.MouseDown, ActiveAccLbl.MouseDown, GameTitleLbl.MouseDown
        drag = True
        ' Storing the offset keeps the grab point under the cursor, e.g. cursor X=400 and Left=350
        ' give mousex=50, so a later cursor X=420 sets Left=370.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
        Me.TopMost = False
    End Sub

    Private Sub Launcher_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove, Panel1.MouseMove, ActiveAccLbl.MouseMove, GameTitleLbl.MouseMove
        If drag Then
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
        End If
    End Sub

    Private Sub Launcher_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp, Panel1.MouseUp, ActiveAccLbl.MouseUp, GameTitleLbl.MouseUp
        drag = False
    End Sub

#End Region

    Private Sub StartBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartBtn.Click
        ' In Visual Basic an empty string compares equal to Nothing, so login is attempted only
        ' when both boxes hold text.
        If (CalteLor.usernamebox.Text = Nothing Or CalteLor.passwordbox.Text = Nothing) = False Then
            CalteLor.LoginButton()
        End If

        ' While BackgroundWorker3 is busy the click does nothing beyond the login attempt above.
        If CalteLor.BackgroundWorker3.IsBusy = False Then
            GameTitleLbl.Focus()
            CalteLor.CheckIfActiveFileIsRunning()
            ' A loginStatus of "in" hides both forms and "out" shows both; any other text leaves
            ' visibility unchanged.
            If CalteLor.loginStatus.Text = "in" Then
                Me.Visible = False
                CalteLor.Visible = False
            ElseIf CalteLor.loginStatus.Text = "out" Then
                Me.Visible = True
                CalteLor.Visible = True
            End If
            CalteLor.MainMenuLocation()

            STARTGAME()
            Me.Visible = False
        End If
    End Sub

    Public Sub STARTGAME()
        MonitorLog("Start Game=" & CalteLor.GameTitlelbl.Text & "-Linker=" & isActive)
        ' The local title is copied from CalteLor in enablestartbtn, so a match takes the
        ' exclusivestart path and any difference takes thisgame.
        If GameTitleLbl.Text = CalteLor.GameTitlelbl.Text Then
            CalteLor.exclusivestart()
        Else
            CalteLor.thisgame()
        End If
        ' Once disabled, the hover, leave, down and up handlers stop swapping images until
        ' enablestartbtn turns the button back on.
        StartBtn.Enabled = False
        If StartBtn.Enabled = False Then
            StartBtn.BackgroundImage = SkinThemes.imgfile_StartBtnDisabled
        End If
        MonitorLog("Start Game=" & CalteLor.GameTitlelbl.Text & "-Linker=" & isActive)
        CalteLor.ReActivateMonitoring()
        MonitorLog("Start Game=" & CalteLor.GameTitlelbl.Text & "-Linker=" & isActive)
    End Sub

    Public Sub enablestartbtn()
        StartBtn.Visible = True
        StartBtn.BackgroundImage = SkinThemes.imgfile_mshoverStartBtn
        StartBtn.Enabled = True
        GameTitleLbl.Text = CalteLor.GameTitlelbl.Text
    End Sub
    Public Sub RESIZEME()
        ' The account label fills the width left of the start button, less a 10-pixel gap, e.g.
        ' width 400 and button 80 give 310.
        ActiveAccLbl.Width = Me.Width - (StartBtn.Width + 10)
        SkinThemes.StartPanelLocation()
    End Sub

    Sub shakeit()
        clicksound()
        ' Resetting a finished count makes every call run the full 120 passes.
        If shakecount = 120 Then
            shakecount = 0
        End If
        Do Until shakecount = 120
            ' Each pass calls changingbutton, so LoginBtn and CalteLor's visibility cycle along
            ' with the shake, and the form moves 7 pixels out and back for no net change.
            changingbutton()


            Me.Left = Me.Left - 7
            Me.Left = Me.Left + 7
            shakecount += 1
        Loop
    End Sub

    Private Sub LoginBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginBtn.Click
        GameTitleLbl.Focus()
        changingbutton()
    End Sub

    Sub changingbutton()
        ' LoginBtn.Text works as the state: "LOGIN" or "LOGOUT" opens CalteLor and shows "▼ ", and
        ' "▼ " closes it and restores the label from loginStatus; any other text changes nothing
        ' here.
        If LoginBtn.Text = "LOGIN" Then
            CalteLor.VisibleChk.Checked = True
            CalteLor.Show()
            LoginBtn.Text = "▼ "

        ElseIf LoginBtn.Text = "LOGOUT" Then
            CalteLor.VisibleChk.Checked = True
            CalteLor.Show()
            LoginBtn.Text = "▼ "
        ElseIf LoginBtn.Text = "▼ " Then
            If CalteLor.loginStatus.Text = "in" Then
                LoginBtn.Text = "LOGOUT"
            ElseIf CalteLor.loginStatus.Text = "out" Then
                LoginBtn.Text = "LOGIN"
            End If
            CalteLor.Hide()
            CalteLor.Visible = False

        End If
        ' ShowHideMain then makes the label agree with CalteLor's actual visibility before
        ' CalteLor is placed above this panel again.
        ShowHideMain()
        CalteLor.Location = New Drawing.Point(Me.Location.X, Me.Location.Y - CalteLor.Height)
    End Sub

    Private Sub StartPanel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseHover
        CalteLor.CheckIfActiveFileIsRunning()
    End Sub

    Private Sub StartBtn_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartBtn.MouseHover
        If StartBtn.Enabled = True Then
            StartBtn.BackgroundImage = SkinThemes.imgfile_mshoverStartBtn
        End If
    End Sub
    Private Sub StartBtn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartBtn.MouseLeave
        If StartBtn.Enabled = True Then
            StartBtn.BackgroundImage = SkinThemes.imgfile_MsLeaveStartBtn
        End If
    End Sub
    Private Sub StartBtn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StartBtn.MouseDown
        If StartBtn.Enabled = True Then
            StartBtn.BackgroundImage = SkinThemes.imgfile_MsDownStartBtn
        End If
    End Sub
    Private Sub StartBtn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StartBtn.MouseUp
        If StartBtn.Enabled = True Then
            StartBtn.BackgroundImage = SkinThemes.imgfile_MsUpStartBtn
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Marquee scroll one pixel left per tick; once the label's right edge passes 0 it restarts
        ' at X=12, e.g. X=-150 with width 140 gives -10, so it resets.
        If GameTitleLbl.Location.X + GameTitleLbl.Width < 0 Then
            GameTitleLbl.Location = New Drawing.Point(12, GameTitleLbl.Location.Y)
        Else
            GameTitleLbl.Location = New Drawing.Point(GameTitleLbl.Location.X - 1, GameTitleLbl.Location.Y)
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Panel2.Visible = True
        Try
            ' Ticks with countdown 0 to 6 only show Panel2; from 7 on, opacity grows by 0.5 when
            ' it is non-zero, and at 12 the timer stops and shows this form unless the user is
            ' logged in.
            If countdown >= 7 Then
                If Me.Opacity <> 0 Then
                    Me.Opacity = Me.Opacity + 0.5
                End If
                If countdown >= 12 Then
                    Timer2.Stop()
                    Timer2.Enabled = False
                    If CalteLor.loginStatus.Text <> "in" Then
                        MyBase.Show()
                    End If
                End If
            End If
        Catch ex As Exception
            ' Leaving here skips the increment, so a failing tick is repeated with the same
            ' countdown.
            Exit Sub
        End Try

        countdown += 1
    End Sub

    Private Sub HideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem.Click
        Me.Visible = False
        CalteLor.Visible = False

    End Sub

    Private Sub StartPanel_LocationChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.LocationChanged
        ' Moving or showing or hiding this panel resyncs the login label and calls
        ' MainMenuLocation.
        ShowHideMain()
        CalteLor.MainMenuLocation()
    End Sub
    Private Sub StartPanel_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ShowHideMain()
        CalteLor.MainMenuLocation()
    End Sub
    Sub ShowHideMain()
        ' A visible CalteLor always shows "▼ "; when hidden, only a status of "in" gives LOGOUT,
        ' and every other status, empty included, gives LOGIN.
        If CalteLor.Visible = True Then
            LoginBtn.Text = "▼ "
            Exit Sub
        End If
        If CalteLor.Visible = False Then
            If CalteLor.loginStatus.Text = "in" Then
                LoginBtn.Text = "LOGOUT"
            Else
                LoginBtn.Text = "LOGIN"
            End If

        End If
    End Sub

End Class
