''' <summary>
''' The notification popup and the lock screen, driven in-process through mod01 and the main
''' form's own routines on the test's X display.
''' </summary>
Public Class NotifAndLockTests
    <Fact>
    Public Sub NotifShowsTheMessageAndClosesWhenItsCountdownEnds()
        MessageBoxIMG = True
        MSGBoxNotif("You've got Rewards in your bag, go check it out!", "Loyal Chest Rewards!")
        Dim popup As Global.CalteLor.NotifMsg = Global.CalteLor.My.MyProject.Forms.NotifMsg
        Assert.True(popup.Visible)
        Assert.Equal("You've got Rewards in your bag, go check it out!", popup.MSGLbl.Text)
        ' 100 tenths of a second is 10 s: a shorter countdown ends the same way.
        popup.TimerLbl.Text = 5
        Pump(3000)
        Assert.True(popup.IsDisposed)
    End Sub

    <Fact>
    Public Sub LockScreenUnlocksOnlyWithTheLoginPassword()
        MessageBoxIMG = True
        Dim main As Global.CalteLor.CalteLor = Global.CalteLor.My.MyProject.Forms.CalteLor
        main.loginStatus.Text = "in"
        main.nameLbl.Text = "player1"
        main.SecretPassLbl.Text = MD5Hasher("secret")
        LockScreen = True
        main.screen_lock()
        Dim locker As Global.CalteLor.ScreenLocker = Global.CalteLor.My.MyProject.Forms.ScreenLocker
        Pump(1000)
        locker.UnlockPassTx.Text = "wrong"
        locker.UnlockBtn.PerformClick()
        Assert.True(locker.Visible)
        locker.UnlockPassTx.Text = "secret"
        locker.UnlockBtn.PerformClick()
        Assert.False(locker.Visible)
    End Sub

    Private Shared Sub Pump(milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Class
