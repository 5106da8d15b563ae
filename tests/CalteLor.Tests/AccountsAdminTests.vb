''' <summary>
''' Accounts and admin forms, driven in-process through the forms' own handlers on the test's X
''' display against a fresh share: register, log in and out, one session per account, password
''' change, the Accounts admin, SetConfig, themes, levels/ranks/reset and the announcement.
''' </summary>
Public Class AccountsAdminTests
    Implements IDisposable

    Private ReadOnly F As Global.CalteLor.My.MyProject.MyForms = Global.CalteLor.My.MyProject.Forms
    Private ReadOnly Main As Global.CalteLor.CalteLor

    Public Sub New()
        TestShare.Rebuild()
        ' xUnit builds a new instance of this class for each test and calls Dispose after it, so
        ' the constructor rebuilds the share and first clears any form still open from before,
        ' making every test start from the same databases and fresh forms.
        Dispose()
        ' The program looks beside its exe; in a test the exe is the test host.
        CheckSetup = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CalteLor.exe.config")
        TestShare.CopyThemesBesideTestHost()
        ' A starts each test as False; the levels test sets it to True only inside its Try and
        ' puts it back in its Finally.
        A = False
        Main = F.CalteLor
        ' Settings and theme colours are read from the freshly rebuilt share before any form is
        ' touched, as the program does at start; tests that change settings call LoadInitialCfg
        ' again to pick them up.
        Main.LoadInitialCfg()
        Main.LoadThemesDb()
    End Sub

    ''' <summary>Closes the forms these tests open, so none is left on the display for later tests.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' OpenForms is copied first because disposing a form removes it from that collection,
        ' which would break a loop over the live collection.
        For Each f As Windows.Forms.Form In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form).ToArray()
            f.Dispose()
        Next
        ' Setting a My.Forms default instance to Nothing disposes it, and the next access creates
        ' a new form, so no control text or state carries over from one test to the next.
        F.CalteLor = Nothing : F.Accounts = Nothing : F.SetConfig = Nothing : F.StartPanel = Nothing
        F.NotifMsg = Nothing : F.Register = Nothing : F.UserSettings = Nothing : F.Bag = Nothing
        F.TransactionLogs = Nothing : F.ThemesForm = Nothing : F.LevelSettings = Nothing : F.RankNames = Nothing
        F.ResetPlayerStat = Nothing : F.Announcement = Nothing : F.TopPlayers = Nothing : F.ScreenLocker = Nothing
    End Sub

    ''' <summary>Types name and password on the login window and presses LOGIN (trial notice answered).</summary>
    Private Function Login(name As String, pass As String) As List(Of String)
        ' As a user would, wait for the last relinking to finish (at its end it clears the boxes).
        Do
            Windows.Forms.Application.DoEvents()
        Loop While Main.BackgroundWorker1.IsBusy
        ' One more pass runs messages queued as the worker finished, so nothing clears the boxes
        ' after the name and password are filled in.
        Windows.Forms.Application.DoEvents()
        Main.usernamebox.Text = name
        Main.passwordbox.Text = pass
        ' The login runs under Answer with OK, so every message box it raises is dismissed and its
        ' text returned; callers check these texts, such as the restricted-account banner or the
        ' other-PC notice.
        Return Answer(Windows.Forms.DialogResult.OK, Sub() Main.LoginButton())
    End Function

    Private Shared Function Online(name As String) As List(Of Object())
        ' NewPC holds the PC that owns the session now and PrevPC the one it was taken from; an
        ' empty result means the account has no session row.
        Return TestShare.Query("online.mdb", "SELECT NewPC, PrevPC FROM onlines WHERE USER_NAME=?", name)
    End Function

    Private Shared Sub AddUser(name As String, pass As String, level As Integer)
        ' Two hashes are stored as registration stores them: PASS_WORD from the lower-cased
        ' password for case-insensitive logins and CasePassWord from the password as typed, so
        ' "Pw" gives MD5Hasher("pw") and MD5Hasher("Pw").
        TestShare.Query("dbase.mdb", "INSERT INTO TBLLOGIN (USER_NAME, PASS_WORD, CasePassWord, AdminLvl) VALUES (?,?,?,?)", name, MD5Hasher(pass.ToLower), MD5Hasher(pass), level)
    End Sub

    <Fact>
    Public Sub RegisterThenLoginRefusesWrongPasswordAndRestrictedAccount()
        Dim reg As Global.CalteLor.Register = F.Register
        reg.USER_NAMEBx.Text = "Player1" : reg.PASS_WORDBX.Text = "Secret1" : reg.RetypePassBx.Text = "Secret1"
        Click(reg, "ApplyBtn_Click")
        Assert.Equal("Account name: [Player1] was registered successfully!", F.NotifMsg.MSGLbl.Text)
        ' For "Secret1" the row must hold MD5Hasher("secret1") in PASS_WORD and
        ' MD5Hasher("Secret1") in CasePassWord.
        Assert.Equal({CObj(MD5Hasher("secret1")), MD5Hasher("Secret1")}, TestShare.Query("dbase.mdb", "SELECT PASS_WORD, CasePassWord FROM TBLLOGIN WHERE USER_NAME='Player1'")(0))

        Login("Player1", "wrong")
        Assert.Equal("Username and Password Mismatch!...", F.NotifMsg.MSGLbl.Text)
        Assert.Equal("out", Main.loginStatus.Text)

        Login("Player1", "Secret1")
        Assert.Equal("in", Main.loginStatus.Text)
        Assert.Equal(compname, Online("player1")(0)(0))
        Click(Main, "LogoutBtn_Click")

        TestShare.Query("dbase.mdb", "UPDATE TBLLOGIN SET RestrictAcc=1 WHERE USER_NAME='Player1'")
        ' With RestrictAcc set, the right password still fails: the banner is among the returned
        ' messages and the status stays "out".
        Assert.Contains("A C C O U N T   R E S T R I C T E D ! ! !", Login("Player1", "Secret1"))
        Assert.Equal("out", Main.loginStatus.Text)

        ' A referral code gives each referral reward once.
        TestShare.Query("dbase.mdb", "UPDATE TBLLOGIN SET MyReferralCode='RF-1' WHERE USER_NAME='Player1'")
        ' Two reward items of type 2 and item number 1024; registering with the code RF-1 must
        ' give the new account both, one row each.
        TestShare.Query("ItemShop.mdb", "INSERT INTO RewardItems (ItemReward, RewardItemType, ITEMIDNUMBER) VALUES ('Cap', 2, 1024), ('Mug', 2, 1024)")
        reg = F.Register
        reg.USER_NAMEBx.Text = "Player2" : reg.PASS_WORDBX.Text = "Secret2" : reg.RetypePassBx.Text = "Secret2" : reg.ReferralTx.Text = "RF-1"
        Answer(Windows.Forms.DialogResult.OK, Sub() Click(reg, "ApplyBtn_Click"))
        Assert.Equal({"Cap", "Mug"}, TestShare.Query("ItemShop.mdb", "SELECT ItemProduct FROM UserItems ORDER BY ItemProduct").Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub LogoutAndCloseRemoveTheSessionOnce()
        AddUser("player1", "pw", 0)
        Login("player1", "pw")
        Click(Main, "LogoutBtn_Click")
        Assert.Empty(Online("player1"))
        Assert.Equal("[Public]", Main.nameLbl.Text)
        Assert.False(Main.IsDisposed)
        ' The X: closeAll, which FormClosing runs again; the guard keeps the teardown to once.
        Login("player1", "pw")
        Click(Main, "XcloseBtn_Click")
        Assert.Empty(Online("player1"))
        Assert.True(Main.isLogout)
    End Sub

    <Fact>
    Public Sub SecondPcTakesOverAStaleSessionAndKickLogsOut()
        AddUser("player1", "pw", 0)
        ' LastLogin is written with Now.ToString() because the program stores dates as text in the
        ' current culture; a fresh stamp means PC2 is still active, so this PC is refused and the
        ' row keeps PC2.
        TestShare.Query("online.mdb", "INSERT INTO onlines (USER_NAME, UserLogin, NewPC, LastLogin) VALUES ('player1', 1, 'PC2', ?)", Now.ToString())
        Assert.Contains(Login("player1", "pw"), Function(m) m.StartsWith("Still running on PC2"))
        Assert.Equal("PC2", Online("player1")(0)(0))

        ' A minute later without a stamp from PC2, this PC takes the account over.
        TestShare.Query("online.mdb", "UPDATE onlines SET LastLogin=?", Now.AddMinutes(-2).ToString())
        Login("player1", "pw")
        ' After the takeover this PC's name is in NewPC and the former owner is kept in PrevPC.
        Assert.Equal({CObj(compname), "PC2"}, Online("player1")(0))

        ' PC2 takes it back: this PC sees its name in PrevPC, logs out and leaves PC2's row.
        TestShare.Query("online.mdb", "UPDATE onlines SET NewPC='PC2', PrevPC=?", compname)
        ' The online check is called directly seven times in place of its timer; in this test that
        ' is enough for the PrevPC match to be seen and the logout to run without deleting PC2's
        ' row.
        For i As Integer = 1 To 7 : Main.checkonline() : Next
        Assert.Equal("out", Main.loginStatus.Text)
        Assert.Equal("PC2", Online("player1")(0)(0))

        ' An admin's Kick in Accounts.
        TestShare.Query("online.mdb", "DELETE FROM onlines")
        Login("player1", "pw")
        F.Accounts.UsernameTx.Text = "player1"
        ' KickUser acts on the name in UsernameTx; the kicked PC learns of it through its own
        ' online checks, which show the forced-logout notice and remove the session row.
        F.Accounts.KickUser()
        For i As Integer = 1 To 7 : Main.checkonline() : Next
        Assert.Equal("Your account player1 was forced logout.", F.NotifMsg.MSGLbl.Text)
        Assert.Equal("out", Main.loginStatus.Text)
        Assert.Empty(Online("player1"))
    End Sub

    <Fact>
    Public Sub PlayerChangesPassword()
        AddUser("player1", "old", 0)
        Login("player1", "old")
        Dim us As Global.CalteLor.UserSettings = F.UserSettings
        us.CurrentPassTx.Text = "old" : us.PASS_WORDBX.Text = "New1" : us.RetypePassBx.Text = "New1"
        Click(us, "ApplyBtn_Click")
        Assert.Equal("Password Successfully Changed!", F.NotifMsg.MSGLbl.Text)
        ' The lock screen (on in SetConfig) takes the new password, not the old one.
        LockScreen = True
        ' The locker compares the typed password's hash with the one kept at login, so accepting
        ' only "New1" shows that the password change also updated that kept hash.
        Main.screen_lock()
        F.ScreenLocker.UnlockPassTx.Text = "old"
        F.ScreenLocker.UnlockBtn.PerformClick()
        Assert.True(F.ScreenLocker.Visible)
        F.ScreenLocker.UnlockPassTx.Text = "New1"
        F.ScreenLocker.UnlockBtn.PerformClick()
        Assert.False(F.ScreenLocker.Visible)
        Click(Main, "LogoutBtn_Click")
        ' Passwords are case-insensitive by default, so the lower-case "new1" matches the new
        ' password "New1".
        Login("player1", "new1")
        Assert.Equal("in", Main.loginStatus.Text)
    End Sub

    Private Shared Sub SelectItem(list As Windows.Forms.ListView, text As String)
        For Each item As Windows.Forms.ListViewItem In list.Items
            ' Each item's selection is set to the result of the comparison, so only the item whose
            ' text matches stays selected and every other one is deselected.
            item.Selected = item.Text = text
        Next
    End Sub

    <Fact>
    Public Sub AdminListsSearchesAndEditsAccounts()
        AddUser("vip1", "pw", 1) : AddUser("player1", "pw", 0)
        Dim acc As Global.CalteLor.Accounts = F.Accounts
        acc.Show()
        ' The level column shows the seeded admin first, then AdminLvl 1 as VIP and AdminLvl 0 as
        ' Member.
        Assert.Equal({"Administrator", "VIP", "Member"}, acc.AccountsList.Items.Cast(Of Windows.Forms.ListViewItem).Select(Function(i) i.SubItems(3).Text))
        acc.SearchBoxTx.Text = "vip"
        ' Single fails unless the search for "vip" leaves exactly one row.
        Assert.Equal("VIP", acc.AccountsList.Items.Cast(Of Windows.Forms.ListViewItem).Single().SubItems(3).Text)
        ' Editing from the search result keeps the level and bans the account with a new password.
        SelectItem(acc.AccountsList, "2")
        Click(acc, "AccountsList_Click")
        acc.EditChk.Checked = True
        acc.RestrictedCbx.Text = "Yes" : acc.ChangePassTx.Text = "New1"
        Click(acc, "UpdateBtn_Click")
        ' AdminLvl comes back as Long (SQLite integer) and RestrictAcc as Boolean (BOOLEAN
        ' column); the new password is stored hashed in lower case.
        Assert.Equal({CObj(1L), True, MD5Hasher("new1")}, Row("dbase.mdb", "SELECT AdminLvl, RestrictAcc, PASS_WORD FROM TBLLOGIN WHERE USER_NAME='vip1'"))
        SelectItem(acc.AccountsList, "3")
        Click(acc, "AccountsList_Click")
        acc.EditChk.Checked = True
        acc.AccLevCbx.Text = "Staff"
        Click(acc, "UpdateBtn_Click")
        ' Choosing Staff stores AdminLvl 2.
        Assert.Equal(2L, Row("dbase.mdb", "SELECT AdminLvl FROM TBLLOGIN WHERE USER_NAME='player1'")(0))
    End Sub

    <Fact>
    Public Sub AdminDeletesAnAccountAfterPasswordButNotTheAdministrator()
        AddUser("player1", "pw", 0)
        ' The save folder is found by replacing /Dbase with /Accounts/player1 in the share path;
        ' it has to exist so the delete has a folder to remove.
        Dim saves As String = TestShare.DbasePath.Replace("/Dbase", "/Accounts/player1")
        IO.Directory.CreateDirectory(saves)
        Login("admin", "admin12345")
        Dim acc As Global.CalteLor.Accounts = F.Accounts
        acc.Show()
        SelectItem(acc.AccountsList, "1")
        Click(acc, "AccountsList_Click")
        ' Item 1 is the seeded admin account; deleting it is refused with one message box and no
        ' password prompt.
        Assert.Equal({"You cannot delete Admin Account, change it's password instead!"}, Answer(Windows.Forms.DialogResult.OK, Sub() Click(acc, "DeleteBtn_Click")))
        SelectItem(acc.AccountsList, "2")
        Click(acc, "AccountsList_Click")
        Click(acc, "DeleteBtn_Click")
        ' Deleting any other account first asks for the admin password on AskPasswordPnl.
        Assert.True(acc.AskPasswordPnl.Visible)
        ' Answering No keeps the account and asks nothing about its saves.
        acc.AskingPassTx.Text = "admin12345"
        Assert.Single(Answer(Windows.Forms.DialogResult.No, Sub() Click(acc, "AskingPassBtn_Click")))
        Assert.Single(TestShare.Query("dbase.mdb", "SELECT * FROM TBLLOGIN WHERE USER_NAME='player1'"))
        SelectItem(acc.AccountsList, "2")
        Click(acc, "AccountsList_Click")
        Click(acc, "DeleteBtn_Click")
        acc.AskingPassTx.Text = "admin12345"
        ' The save-folder question is the last message; answering Yes removes the account row and
        ' the folder.
        Assert.Equal("Do you want to delete player1's save games (Save Folder) as well?", Answer(Windows.Forms.DialogResult.Yes, Sub() Click(acc, "AskingPassBtn_Click")).Last())
        Assert.Empty(TestShare.Query("dbase.mdb", "SELECT * FROM TBLLOGIN WHERE USER_NAME='player1'"))
        Assert.False(IO.Directory.Exists(saves))
    End Sub

    <Fact>
    Public Sub AdminEditsPointsRfidAndViewsBagAndHistory()
        AddUser("player1", "pw", 0)
        ' USERID 2 ties this account to the UserItems row with USERIDNUMBER 2; of the two history
        ' rows only the first belongs to player1.
        TestShare.Query("Accounts.mdb", "INSERT INTO ACCOUNTS (USER_NAME, USERID, MyPoints) VALUES ('player1', 2, 5)")
        TestShare.Query("ItemShop.mdb", "INSERT INTO UserItems (ItemProduct, ItemAvailability, USERIDNUMBER) VALUES ('Potion', 1, 2)")
        TestShare.Query("ItemShop.mdb", "INSERT INTO ALLHISTORYLOGS (IDNUMBER, USER_NAME, ItemProduct, ItemPoints, DATETIMELOG) VALUES (2, 'player1', 'Potion', 3, '1/2/2026'), (1, 'admin', 'Card', 4, '1/3/2026')")
        Login("admin", "admin12345")
        Dim acc As Global.CalteLor.Accounts = F.Accounts
        acc.Show()
        Click(acc, "PointSystemBtn_Click")
        SelectItem(acc.SystemPointLV, "1")
        Click(acc, "SystemPointLV_Click")
        Click(acc, "PointEditBtn_Click")
        acc.AskingPassTx.Text = "admin12345"
        ' After the admin password, the form shows the current balance of 5; the new value is read
        ' back as 50.0 because MyPoints is a floating-point column.
        Click(acc, "AskingPassBtn_Click")
        Assert.Equal("5", acc.AskSystemPointsTx.Text)
        acc.AskSystemPointsTx.Text = "50"
        Click(acc, "UpdateSystemPointsBtn_Click")
        Assert.Equal(50.0, Row("Accounts.mdb", "SELECT MyPoints FROM ACCOUNTS WHERE USER_NAME='player1'")(0))

        SelectItem(acc.SystemPointLV, "1")
        Click(acc, "SystemPointLV_Click")
        Click(acc, "ScanRFID_Click")
        acc.ScanCardTx.Text = "CARD1"
        ' UpdateMemberCard is called directly with no sender; it saves the scanned code for the
        ' selected account, and Button2 then clears it to an empty string.
        Assert.Equal({"player1's RFID Saved!"}, Answer(Windows.Forms.DialogResult.OK, Sub() acc.UpdateMemberCard(Nothing, EventArgs.Empty)))
        Assert.Equal("CARD1", Row("dbase.mdb", "SELECT RFIDCode FROM TBLLOGIN WHERE USER_NAME='player1'")(0))
        Answer(Windows.Forms.DialogResult.OK, Sub() Click(acc, "Button2_Click"))
        Assert.Equal("", Row("dbase.mdb", "SELECT RFIDCode FROM TBLLOGIN WHERE USER_NAME='player1'")(0))

        acc.ShowBagsChk.Checked = True
        ' Ticking ShowBagsChk fills the Bag form with the selected account's items, with the item
        ' name in the third column.
        Assert.Equal("Potion", F.Bag.ItemBagLV1.Items(0).SubItems(2).Text)

        Click(acc, "Button1_Click")
        Dim logs As Global.CalteLor.TransactionLogs = F.TransactionLogs
        Click(logs, "LoadHistoryBtn_Click")
        Assert.Equal(2, logs.AllHistoryLogsLV.Items.Count)
        logs.NameRDBtn.Checked = True
        logs.SearchBoxTx.Text = "player"
        ' The name filter with "player" drops the admin's row, leaving only player1's Potion.
        Assert.Equal("Potion", logs.AllHistoryLogsLV.Items.Cast(Of Windows.Forms.ListViewItem).Single().SubItems(3).Text)
    End Sub

    <Fact>
    Public Sub SetConfigAppliesSettingsReadBackAtStartAndBacksUp()
        Dim sc As Global.CalteLor.SetConfig = F.SetConfig
        sc.Show()
        sc.ShowAnnoucementChk.Checked = True
        Click(sc, "ApplyConfigBtn_Click")
        ' Only what was changed changes: the daily spin (on by default on the form) stays off.
        Assert.Equal({CObj(True), False}, Row("settings.mdb", "SELECT ShowAnnouncement, DailySpin FROM Settings WHERE SettingsID=1"))
        ' Re-reading the settings shows that the stored flag reaches the global read at start.
        Main.LoadInitialCfg()
        Assert.True(showAnnouncement)
        Click(F.SetConfig, "Button1_Click")
        ' Button1 on SetConfig writes one backup folder under the share's Backup directory.
        Assert.Single(IO.Directory.GetDirectories(TestShare.DbasePath & "Backup"))
    End Sub

    <Fact>
    Public Sub WithLockScreenOffTheIdleCheckDoesNotLock()
        Dim sc As Global.CalteLor.SetConfig = F.SetConfig
        sc.Show()
        sc.LockScreenChk.Checked = False
        Click(sc, "ApplyConfigBtn_Click")
        Main.LoadInitialCfg()
        AddUser("player1", "pw", 0)
        Login("player1", "pw")
        ' SCRSVR is set to 0 before the idle check runs sixty times; with the lock screen turned
        ' off, none of these calls shows the locker.
        SCRSVR = 0
        For i As Integer = 1 To 60
            Main.IdleMonitoring()
        Next
        Assert.False(F.ScreenLocker.Visible)
    End Sub

    <Fact>
    Public Sub ThemeIsChosenForNextStartAndColoursAreSaved()
        ' The theme list is built from folders under RootPathTheme, so an empty Dark folder is
        ' enough to offer it; the Finally removes the folder again.
        Dim dark As String = IO.Path.Combine(RootPathTheme, "Dark")
        IO.Directory.CreateDirectory(dark)
        Try
            Dim tf As Global.CalteLor.ThemesForm = F.ThemesForm
            tf.Show()
            tf.ThemesComboBx.Text = "Dark"
            Assert.False(tf.ChangeColors.Enabled)
            ' Answering No to the restart prompt still saves Dark as the theme for the next start.
            Assert.Contains("Applying new themes needs this application to be restarted", Answer(Windows.Forms.DialogResult.No, Sub() Click(tf, "ApplyTheme_Click")).Single())
            Assert.Equal("Dark", Row("settings.mdb", "SELECT ThemeName FROM Settings WHERE SettingsID=1")(0))

            tf = F.ThemesForm
            tf.Show()
            tf.Color1.Text = "-65536"
            Click(tf, "SaveBtn_Click")
            Assert.Equal(-65536L, Row("settings.mdb", "SELECT COLOR1 FROM Settings WHERE ThemeName='DefaultThemeColor'")(0))
            ' QColor1 is zeroed first, so the check proves LoadThemesDb read the saved value of
            ' the default theme back.
            QColor1 = 0
            Main.LoadThemesDb()
            Assert.Equal(-65536, QColor1)
        Finally
            IO.Directory.Delete(dark)
        End Try
    End Sub

    <Fact>
    Public Sub LevelsAndRanksSaveOnlyWhenActivatedAndFeedThePointSystem()
        Dim lv As Global.CalteLor.LevelSettings = F.LevelSettings
        lv.Show()
        SelectItem(lv.LevellingLV, "5")
        Click(lv, "LevellingLV_Click")
        lv.LevelExpTx.Text = "6"
        Click(lv, "ChangeBtn_Click")
        ' With A False the save shows "Paid version only..." and the database keeps the old score
        ' of 5.
        Assert.Equal({"Paid version only..."}, Answer(Windows.Forms.DialogResult.OK, Sub() Click(lv, "SaveRankBtn_Click")))
        Assert.Equal(5.0, Row("ItemShop.mdb", "SELECT LevelScore FROM Levels WHERE IDNUMBER=5")(0))
        A = True
        Try
            Click(lv, "SaveRankBtn_Click")
            Assert.Equal(6.0, Row("ItemShop.mdb", "SELECT LevelScore FROM Levels WHERE IDNUMBER=5")(0))
            LoadLevels()
            ' LoadLevels reloads the table into LevelLv, so index 5 now holds the saved score.
            Assert.Equal(6.0, LevelLv(5))

            Dim rn As Global.CalteLor.RankNames = F.RankNames
            rn.Show()
            SelectItem(rn.RankLV, "6")
            Click(rn, "RankLV_Click")
            rn.TxRank.Text = "Bronze-X" : rn.TxExp.Text = "6" : rn.TxRnkPoints.Text = "0.08"
            Click(rn, "ChangeBtn_Click")
            ' The absence hours are saved with the ranks but kept among the settings, so they come
            ' back through LoadInitialCfg.
            rn.HoursAbsentNum.Value = 48
            Click(rn, "SaveRankBtn_Click")
            LoadRanks()
            Assert.Equal("Bronze-X", Rank(6))
            Main.LoadInitialCfg()
            Assert.Equal(48, HoursAbsent)
        Finally
            A = False
        End Try
    End Sub

    <Fact>
    Public Sub ResetPlayerStatResetsLevelsAfterTheCaseSensitiveAdminPassword()
        ' With CaseSensitive set, the admin password in the reset form has to match "BossPw"
        ' exactly.
        TestShare.Query("settings.mdb", "UPDATE Settings SET CaseSensitive=1")
        Main.LoadInitialCfg()
        AddUser("boss", "BossPw", 3)
        TestShare.Query("Accounts.mdb", "INSERT INTO ACCOUNTS (USER_NAME, MyLevel, PlayedMinutes, MyPoints) VALUES ('p1', 5, 300, 10), ('p2', 2, 90, 1)")
        Login("boss", "BossPw")
        ' The login's "updating links..." notice closes itself; under Mono with no window manager its
        ' closing ends the next message box at once, so the test waits until it has gone.
        TestShare.WaitFor(Function() Not Main.BackgroundWorker1.IsBusy AndAlso Not F.MonitoringLinkFolders.Visible)
        Threading.Thread.Sleep(300) : Windows.Forms.Application.DoEvents()
        Dim rs As Global.CalteLor.ResetPlayerStat = F.ResetPlayerStat
        rs.Show()
        rs.ResetLvlChk.Checked = True
        rs.AskingPassTx.Text = "BossPw"
        ' The reset asks once to confirm that all players will be logged out; Yes starts the
        ' timer.
        Assert.Equal({"All Players will be logged-out!"}, Answer(Windows.Forms.DialogResult.Yes, Sub() Click(rs, "AskingPassBtn_Click")))
        ' The update waits nine ticks of its timer for the players to log out.
        Dim done = Answer(Windows.Forms.DialogResult.OK, Sub()
                                                             For i As Integer = 1 To 9 : Click(rs, "Timer1_Tick") : Next
                                                         End Sub)
        Assert.Equal({"Players's Level has been reset!..." & vbNewLine}, done)
        ' Every account gets level 0 and 0 played minutes, while points are left alone: p1 keeps
        ' 10.
        Assert.All(TestShare.Query("Accounts.mdb", "SELECT MyLevel, PlayedMinutes FROM ACCOUNTS"), Sub(r) Assert.Equal({CObj(0L), 0L}, r))
        Assert.Equal(10.0, Row("Accounts.mdb", "SELECT MyPoints FROM ACCOUNTS WHERE USER_NAME='p1'")(0))
    End Sub

    <Fact>
    Public Sub AnnouncementShowsAfterLoginAndAdminEditsItsText()
        Dim images As String = IO.Path.Combine(IO.Path.GetTempPath(), "caltelor-announce") & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(images)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Themes", "DefaultTheme", "PortratMain.png"), images & "news.png", True)
        TestShare.Query("settings.mdb", "UPDATE Settings SET ShowAnnouncement=1")
        Main.LoadInitialCfg()
        ' The folder is set before login, so the announcement opened at login lists news.png from
        ' it.
        F.Announcement.RootPathAnnouncement = images
        Login("admin", "admin12345")
        Assert.True(F.Announcement.Visible)
        Assert.Equal("news.png", F.Announcement.WallpapersCbx.Items(0))
        ' A folder with no pictures yet shows an empty slideshow whose arrows do nothing.
        F.Announcement = Nothing
        F.Announcement.RootPathAnnouncement = IO.Directory.CreateDirectory(IO.Path.Combine(images, "none")).FullName & IO.Path.DirectorySeparatorChar
        F.Announcement.Show()
        Click(F.Announcement, "Label1_Click") : Click(F.Announcement, "Label2_Click")
        ' With no pictures the arrows leave the background empty instead of failing.
        Assert.Null(F.Announcement.BackgroundImage)

        Dim top As Global.CalteLor.TopPlayers = F.TopPlayers
        top.Show()
        ' The share's seeded announcement text is "Welcome!".
        Assert.Equal("Welcome!", top.AnnouncementRtx.Text)
        Click(top, "EditAnnouncementLbl_Click")
        top.AnnouncementRtx.Text = "Tournament at 8"
        ' The first click opens the text for editing and the second saves it to ANNOUNCEMENT row
        ' 1.
        Click(top, "EditAnnouncementLbl_Click")
        Assert.Equal("Tournament at 8", Row("ItemShop.mdb", "SELECT Announcement FROM ANNOUNCEMENT WHERE IDNUMBER=1")(0))
    End Sub
End Class
