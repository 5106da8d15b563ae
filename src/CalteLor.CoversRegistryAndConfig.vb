' Lays out the launcher window around a game cover, starts the selected game while keeping a
' registry-stored save in step with a file, and loads settings and theme colours from the settings
' database. A game launch goes through exclusivestart. It imports per-computer and per-game .reg
' files and optionally runs a .cmd script. It then exports and deletes the current and previous
' save keys, imports the new save, and starts the game only if it is not already running, while a
' worker raises its priority. Saves are exported with reg.exe on start, on each RegExportTimer
' tick when auto-save is on, and once more before the key is deleted. Values read by
' LoadInitialCfg and colorChange (PointSystem, PBAutoSaveChk, the timer interval, QColor fields)
' are what the layout and save code later use.
Imports CalteLor.db
Imports CalteLor.mod01
Imports CalteLor.LogNotify
Imports CalteLor.SkinThemes
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.ComponentModel
Imports System.Net.Mail
Imports System.Drawing
Imports Microsoft.Win32
Imports CalteLor.DownloadUpdates
Imports System.Runtime.InteropServices

Partial Public Class CalteLor
    Inherits Form

    ''' <summary>
    ''' Positions and colours the status panel from QColor6 to QColor9, so the theme colours must
    ''' already have been loaded by colorChange.
    ''' </summary>
    Public Sub StatusPanel()
        StatusPn.Location = New Point(15, 188)
        ItemShopLocationPn.Location = New Point(188, 38)
        MenuPn.Location = New Point(17, 38)
        StatusPn.Width = 220
        StatusPn.Visible = True
        PointSystemProgressLbl.ForeColor = Color.FromArgb(QColor7)
        PointSystemPercentLbl.ForeColor = Color.FromArgb(QColor7)
        ProgressBar1ForeColor.BackColor = Color.FromArgb(QColor6)
        ProgressBar1BackColor.BackColor = Color.FromArgb(QColor8)
        ProgressBar2ForeColor.BackColor = Color.FromArgb(QColor9)
        ProgressBar2BackColor.BackColor = Color.FromArgb(QColor8)
        SystemPointsLbl.ForeColor = Color.FromArgb(QColor7)
        RankLbl.ForeColor = Color.FromArgb(QColor7)
        LevelLbl.ForeColor = Color.FromArgb(QColor7)
        SystemPointsLbl.Width = StatusPn.Size.Width
        ' The back-colour panels are moved onto the fore-colour panels so each pair overlaps and
        ' reads as one bar.
        ProgressBar1BackColor.Location = ProgressBar1ForeColor.Location
        ProgressBar2BackColor.Location = ProgressBar2ForeColor.Location
        ' The label sits PanelProgressSize pixels right of the first bar's origin and 3 pixels
        ' above it; a bar at (10, 40) with a size of 150 puts it at (160, 37).
        MaxProgressLbl.Location = New Point(ProgressBar1BackColor.Location.X + PanelProgressSize, ProgressBar1BackColor.Location.Y - 3)
        MaxProgressLbl.BackColor = Color.FromArgb(0, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Both branches end in PortraitCover, because LandscapeCover delegates to it, so the Portrait
    ''' setting does not change the layout.
    ''' </summary>
    Public Sub ChangeCover()
        If CoveOrientationPortrait = True Then
            PortraitCover()
        ElseIf CoveOrientationPortrait = False Then
            LandscapeCover()
        End If
    End Sub

    ''' <summary>
    ''' Landscape orientation reuses the portrait layout unchanged.
    ''' </summary>
    Public Sub LandscapeCover()
        PortraitCover()
    End Sub

    Public Sub PortraitCover()
        Try
            ' The previous image is kept so it can be disposed once a new one replaces it,
            ' releasing the file handle that Image.FromFile holds.
            Dim oldCover As Image = Me.BackgroundImage
            ' The title-specific cover is preferred, so a title of "Chess" looks for
            ' \[GameCovers]\GameCovers\Chess_CP.jpg. Otherwise Cover_CP.jpg is used, and if
            ' neither file exists the current background stays.
            If My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitlelbl.Text & "_CP.jpg") = True Then
                Me.BackgroundImage = Image.FromFile(GSsrvSysPath & "\[GameCovers]" & "\GameCovers" & "\" & GameTitlelbl.Text & "_CP.jpg")
                Me.BackgroundImageLayout = ImageLayout.Stretch
            ElseIf My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\Cover_CP.jpg") = True Then
                Me.BackgroundImage = Image.FromFile(GSsrvSysPath & "\[GameCovers]" & "\GameCovers" & "\Cover_CP.jpg")
                Me.BackgroundImageLayout = ImageLayout.Stretch
            End If
            ' The old image is disposed only when it was actually replaced; if no file was found,
            ' BackgroundImage is still oldCover, and disposing it would leave the form drawing a
            ' disposed image.
            If oldCover IsNot Nothing AndAlso oldCover IsNot Me.BackgroundImage Then
                oldCover.Dispose()
            End If

            LoginPanel.BackgroundImage = Nothing
            MainMenuLocation()
            ' The window's bottom edge is placed on StartPanel's top edge, so the menu opens
            ' directly above it.
            Me.Location = New Point(StartPanel.Location.X, StartPanel.Location.Y - Me.Height)
            LoginPanel.Location = New Point(16, 158)
            LoginBtn.Visible = False
            LogoutBtn.Location = New Point(0, 289)
            ActivateBtn.Location = New Point(0, 289)
            RegisterBtn.Location = New Point(172, 289)
            SettingsBtn.Location = New Point(172, 289)
            usernamebox.Location = New Point(0, 50)
            passwordbox.Location = New Point(0, 88)
            usernamebox.BorderStyle = BorderStyle.FixedSingle
            passwordbox.BorderStyle = BorderStyle.FixedSingle
            ' The alpha of 200 gives a mostly opaque black strip behind each caption, and the
            ' labels sit 12 pixels above their text boxes.
            UsernameLbl.BackColor = Color.FromArgb(200, 0, 0, 0)
            UsernameLbl.Width = passwordbox.Width
            UsernameLbl.Location = New Point(usernamebox.Location.X, usernamebox.Location.Y - 12)
            UsernameLbl.Visible = True
            UsernameLbl.ForeColor = Color.FromArgb(QColor1)
            PasswordLbl.BackColor = Color.FromArgb(200, 0, 0, 0)
            PasswordLbl.Width = passwordbox.Width
            PasswordLbl.Location = New Point(passwordbox.Location.X, passwordbox.Location.Y - 12)
            PasswordLbl.Visible = True
            PasswordLbl.ForeColor = Color.FromArgb(QColor1)
            LoginLbl.Visible = True
            LoginLbl.BackColor = Color.FromArgb(200, 0, 0, 0)
            LoginLbl.Location = New Point(usernamebox.Size.Width + 5, usernamebox.Location.Y - 12)
            LannovoLauncherV2.Visible = False
            ' Both buttons are right-aligned to MainMenuWidth, with the minimise button placed
            ' left of the close button by its width plus 23 pixels.
            XcloseBtn.Location = New Point(MainMenuWidth - 18, 2)
            XminBtn.ForeColor = XcloseBtn.ForeColor
            XminBtn.Font = XcloseBtn.Font
            XminBtn.BackColor = XcloseBtn.BackColor
            XminBtn.Location = New Point(MainMenuWidth - 23 - XcloseBtn.Size.Width, 2)
            XminBtn.Text = "▼"
            ' An alpha of 144 makes these panels semi-transparent over the cover, while the panels
            ' below use alpha 0 and are fully transparent.
            StatusPn.BackColor = Color.FromArgb(144, 0, 0, 0)
            StatusPn.Location = New Point(15, 210)
            ItemShopLocationPn.BackColor = Color.FromArgb(144, 0, 0, 0)
            MenuPn.BackColor = Color.FromArgb(144, 0, 0, 0)
            StorePn.BackColor = Color.FromArgb(0, 0, 0, 0)
            BagPn.BackColor = Color.FromArgb(0, 0, 0, 0)
            TopPn.BackColor = Color.FromArgb(0, 0, 0, 0)
            GameMenuPn.BackColor = Color.FromArgb(0, 0, 0, 0)
            ' With the point system on, the name label becomes a header on top of the status panel
            ' at its width; otherwise it is a full-width strip at the window's top-left.
            If PointSystem = True Then
                nameLbl.Location = New Point(StatusPn.Location.X, StatusPn.Location.Y - nameLbl.Height)
                nameLbl.Width = StatusPn.Width
            ElseIf PointSystem = False Then
                nameLbl.Location = New Point(0, 0)
                nameLbl.Width = Me.Width
            End If
            nameLbl.Font = New System.Drawing.Font("Calibri", 10.0!, CType((FontStyle.Bold Or FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            nameLbl.BackColor = Color.FromArgb(170, 24, 24, 95)
            nameLbl.ForeColor = Color.FromArgb(220, 220, 255)
            nameLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            ItemShopLocationPn.Location = New Point(203, 28)
            MenuPn.Location = New Point(0, 28)
            ' The window snaps to the screen corner only when StartPanel is hidden; otherwise the
            ' position above StartPanel set earlier is kept.
            If StartPanel.Visible = False Then
                MainPortraitOrgPosition()
            End If
            If CoverChanged = True Then
                LoginPanel.BackgroundImage = Nothing
            End If
            ' RunWorkerCompleted reads this flag and keeps LoginBtn hidden once this layout has
            ' been applied.
            CoverChanged = True
        Catch ex As Exception
            ' Errors are swallowed and shown only when ExMessage is set, so the layout may be left
            ' partly applied.
            If ExMessage = True Then
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Puts the window in the bottom-right corner above the taskbar; with a 1920x1080 screen, a
    ''' 400x600 window and a 40-pixel taskbar, it lands at (1520, 440).
    ''' </summary>
    Public Sub MainPortraitOrgPosition()
        Me.Location = New Point(screenWidth - Me.Size.Width, screenHeight - Me.Size.Height - taskbarHeight)
    End Sub

    Public Sub exclusivestart()
        MonitorLog("exclusivestart1 FileLinker Active=" & isActive & ":" & nameLbl.Text)
        ' The path is concatenated directly, so GameDirectoryLbl.Text must end with a backslash;
        ' the file is named after compname.
        Dim avRegEx As String = Me.GameDirectoryLbl.Text & "GameReg\" & compname & ".reg"
        If My.Computer.FileSystem.FileExists(avRegEx) = True Then
            ' Passing True to Shell blocks until reg.exe exits, so each import finishes before the
            ' next step. The /reg:64 switch targets the 64-bit registry view.
            Shell("cmd.exe /c reg import " & QT & avRegEx & QT & " /reg:64", AppWinStyle.Hide, True)
        End If
        Try
            ' The working directory is set to the game folder so that relative paths in the
            ' scripts and in the game resolve there.
            My.Computer.FileSystem.CurrentDirectory = Me.GameDirectoryLbl.Text
            Dim avRUN As String = RunScriptPath(Me.RunGamePathLbl.Text, ".cmd")
            Dim avREG As String = RunScriptPath(Me.RunGamePathLbl.Text, ".reg")
            If Me.RunCMDfirstChk.Checked = True AndAlso My.Computer.FileSystem.FileExists(avRUN) = True Then
                Shell("cmd.exe /c " & QT & avRUN & QT, AppWinStyle.Hide, True)
            End If
            If Me.RunREGfirstChk.Checked = True AndAlso My.Computer.FileSystem.FileExists(avREG) = True Then
                Shell("cmd.exe /c reg import " & QT & avREG & QT & " /reg:64", AppWinStyle.Hide, True)
            End If
            ' The current save key is exported and deleted before any new save is loaded.
            RegistrySaveLogout()
            ' A save key left from a different game is exported to its own file and then removed.
            ' VB compares Nothing as an empty string, so an unset key skips this step.
            If PrevRegSaveKey <> Nothing AndAlso PrevRegSaveKey <> ActiveRegSaveChk.Text Then
                Shell("cmd.exe /c reg export " & QT & PrevRegSaveKey & QT & spcr & QT & PrevRegSaveFilePath & QT & " /y" & " /reg:64", AppWinStyle.Hide, True)
                Shell("cmd.exe /c reg delete " & QT & PrevRegSaveKey & QT & " /f", AppWinStyle.Hide, True)
            End If
            ' The new save is imported before launch so the game starts with it in the registry.
            InitializeSaveReg()
            CheckIfAlreadyRunning()
        Catch ex As Exception
            If ExMessage = True Then
                MsgBox("Exclusive Start " & ex.Message)
            End If
            ' On failure the method returns early, so the second log entry is skipped and the game
            ' may not be started.
            Exit Sub
        End Try
        MonitorLog("exclusivestart2 FileLinker Active=" & isActive & ": " & nameLbl.Text)
    End Sub

    Public Sub CheckIfAlreadyRunning()
        ' The name check drops the extension, so a GameAppLbl of "game.exe" is matched against
        ' running processes named "game".
        If IsProcessRunning(IO.Path.GetFileNameWithoutExtension(GameAppLbl.Text.Trim)) = False Then
            ' The worker is started before the game so that its one-second sleep gives the new
            ' process time to appear before its priority is set.
            CPUPrioBW.RunWorkerAsync()
            Process.Start(Me.RunGamePathLbl.Text, Me.ArgumentsLbl.Text)
        End If
    End Sub

    Private Sub CPUPrioBW_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles CPUPrioBW.DoWork
        ' The game is started just after this worker, so after a second its process gets the
        ' priority of the game's CPU setting (0 Below Normal ... 4 Real Time).
        Dim prio() As ProcessPriorityClass = {ProcessPriorityClass.BelowNormal, ProcessPriorityClass.Normal, ProcessPriorityClass.AboveNormal, ProcessPriorityClass.High, ProcessPriorityClass.RealTime}
        Threading.Thread.Sleep(1000)
        For Each game As Process In Process.GetProcessesByName(IO.Path.GetFileNameWithoutExtension(GameAppLbl.Text.Trim))
            ' CPUBoost must be within 0 to 4 to index prio, and every running process with the
            ' game's name gets that class.
            game.PriorityClass = prio(CPUBoost)
        Next
    End Sub

    Private Function IsProcessRunning(ByVal processName As String) As Boolean
        ' Returns True when at least one process has the name, which must be given without its
        ' extension.
        If Process.GetProcessesByName(processName).Length > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Sub InitializeSaveReg()
        ' ActiveRegSaveChk's Text holds the registry key path, and saving runs only while the box
        ' is checked.
        If Me.ActiveRegSaveChk.Checked = True Then
            ' The key and file are recorded as the previous save so the next exclusivestart can
            ' export and delete them if a different key is active.
            PrevRegSaveKey = Me.ActiveRegSaveChk.Text
            PrevRegSaveFilePath = TheServerRegSaveLocLbl2.Text
            Shell("cmd.exe /c reg import " & QT & TheServerRegSaveLocLbl2.Text & QT & " /reg:64", AppWinStyle.Hide, True)
            ' An export right after the import refreshes the file from the key just loaded. The
            ' periodic export only starts when AutoSaveChk was set in the settings.
            RegExport()
            If PBAutoSaveChk = True Then RegExportStart()
        End If
    End Sub

    Public Sub RegExport()
        ' The /y switch overwrites the existing file without prompting.
        Shell("cmd.exe /c reg export " & QT & Me.ActiveRegSaveChk.Text & QT & spcr & QT & TheServerRegSaveLocLbl2.Text & QT & " /y" & " /reg:64", AppWinStyle.Hide, True)
    End Sub

    Public Sub RegExportStart()
        ' The interval was set in LoadInitialCfg as AutoSaveRegNum seconds, so a value of 60
        ' exports every 60000 ms.
        RegExportTimer.Enabled = True
        RegExportTimer.Start()
    End Sub

    Private Sub RegExportTimer_Tick(sender As Object, e As EventArgs) Handles RegExportTimer.Tick
        RegExport()
    End Sub

    Public Sub RegExportStop()
        RegExportTimer.Stop()
        RegExportTimer.Enabled = False
    End Sub

    Public Sub RemoveRegKey()
        Shell("cmd.exe /c reg delete " & QT & Me.ActiveRegSaveChk.Text & QT & " /f", AppWinStyle.Hide, True)
    End Sub

    Public Sub RegistrySaveLogout()
        ' The order matters: export first so the latest state is kept, stop the timer so no tick
        ' exports a key that no longer exists, then delete the key.
        RegExport()
        If RegExportTimer.Enabled = True Then
            RegExportStop()
        End If
        RemoveRegKey()
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e2 As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' Runs on the UI thread for each report; only at 100 percent are the buttons switched
        ' according to the login state.
        ProgressBar1.Value = e2.ProgressPercentage
        PrcntageLbl.Text = e2.ProgressPercentage & "%... "
        If e2.ProgressPercentage = 100 Then
            If loginStatus.Text = "in" Then
                LogoutBtn.Visible = True
                ActivateBtn.Visible = False
                If MemberLvl.Text >= 0 Then
                    SettingsBtn.Visible = True
                End If
                MsgLbl.Visible = False
            ElseIf loginStatus.Text = "out" Then
                RegisterBtn.Visible = True
            End If
        End If

        ' This branch runs on every progress report, not only at completion, so monitoring is
        ' restarted or the linker is checked repeatedly.
        If ActiveSavePathChk.Checked = True Then
            ReActivateMonitoring()
        ElseIf ActiveSavePathChk.Checked = False Then
            CheckIfActiveFileIsRunning()
            If FileLiknerisActive.Checked = True Then
                ' The call blocks the UI thread until the started process exits.
                Process.Start(RunActiveFileLinker, CloseLinker).WaitForExit()
            End If
        End If
        ProgressTitle.Refresh()
    End Sub

    Public Sub CheckIfActiveFileIsRunning()
        ' The shared field p receives the matches, and isActive is mirrored into the checkbox that
        ' ProgressChanged reads right after this call.
        p = Process.GetProcessesByName("ActiveFileLinker")
        If p.Count > 0 Then
            isActive = True
        Else
            isActive = False
        End If
        FileLiknerisActive.Checked = isActive
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If loginStatus.Text = "in" Then
            LoginBtn.Visible = False
        ElseIf loginStatus.Text = "out" Then
            ' Once the cover layout has run, CoverChanged is True and the login button stays
            ' hidden.
            If CoverChanged = False Then
                LoginBtn.Visible = True
            End If
            LogoutBtn.Visible = False
            usernamebox.Text = Nothing
            passwordbox.Text = Nothing
            LoginPanel.Visible = True
        End If
        ProgressPanel.Visible = False
        MSGLinkFolders("updating links...")
        StrictedGSTacc()
    End Sub

    Public Sub StrictedGSTacc()
        ' A disabled LogoutBtn marks a restricted account, whose credentials are filled in from
        ' extUname and extPword and locked against editing.
        If LogoutBtn.Enabled = False Then
            usernamebox.Text = extUname
            passwordbox.Text = extPword
            usernamebox.ReadOnly = True
            passwordbox.ReadOnly = True
            usernamebox.Enabled = False
            passwordbox.Enabled = False
        End If
    End Sub

    Public Sub cancelbckgndworker()
        ' CancelAsync only requests cancellation, so the worker may still report progress after
        ' the display is reset here.
        BackgroundWorker1.CancelAsync()
        ProgressBar1.Value = 0
        PrcntageLbl.Text = 0
        progressinfotxt.Text = ""
    End Sub

    Public Sub InitialVariables()
        PublicAccount()
        ' The user name is upper-cased after PublicAccount has set it.
        uname = uname.ToUpper
        MonitorLog("InitialVariables")
    End Sub

    Public Sub LoadInitialCfg()
        db.Connectsetting_SET()
        Try
        ' All settings come from the row with SettingsID 1. The Finally block closes the
        ' connection even on failure, but the exception still reaches the caller.
        CMD_SET = New OleDbCommand("select * from Settings WHERE SettingsID=" & "1", STRCON_SET)
        DR_SET = CMD_SET.ExecuteReader()
        DR_SET.Read()
        licenseLevel = DR_SET("LicenseLev")
        DefaultThemeLbl.Text = DR_SET("ThemeName")
        SetConfig.SetDirectPlayChk.Checked = DR_SET("SetDirectPlay")
        DirectStartChk.Checked = DR_SET("SetDirectPlay")
        SetConfig.CaseSensitiveChk.Checked = DR_SET("CaseSensitive")
        SetConfig.PerPCclientSaveChk.Checked = DR_SET("PerPCclientSave")
        SetConfig.DelayButtons.Checked = DR_SET("DelayButtons")
        ActivityNotifChk.Checked = DR_SET("ActivityNotif")
        SetConfig.ActivityNotifChk.Checked = DR_SET("ActivityNotif")
        SetConfig.MessageImgBoxChk.Checked = DR_SET("MessageImgBox")
        DelayButtons.Checked = SetConfig.DelayButtons.CheckState
        SetConfig.logoutdelay.Value = DR_SET("logoutdelay")
        ' The delay is kept as a whole number for later login and logout timing.
        LogInOutDelay = Convert.ToInt32(SetConfig.logoutdelay.Value)
        MessageBoxIMG = DR_SET("MessageImgBox")
        SetConfig.LoadGenSVLFChk.Checked = DR_SET("LoadGenSVLF")
        PCclientsNotPublicChk.Checked = SetConfig.PerPCclientSaveChk.CheckState
        xWallaperTimer = DR_SET("AutoWallpaper")
        WPopacity = DR_SET("WPopacity")
        ShowPCName = CBool(DR_SET("ShowPCName"))
        StratchWP = DR_SET("StratchWP")
        PerPCWallpaper = DR_SET("PerPCWallpaper")
        ' Menu item index 4 is shown only when the lock screen is enabled.
        LannoVoMenu.Items.Item(4).Visible = CBool(DR_SET("LockScreen"))
        LockScreen = CBool(DR_SET("LockScreen"))
        soundswitch = CBool(DR_SET("soundswitch"))
        PublicScreenSaver = CBool(DR_SET("PublicScreenSaver"))
        PBAutoSaveChk = DR_SET("AutoSaveChk")
        PBAutoSaveRegNum = DR_SET("AutoSaveRegNum")
        ' This sets the auto-save period in milliseconds; a Windows Forms Timer rejects an
        ' interval below 1, so AutoSaveRegNum must be at least 1.
        RegExportTimer.Interval = 1000 * PBAutoSaveRegNum
        PointSystem = DR_SET("PointSystem")
        ProgressBarTimeLimit = DR_SET("ProgressBarTimeLimit")
        PointsPerComplete = CDbl(DR_SET("PointsPerComplete"))
        SysPointsPerComplete = PointsPerComplete
        AutoShutdown = CBool(DR_SET("AutoLogOffShutdown"))
        AutoShutdownMinuteTimer = DR_SET("IdleMinutes")
        SCRSVR = CInt(DR_SET("IdleMinutes2"))
        screensaveronly = CBool(DR_SET("ScreenSaver"))
        AutoLogShutdown = DR_SET("AutoLogShutdown")
        RankPointsEnabled = CBool(DR_SET("RankPointsEnabled"))
        LevelHardProgress = CBool(DR_SET("LevelHardProgress"))
        EnableRankDown = CBool(DR_SET("EnableRankDown"))
        RankExpDownPH = CInt(DR_SET("RankExpDownPH"))
        HoursAbsent = CInt(DR_SET("HoursAbsent"))
        ShowGameMenu = CBool(DR_SET("ShowGameMenu"))
        ChestRewards = CBool(DR_SET("ChestRewards"))
        Referral = CBool(DR_SET("Referral"))
        RankLbl.Visible = RankPointsEnabled
        ChangeableCover = CBool(DR_SET("ChangeableCover"))
        CoveOrientationPortrait = CBool(DR_SET("Portrait"))
        atupdt = CBool(DR_SET("AutoUpdateTime"))
        PlerSendrankReq = CInt(DR_SET("RankRequirePlayerSend"))
        PlerSendrankReqchk = CBool(DR_SET("RankRequirePlayerSendChk"))
        levReq2Spint = CInt(DR_SET("LevelRequired"))
        DailySpinrankReq = CInt(DR_SET("RankRequired"))
        showAnnouncement = CBool(DR_SET("ShowAnnouncement"))
        enableDailySpin = CBool(DR_SET("DailySpin"))
        ' The roulette is loaded only when the daily spin is enabled.
        If enableDailySpin = True Then
            DailySpinVar.LoadRoulette()
        End If
        EnableSpinCharging = CBool(DR_SET("EnableSpinCharging"))
        DailySpinMaxChargeNum = CInt(DR_SET("DailySpinMaxCharge"))
        If enableDailySpin = True Then
            DailySpinPn.Visible = True
            SPINLbl.Visible = True
        End If
        Finally
            db.ConnectionClose_SET()
        End Try
        MonitorLog("LoadInitialCfg")
    End Sub

    Public Sub LoadThemesDb()
        db.Connectsetting_SET()
        ' OleDb binds the ? placeholder by position, so the parameter name is not used. A default
        ' theme of "Dark" looks up the row named "DarkColor".
        CMD_SET = New OleDbCommand("SELECT * FROM Settings WHERE ThemeName=?", STRCON_SET)
        CMD_SET.Parameters.AddWithValue("@ThemeName", DefaultThemeLbl.Text & "Color")
        DR_SET = CMD_SET.ExecuteReader()
        If DR_SET.Read = True Then
            colorChange()
        ElseIf DR_SET.Read = False Then
            ' When no theme row matches, the colours fall back to the row with SettingsID 1.
            DR_SET.Close()
            CMD_SET = New OleDbCommand("select * from Settings WHERE SettingsID=" & "1", STRCON_SET)
            DR_SET = CMD_SET.ExecuteReader()
            DR_SET.Read()
            colorChange()
        End If
        MonitorLog("LoadThemesDb")
    End Sub

    Public Sub colorChange()
        ' Reads the ten colour columns from the row DR_SET is on, so the caller must already have
        ' read a row; the connection is closed afterwards.
        QColor1 = DR_SET("COLOR1")
        QColor2 = DR_SET("COLOR2")
        QColor3 = DR_SET("COLOR3")
        QColor4 = DR_SET("COLOR4")
        QColor5 = DR_SET("COLOR5")
        QColor6 = DR_SET("COLOR6")
        QColor7 = DR_SET("COLOR7")
        QColor8 = DR_SET("COLOR8")
        QColor9 = DR_SET("COLOR9")
        QColor10 = DR_SET("COLOR10")
        db.ConnectionClose_SET()
    End Sub

    Public Sub MainMenuSize()
        ' The window size comes from values held in mod01.
        Me.Width = mod01.MainMenuWidth
        Me.Height = mod01.MainMenuHeigth
    End Sub


End Class
