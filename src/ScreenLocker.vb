''' <summary>
''' Full-screen lock shown by CalteLor.screen_lock and faded in by CalteLor's Delay timer. The
''' wallpaper and colours come from SkinThemes.forcescreenunlock; the settings below from
''' LoadInitialCfg/SetConfig are read again at every lock.
''' </summary>
Public Class ScreenLocker

    Private Sub ScreenLocker_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Bounds = New Rectangle(0, 0, screenWidth, screenHeight)
    End Sub

    Private Sub ScreenLocker_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        UserNameLbl.Text = CalteLor.nameLbl.Text
        CompNameTx.Text = compname
        ComputerNameLbl.Text = compname
        ComputerNameLbl.Visible = ShowPCName
        BackgroundImageLayout = If(StratchWP, ImageLayout.Stretch, ImageLayout.Center)
        TimeLbl.Text = Format(Now, "hh:mm tt")
        ClockTimer.Enabled = Visible
    End Sub

    Private Sub ClockTimer_Tick(sender As Object, e As EventArgs) Handles ClockTimer.Tick
        TimeLbl.Text = Format(Now, "hh:mm tt")
    End Sub

    ''' <summary>
    ''' The typed password is hashed the way login does (lower-cased unless passwords are
    ''' case-sensitive) and compared with the hash kept at login. The PublicName account, whose
    ''' password box is hidden, unlocks without one.
    ''' </summary>
    Private Sub UnlockBtn_Click(sender As Object, e As EventArgs) Handles UnlockBtn.Click
        Dim password As String = UnlockPassTx.Text
        UnlockPassTx.Text = Nothing
        If CalteLor.CaseSensitiveChk.Checked = False Then password = password.ToLower()
        If CalteLor.nameLbl.Text = PublicName Or MD5Hasher(password) = CalteLor.SecretPassLbl.Text Then
            Hide()
        Else
            MSGBoxError("Wrong Password!", "Screen Locker")
        End If
    End Sub
End Class
