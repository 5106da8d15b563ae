' Implements the launcher form's activation, tray menu, screen lock, point system and idle
' monitoring. CLTI checks a license string against a downloaded list and records it in the ACT
' table, while RegisterSerialCode and PutSerial store the machine's serial in the SerialCode table
' and in an ini file. Timer1 counts EnablingLogin down before the login controls are re-enabled,
' LoadTimer drives IdleMonitoring, and each Timer2 tick advances the point system through
' MyPointSystemDoWork. StartPointSystem calls ConnectPlayerPointSystemDbase to load the point data
' before it seeds the progress bars. Shared fields such as MyMainProgress, MyMinuteProgress and
' MyPoints carry that state from one call to the next.
Imports System.Threading
Imports System.Net
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Partial Public Class CalteLor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Upserts the SerialCode row keyed by compname: an existing row gets new SERIALCODE, MAC and
    ''' ACTIVE values, and otherwise a row is inserted. PutSerial then writes the same serial and
    ''' rlbl.Text to the ini file. The catch block is empty, so any exception ends the method
    ''' silently and skips PutSerial.
    ''' </summary>
    Sub RegisterSerialCode()
        Try
            ConnectSerial_LC()
            CMD_LC = New OleDbCommand("SELECT * FROM SerialCode WHERE PCName=?", STRCON_LC)
            CMD_LC.Parameters.AddWithValue("@PCName", If(compname, ""))
            DR_LC = CMD_LC.ExecuteReader
            If DR_LC.Read Then
                ' OleDb binds each ? by position, not by name, so the parameters must be added in
                ' the order SERIALCODE, MAC, ACTIVE, PCName. The @ names are labels only.
                CMD_LC = New OleDbCommand("UPDATE SerialCode SET SERIALCODE=?,MAC=?,ACTIVE=? WHERE PCName=?", STRCON_LC)
                CMD_LC.Parameters.AddWithValue("@SERIALCODE", If(ActivCode, ""))
                CMD_LC.Parameters.AddWithValue("@MAC", If(getMacAddress(), ""))
                ' ACTIVE takes rlbl.Text, the same text PutSerial later writes after the "=" in
                ' the ini value.
                CMD_LC.Parameters.AddWithValue("@ACTIVE", rlbl.Text)
                CMD_LC.Parameters.AddWithValue("@PCName", If(compname, ""))
                CMD_LC.ExecuteReader()
            Else
                CMD_LC = New OleDbCommand("INSERT INTO SerialCode (PCName,SERIALCODE,MAC,ACTIVE)VALUES(?,?,?,?)", STRCON_LC)
                CMD_LC.Parameters.AddWithValue("@PCName", If(compname, ""))
                CMD_LC.Parameters.AddWithValue("@SERIALCODE", If(ActivCode, ""))
                CMD_LC.Parameters.AddWithValue("@MAC", If(getMacAddress(), ""))
                CMD_LC.Parameters.AddWithValue("@ACTIVE", rlbl.Text)
                CMD_LC.ExecuteReader()
            End If
            ConnectionClose_LC()
            PutSerial(ActivCode)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts the one-second Timer1 that Timer1_Tick uses to count EnablingLogin down before the
    ''' login controls come back.
    ''' </summary>
    Sub enableLogin()
        Timer1.Interval = 1000
        Timer1.Enabled = True
        Timer1.Start()
    End Sub

    Sub enablesomebuttons()
        LoginBtn.Enabled = True
        LoginLbl.Enabled = True
        LoginPanel.Enabled = True
        RegisterBtn.Enabled = True
    End Sub

    Sub disablesomebuttons()
        LoginBtn.Enabled = False
        LoginPanel.Enabled = False
        RegisterBtn.Enabled = False
    End Sub
    ''' <summary>
    ''' When A is set, the controls are enabled at once and the countdown is skipped. Otherwise each
    ''' tick decrements EnablingLogin, and the label shows the count only once it is below
    ''' EnablingLoginTime. With both at 3, tick one changes no text, ticks two and three show
    ''' "Wait... 2" and "Wait... 1", and tick four sees 0 and enables the buttons.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        If A Then
            enablesomebuttons()
            Timer1.Stop()
            Timer1.Enabled = False
            LoginBtn.Text = "LOGIN"
            LoginLbl.Text = "→]"
            ActivateBtn.Text = "ABOUT"
            ' The menu item is chosen by index 2, so reordering LannoVoMenu changes which entry
            ' gets renamed.
            LannoVoMenu.Items(2).Text = "Already Activated"
        Else

            If EnablingLogin <= 0 Then
                enablesomebuttons()
                Timer1.Stop()
                Timer1.Enabled = False
                LoginBtn.Text = "LOGIN"
                LoginLbl.Text = "→]"
                ' Return skips the decrement below, leaving EnablingLogin at zero or less.
                Return
            ElseIf EnablingLogin < EnablingLoginTime Then
                LoginBtn.Text = "Wait... " & EnablingLogin
                LoginLbl.Text = EnablingLogin
            End If
            LoginBtn.Refresh()
            EnablingLogin -= 1
        End If

    End Sub
    ''' <summary>
    ''' Shows the activation dialog only while A is false, and otherwise just tells the user the
    ''' machine is already activated.
    ''' </summary>
    Sub Reactivate()
        If A Then
            MsgBox("This machine is already activated")
            Return
        End If
        If A = False Then
            AboutActivation.Show()
        End If
    End Sub
    ''' <summary>
    ''' Writes key compname under section SERIALS of serials.txt in GSsrvDbPath, with value
    ''' "serial=active". For serial X and rlbl.Text Y, the stored value is "X=Y". Errors are
    ''' swallowed.
    ''' </summary>
    Sub PutSerial(ByVal SerialCode As String)
        Try
            Dim maf As IniFile = New IniFile(GSsrvDbPath & "\serials.txt")
            maf.WriteValue("SERIALS", compname, SerialCode & "=" & rlbl.Text)

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Hiding the form also hides StartPanel. Showing the form brings StartPanel back only when
    ''' StartpanelShown is set and its Panel2 is visible.
    ''' </summary>
    Private Sub ShowHideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHideToolStripMenuItem.Click
        If Me.Visible Then
            Me.Visible = False
            StartPanel.Visible = False
        ElseIf Me.Visible = False Then
            Me.Visible = True
            If StartpanelShown Then
                If StartPanel.Panel2.Visible Then
                    StartPanel.Visible = True
                End If
            End If
            ' Runs on every show, so StartPanel's button glyph is reset even when the panel stays
            ' hidden.
            StartPanel.LoginBtn.Text = "▼ "
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        closeAll()
    End Sub

    Private Sub ActivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateToolStripMenuItem.Click
        AboutActivation.Show()
        AboutActivation.showActivation()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutActivation.Show()
        AboutActivation.showAbout()
    End Sub

    Private Sub CheckUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckUpdatesToolStripMenuItem.Click
        ' The Updater window opens only when the file at path z7 exists. Otherwise the user gets
        ' the missing-7z message and nothing is downloaded.
        If My.Computer.FileSystem.FileExists(z7) Then
            Updater.downloadfileLbl.Text = "CalteLor update..."
            Updater.txtFilesToDownload.Text = "https://downloads.example/gamesavemanager/update/CalteLor.exe"
            Updater.ActivityLbl.Text = "CALTELOR UPDATE"
            Updater.Show()
        Else
            MsgBox("7z.exe is missing, license cannot be extracted!")
        End If
    End Sub

    ''' <summary>
    ''' Activates the machine when license appears as a whole line in the downloaded list: it sets
    ''' A, enables the login controls, then makes sure an ACT row exists for the license. A
    ''' first-time insert shows a message and restarts the application. An existing row only closes
    ''' the connection. Download and database errors are swallowed, leaving A as it was.
    ''' </summary>
    Sub CLTI(ByVal license As String)

        Try
            ' Requests TLS 1.2 for the WebClient call below. If setting the protocol throws, the
            ' error is ignored and the download is still tried.
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
        Catch ex2 As Exception
        End Try

        ' The Ticks value makes every request URL distinct.
        Dim url As String = "https://downloads.example/gamesavemanager/License.txt?timestamp=" & DateTime.Now.Ticks

        Using wc = New WebClient()
            Try
                Dim webcontent = wc.DownloadString(url)
                ' A null or whitespace license is refused before ListsLicense runs, which also
                ' keeps license.Trim() there from being called on Nothing.
                If Not String.IsNullOrWhiteSpace(license) AndAlso ListsLicense(webcontent, license) Then
                    A = True
                    LoginBtn.Enabled = True
                    LoginLbl.Enabled = True

                    ConnectAcct_LC()
                    CMD_LC = New OleDbCommand("SELECT * FROM ACT WHERE Field1=?", STRCON_LC)
                    CMD_LC.Parameters.AddWithValue("@Field1", license)
                    DR_LC = CMD_LC.ExecuteReader
                    If DR_LC.Read Then
                        ConnectionClose_LC()
                    Else
                        ConnectAcct_LC()
                        CMD_LC = New OleDbCommand("INSERT INTO ACT (Field1,ACTIVE)VALUES(?,'ENABLED')", STRCON_LC)
                        CMD_LC.Parameters.AddWithValue("@Field1", license)
                        CMD_LC.ExecuteReader()
                        MessageBox.Show("Activated! Restarting Launcher...", "This Machine has been registered!")
                        ConnectionClose_LC()
                        Application.Restart()
                    End If
                End If
            Catch ex As Exception
            End Try

        End Using
    End Sub

    ''' <summary>
    ''' Splits on CR and LF separately, and RemoveEmptyEntries drops the gaps a CRLF pair would
    ''' leave. Each line and the key are trimmed and compared ordinally, so case matters. For
    ''' content "AAA" CRLF " BBB " and license "BBB ", the second line matches and the result is
    ''' True.
    ''' </summary>
    Private Shared Function ListsLicense(ByVal content As String, ByVal license As String) As Boolean
        If content Is Nothing Then Return False
        Dim key As String = license.Trim()
        For Each line As String In content.Split(New Char() {ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            If String.Equals(line.Trim(), key, StringComparison.Ordinal) Then Return True
        Next
        Return False
    End Function
    ''' <summary>
    ''' Acts only when LockScreen is on and loginStatus reads "in". The unlock password box is
    ''' hidden when nameLbl equals PublicName and shown for any other user. The locker is shown
    ''' first, then EventUser is tagged "fadeinSCLocker" and the Delay timer is restarted at 50 ms.
    ''' </summary>
    Sub screen_lock()
        If LockScreen = True And loginStatus.Text = "in" Then
            If nameLbl.Text = PublicName Then
                ScreenLocker.UnlockPassTx.Visible = False

            Else
                ScreenLocker.UnlockPassTx.Visible = True

            End If
            ScreenLocker.Show()
            EventUser = "fadeinSCLocker"
            Delay.Interval = 50
            Delay.Enabled = True
            Delay.Start()
        End If
    End Sub
    Private Sub LockScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockScreenToolStripMenuItem.Click
        If loginStatus.Text = "in" Then
            ' screensaveronly is cleared only for a logged-in user, and screen_lock does nothing
            ' when logged out anyway.
            screensaveronly = False
        End If
        screen_lock()
    End Sub

    ''' <summary>
    ''' Toggles the form from the tray icon. StartPanel returns only when its title label has moved
    ''' off both placeholder texts, so no empty game panel appears. MainMenuLocation runs on every
    ''' click, and the menu panel is hidden while logged out.
    ''' </summary>
    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        If Me.Visible = False Then
            Me.Visible = True
            If StartpanelShown Then
                If StartPanel.GameTitleLbl.Text <> "Game Title" And StartPanel.GameTitleLbl.Text <> "GameTitlelbl" Then
                    StartPanel.Visible = True
                End If
            End If
        ElseIf Me.Visible Then
            Me.Visible = False
            StartPanel.Visible = False
        End If
        MainMenuLocation()
        If loginStatus.Text = "out" Then
            MenuPn.Visible = False
        End If
    End Sub

    Private Sub XminBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XminBtn.Click
        Me.Visible = False
        StartPanel.Visible = False
    End Sub
    ''' <summary>
    ''' Resets the point-system fields and the level label before a load, so a disabled account or a
    ''' failed lookup leaves defaults rather than a previous user's values.
    ''' </summary>
    Sub ClearStatus()
        LevelLbl.Text = "Lv.1 "
        MyRank = "Newbie"
        MyPointSystem = False
        MyPoints = 0.0
        MyMinuteProgress = 0
        MyMainProgress = 0
        MyLevel = 0
        MyRank = 0
        PlayedMinutes = 0
        MyRanking = 0
        PlayedHours = 0
        SpeedupTimerItem = 0
    End Sub

    ''' <summary>
    ''' Loads point-system state for nameLbl.Text from ACCOUNTS. If the row has PointSystemEnabled
    ''' false, MyPointSystem stays off and the method returns. If it is true, every counter plus
    ''' GiftLv is copied into fields. With no row, a new account row is inserted and the system is
    ''' switched on with GiftLv 0. The early Return and the catch path both skip the rank-down and
    ''' reward steps at the end.
    ''' </summary>
    Sub ConnectPlayerPointSystemDbase()
        NotForPublic()

        Try
            ClearStatus()
            ConnectAccounts()
            CMD_ACCT = New OleDbCommand("SELECT * FROM ACCOUNTS WHERE USER_NAME=?", STRCON_ACCT)
            CMD_ACCT.Parameters.AddWithValue("@USER_NAME", nameLbl.Text)
            DR_ACCT = CMD_ACCT.ExecuteReader()
            If DR_ACCT.Read Then
                If DR_ACCT("PointSystemEnabled") = False Then
                    ConnectAccountsClose()
                    MyPointSystem = False
                    Return
                ElseIf DR_ACCT("PointSystemEnabled") = True Then
                    MyPointSystem = True
                    MyPoints = DR_ACCT("MyPoints")
                    MyMinuteProgress = DR_ACCT("MyMinuteProgress")
                    MyMainProgress = DR_ACCT("MyMainProgress")
                    MyLevel = DR_ACCT("MyLevel")
                    MyRank = DR_ACCT("MyRank")
                    PlayedMinutes = DR_ACCT("PlayedMinutes")
                    MyRanking = DR_ACCT("MyRanking")
                    PlayedHours = DR_ACCT("PlayedHours")
                    LevelLbl.Text = "Lvl. " & MyLevel
                    RankLbl.Text = MyRank
                    GiftLv = DR_ACCT("GiftLv")
                End If
            ElseIf Not DR_ACCT.Read Then
                ConnectAccounts()
                CMD_ACCT = New OleDbCommand("INSERT INTO ACCOUNTS (USER_NAME,USERID)VALUES(?,?)", STRCON_ACCT)
                CMD_ACCT.Parameters.AddWithValue("@USER_NAME", nameLbl.Text)
                ' CInt throws on non-numeric UserIDLbl text, and the catch below then reports it
                ' when ExMessage is set.
                CMD_ACCT.Parameters.AddWithValue("@USERID", CInt(UserIDLbl.Text))
                CMD_ACCT.ExecuteReader()
                ConnectAccountsClose()
                MyPointSystem = True
                GiftLv = 0
            End If
        Catch ex As Exception
            If ExMessage = True Then
                MsgBox("G-Applying: " & ex.Message)
            End If
            Return
        Finally
            ' Runs on every exit from the Try, including the early Return and the catch.
            ConnectAccountsClose()

        End Try
        If EnableRankDown Then
            RankdownPenalty()
        End If
        ' GiftLv 0 means the type-1 rewards are not yet granted. InsertInbornRewards sets GiftLv
        ' to 1 once they are copied, so they are granted once per account.
        If ChestRewards = True And GiftLv = 0 Then
            InsertInbornRewards()
        End If
    End Sub

    ''' <summary>
    ''' Copies every RewardItems row with RewardItemType 1 into UserItems for the current user id,
    ''' then sets GiftLv to 1 in ACCOUNTS. IDs are gathered in a first pass, and each row is then
    ''' re-read by ID. Every copy gets category "Special Items", availability 1 and type 1.
    ''' </summary>
    Sub InsertInbornRewards()
        NotForPublic()
        Dim data As Integer = 0
        Dim ids As New List(Of Integer)

        Try
            ConnectItemShop()
            CMD_SHOP = New OleDbCommand("select * from RewardItems WHERE RewardItemType=1", STRCON_SHOP)
            DR_SHOP = CMD_SHOP.ExecuteReader()
            While DR_SHOP.Read
                data = data + 1
                ids.Add(DR_SHOP("RewardID"))
            End While
            If data > 0 Then
                'This message is to notify user of the special item they have obtained. Its an offline message.
                MSGBoxNotif("You've got Rewards in your bag, go check it out!", "Loyal Chest Rewards!")
            End If
            ' The type-1 rows are read back from the last to the first.
            While data > 0
                ' The ID comes from the integer list filled above, so concatenating it yields a
                ' numeric literal.
                CMD_SHOP = New OleDbCommand("select * from RewardItems where RewardID=" & ids(data - 1) & "", STRCON_SHOP)
                DR_SHOP = CMD_SHOP.ExecuteReader()
                If DR_SHOP.Read Then

                    RewardID = DR_SHOP("RewardID")
                    RwItemProduct = DR_SHOP("ItemReward")
                    RwItemPoints = DR_SHOP("RewardPoints")
                    RwItemDecscription = DR_SHOP("RewardDecscription")
                    RwItemImage = DR_SHOP("RewardImage")
                    RwLevelRequired = DR_SHOP("LevelRequired")
                    RwRankRequired = DR_SHOP("RankRequired")
                    RewardItemType = DR_SHOP("RewardItemType")
                End If
                ' The seven ? placeholders take ItemProduct, ItemPoints, ItemDecscription,
                ' ItemImage, LevelRequired, RankRequired and USERIDNUMBER in that order. The
                ' literals fill the remaining columns.
                CMD_SHOP = New OleDbCommand("INSERT INTO UserItems (ItemProduct, ItemPoints, ItemCategory, ItemAvailability, ItemDecscription, ItemImage,  LevelRequired,  RankRequired, RewardItemType, USERIDNUMBER) VALUES (?,?,'Special Items',1,?,?,?,?,1,?)", STRCON_SHOP)
                CMD_SHOP.Parameters.AddWithValue("@ItemProduct", If(RwItemProduct, ""))
                CMD_SHOP.Parameters.AddWithValue("@ItemPoints", RwItemPoints)
                CMD_SHOP.Parameters.AddWithValue("@ItemDecscription", If(RwItemDecscription, ""))
                CMD_SHOP.Parameters.AddWithValue("@ItemImage", If(RwItemImage, ""))
                CMD_SHOP.Parameters.AddWithValue("@LevelRequired", RwLevelRequired)
                CMD_SHOP.Parameters.AddWithValue("@RankRequired", RwRankRequired)
                CMD_SHOP.Parameters.AddWithValue("@USERIDNUMBER", CInt(UserIDLbl.Text))
                CMD_SHOP.ExecuteReader()
                data = data - 1
            End While
            CloseItemShopCon()
            'This Countdown is important so that it will not reboot the rewards when you disconnect.
            NotifMsg.TimerLbl.Text = 100
        Catch ex As Exception
            If ExMessage = True Then
                MsgBox("Add Reward: " & ex.Message)
            End If
            ' Returning here skips the GiftLv update, so a failed grant leaves GiftLv at 0 and the
            ' rewards are attempted again on the next load.
            Return
        Finally
            CloseItemShopCon()
        End Try
        Try
            ConnectAccounts()
            ' Written only after the reward loop completes, which is what stops
            ' ConnectPlayerPointSystemDbase from calling InsertInbornRewards again.
            CMD_ACCT = New OleDbCommand("UPDATE ACCOUNTS SET GiftLv=1 WHERE USER_NAME=?", STRCON_ACCT)
            CMD_ACCT.Parameters.AddWithValue("@USER_NAME", nameLbl.Text)
            CMD_ACCT.ExecuteReader()
            ConnectAccountsClose()
        Catch ex As Exception
            If ExMessage = True Then
                MsgBox("Insert Inborn Rewards: " & ex.Message)
            End If
        Finally
            ConnectAccountsClose()
        End Try

    End Sub

    ''' <summary>
    ''' licenseLevel 1 forces PointSystem off. The system starts only with licenseLevel 2,
    ''' PointSystem on and a user who is not logged out. ShowTooltip runs and Timer2 starts even
    ''' when MyPointSystem ends up false.
    ''' </summary>
    Sub StartPointSystem()

        If licenseLevel = 1 Then
            PointSystem = False
        End If
        If licenseLevel = 2 Then
            If PointSystem = True And loginStatus.Text <> "out" Then
                NotForPublic()
                ConnectPlayerPointSystemDbase()
                If MyPointSystem = True Then
                    StatusPanel()
                    ProgressBar1ForeColor.Width = 0
                    ProgressBar2ForeColor.Width = 0
                    ProgressBar1BackColor.Width = PanelProgressSize
                    ProgressBar2BackColor.Width = PanelProgressSize

                    Dim TempProgress As Integer = 0
                    If LevelHardProgress = True Then
                        TempProgress = TempProgress + MyLevel
                    End If
                    ' Keeps a stored minute value within one minute's range, so the first tick can
                    ' finish at most that one minute.
                    If MyMinuteProgress >= 60 Then MyMinuteProgress = 59
                    ' Folds whole completions from stored progress into points. With
                    ' ProgressBarTimeLimit 60, hard progress on and MyLevel 5, the limit is 65.
                    ' MyMainProgress 140 then drops to 75, then to 10, adding 2 ×
                    ' PointsPerComplete. A value of exactly 65 is left for the tick logic.
                    While MyMainProgress > ProgressBarTimeLimit + TempProgress
                        MyMainProgress = MyMainProgress - (ProgressBarTimeLimit + TempProgress)
                        MyPoints = MyPoints + PointsPerComplete
                    End While
                    PointSystemPercentLbl.Text = "0%"
                    LevellingSystem()
                    RankingSystem()
                End If
                ShowTooltip()
                Timer2.Start()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the points breakdown tooltip. The singular "pt." is used when the total including
    ''' RankPts is at most 1. For PointsPerComplete 2 and boost 3, it reads "[Given Points: 2pts.] +
    ''' [x3 PointBoost] = (6pts.)". A RankPoints line, shown to three decimals, follows only when
    ''' RankPointsEnabled.
    ''' </summary>
    Sub ShowTooltip()
        Dim x As String = "pts."
        If PointsPerComplete * PointBoostItem + RankPts <= 1 Then
            x = "pt."
        End If
        Dim y As String
        If RankPointsEnabled Then
            y = vbCrLf & "(" & PointsPerComplete * PointBoostItem & x & ") + [RankPoints: " & RankPts.ToString("N3") & "pts.] = Total: " & PointsPerComplete * PointBoostItem + RankPts & "pts."
        Else
            y = ""
        End If
        Dim s As String = "[Given Points: " & PointsPerComplete & x & "] + [x" & PointBoostItem & " PointBoost] = (" & PointsPerComplete * PointBoostItem & x & ")" & y
        ToolTip1.SetToolTip(PointsPerCompleteLbl, s)
    End Sub
    ''' <summary>
    ''' The booster is always reset, but Timer2 and the status panel stop only when loginStatus
    ''' reads "out".
    ''' </summary>
    Sub StopPlayerPP()
        StopBooster()
        If loginStatus.Text = "out" Then
            Timer2.Stop()
            Timer2.Enabled = False
            StatusPn.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Puts the multiplier back to 1 and PointsPerComplete back to SysPointsPerComplete, so later
    ''' awards carry no boost.
    ''' </summary>
    Sub StopBooster()
        BoostItemEnabled = False
        PointBoostItem = 1
        TimeDurationItem = 0
        ItemBoostTimer = 0
        SpeedBoostLbl.Visible = False
        TimeDisplayLbl.Visible = False
        PointsPerCompleteLbl.ForeColor = Color.Gray
        PointsPerComplete = SysPointsPerComplete
        PointsPerCompleteLbl.Text = "+" & PointsPerComplete & "pts."
        BoostItemMerge = 0
        TimeDisplayLbl.Text = "00:00"
    End Sub

    ''' <summary>
    ''' Advances the point system by one tick. MyMinuteProgress grows by 1, or by SpeedupTimerItem
    ''' while boosted. At 60 it adds one to MyMainProgress, PlayedMinutes and MyRanking. The
    ''' completion check runs before the minute step, so a finished bar is paid out on the following
    ''' tick, then levelling, ranking, saving and the tooltip refresh.
    ''' </summary>
    Sub MyPointSystemDoWork()
        If LevelHardProgress = True Then
            LevelHardProgCompute = ProgressBarTimeLimit + MyLevel
        ElseIf LevelHardProgress = False Then
            LevelHardProgCompute = ProgressBarTimeLimit
        End If
        PointSystemPercentLbl.Text = ((MyMainProgress / LevelHardProgCompute) * 100).ToString("N2") & "%"
        PointsPerCompleteLbl.Text = "+" & PointsPerComplete * PointBoostItem + RankPts & "pts."
        ProgressBar2ForeColor.Width = (PanelProgressSize * MyMainProgress / LevelHardProgCompute)

        If TimeDurationItem >= 3600 Then
            TimeDisplayLbl.Text = "Max TimeBoost!"
        End If
        If BoostItemEnabled = True Then
            ItemBoostTimer = ItemBoostTimer + 1
            If PointBoostItem > 1 Then
                PointsPerCompleteLbl.ForeColor = Color.Lime
                PointsPerCompleteLbl.Text = "+" & PointsPerComplete * PointBoostItem + RankPts & "pts. Boost!"
            End If
            If SpeedupTimerItem > 0 Then
                SpeedBoostLbl.Visible = True
                MyMinuteProgress = MyMinuteProgress + SpeedupTimerItem
                If SpeedupTimerItem >= 60 Then
                    SpeedBoostLbl.Text = "MaxSpeed! "
                Else
                    SpeedBoostLbl.Text = SpeedupTimerItem & "x Speed! "
                End If
                SpeedBoostLbl.Refresh()
            Else
                MyMinuteProgress = MyMinuteProgress + 1
            End If
            ' The boost ends once ItemBoostTimer reaches TimeDurationItem. A duration of 0
            ' therefore stops it on the first boosted tick.
            If ItemBoostTimer >= TimeDurationItem Then
                TimeDurationItem = 0             'For timer duration         
                StopBooster()
            Else
                ' Remaining boost time as mm:ss. With duration 1800 and timer 75, 1725 seconds
                ' remain, giving mi 28 and s 45, shown as "28:45 Time Boost". An hour or more
                ' remaining shows "Max TimeBoost!" instead.
                Dim mi As Integer = (((TimeDurationItem - ItemBoostTimer) Mod 3600) \ 60)
                Dim s As Integer = ((TimeDurationItem - ItemBoostTimer) Mod 60)
                If TimeDurationItem - ItemBoostTimer >= 3600 Then
                    TimeDisplayLbl.Text = "Max TimeBoost!"
                Else
                    TimeDisplayLbl.Text = String.Format("{0:00}:{1:00}", mi, s) & " Time Boost"
                End If

            End If
        ElseIf BoostItemEnabled = False Then
            SpeedupTimerItem = 0             'For Speed timer duration 
            MyMinuteProgress = MyMinuteProgress + 1
        End If

        If MyMainProgress >= LevelHardProgCompute Then
            MyMainProgress = 0
            ' With PointsPerComplete 1, PointBoostItem 2 and RankPts 0.5, a completion adds 2.5
            ' points.
            MyPoints = MyPoints + PointsPerComplete * PointBoostItem + RankPts
            PointItemShop.MyPointsLbl.Text = "My Points: " & MyPoints.ToString("N3") & "pts"
            Coindrops()
            LevellingSystem()
            RankingSystem()
            SaveProgress()
            ShowTooltip()
        End If
        ' A speed boost can overshoot, for example 55 + 10 = 65. The value is clamped to 60 before
        ' drawing so the bar never exceeds full width, and the excess is dropped.
        If MyMinuteProgress >= 60 Then
            MyMinuteProgress = 60
        End If
        ProgressBar1ForeColor.Width = (PanelProgressSize * MyMinuteProgress / 60)

        If MyMinuteProgress >= 60 Then
            MyMinuteProgress = 0
            If MyMainProgress <> LevelHardProgCompute Then CoinSound()
            MyMainProgress = MyMainProgress + 1
            PlayedMinutes = PlayedMinutes + 1
            MyRanking = MyRanking + 1
        End If
        MaxProgressLbl.Text = MyMainProgress & "/" & LevelHardProgCompute
        SystemPointsLbl.Text = "My Points: " & MyPoints.ToString("N3") & "pts"
        Bag.MyPointsLbl.Text = SystemPointsLbl.Text
        ' Profile stats are recomputed only while that window is visible.
        If MyProfile.Visible = True Then
            MyProfile.InitializeStats()
        End If
    End Sub
    ''' <summary>
    ''' SetBasicDate runs once, on the first tick. CountdownXR is compared with 120 here but not
    ''' incremented. When it reaches 120 and atupdt is set, the Windows clock is set from
    ''' Daytime.GetTime, and the counter then resets. Login history, online checks and pending logs
    ''' run on every tick, whether or not the point system is on.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If setBasicDateBool = False Then
            SetBasicDate()
            setBasicDateBool = True
        End If
        PlayedHours = PlayedHours + 1
        If CountdownXR >= 120 Then
            If atupdt Then
                Daytime.SetWindowsClock(Daytime.GetTime())
            End If
            CountdownXR = 0
        End If
        If MyPointSystem = True Then
            MyPointSystemDoWork()
        End If
        TimerForLoginHistory()
        checkonline()
        PendingLogs()
    End Sub
    ''' <summary>
    ''' An external login command is run once, and the credential boxes are read-only only for that
    ''' tick. The next tick clears extCommand's effect and unlocks them.
    ''' </summary>
    Private Sub LoadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTimer.Tick
        IdleMonitoring()
        If extCommand Then
            LoginButton()
            usernamebox.ReadOnly = True
            passwordbox.ReadOnly = True
            extCommand = False
        Else
            usernamebox.ReadOnly = False
            passwordbox.ReadOnly = False
        End If
    End Sub
    'Mainly use for pending loogs for Administrators
    Sub PendingLogs()
        Pending += 1
        ' Every twelfth call, and only when MemberLvl reads "3", fetches all pending logs. The
        ' counter resets whatever the level.
        If Pending >= 12 Then
            If MemberLvl.Text = "3" Then
                Bag.AllPendingLogs()
            End If
            Pending = 0
        End If
    End Sub
    ''' <summary>
    ''' Every 60th call, reads the last-input time through GetLastInputInfo. It compares the scaled
    ''' idle value with AutoShutdownMinuteTimer, when AutoShutdown is on, and with SCRSVR for the
    ''' screen lock. Crossing the shutdown threshold sets AskToLogoutShutdown and shows a notice.
    ''' Ten calls later the pending Shutdown or Logout runs if the flag is still set. Any other
    ''' AutoLogShutdown value leaves the flag set.
    ''' </summary>
    Sub IdleMonitoring()
        StartCountUp += 1
        If StartCountUp >= 60 Then
            Dim Lii As New LASTINPUTINFO()
            ' GetLastInputInfo requires cbSize to hold the structure's size before the call.
            Lii.cbSize = Marshal.SizeOf(Lii)
            Lii.dwTime = 0

            If GetLastInputInfo(Lii) Then
                Dim tickCount = Environment.TickCount
                ' Both values are millisecond tick counts. Their difference is divided by the
                ' constant, and CInt rounds the quotient.
                Dim IdlEProgress As Integer = CInt((tickCount - Lii.dwTime) / 57777)
                If AutoShutdown Then
                    If IdlEProgress >= AutoShutdownMinuteTimer Then
                        IdlEProgress = 0
                        AskToLogoutShutdown = True
                        StartCountUp = 0
                        ShutdownNotif("The Computer will  " & AutoLogShutdown & " in 10secs... please move the mouse Or press any key on your keyboard to cancel ", "This computer Is idle for " & AutoShutdownMinuteTimer & "mins.")
                    End If
                End If
                If IdlEProgress >= SCRSVR Then
                    IdlEProgress = 0
                    screen_lock()
                End If
            End If
            StartCountUp = 0
        End If
        If StartCountUp >= 10 Then
            If AskToLogoutShutdown Then

                If AutoLogShutdown = "Shutdown" Then
                    Logout()
                    Thread.Sleep(300)
                    ' Logout runs first, then after a 300 ms pause the system is shut down at once
                    ' with running programs forced closed.
                    Process.Start("shutdown", "/s /f /t 0")
                    AskToLogoutShutdown = False
                ElseIf AutoLogShutdown = "Logout" Then
                    Logout()
                    AskToLogoutShutdown = False
                End If
            End If
        End If
    End Sub


End Class
