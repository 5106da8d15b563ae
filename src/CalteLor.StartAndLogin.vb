Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.IO

Partial Public Class CalteLor
    Inherits Form

    ''' <summary>
    ''' Start-up order: the external timer flag is settled first. Then, only when the CheckSetup
    ''' file exists, the method loads configuration, themes and variables, and reads the command
    ''' line. It then picks either the general save-list path or the login panel, and links a game
    ''' from the parsed hash ID. Without the setup file it shows a message, launches RunSetup and
    ''' ends the process, so nothing after the Else runs on that path.
    ''' </summary>
    Private Sub CalteLor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists(GSTimer) Then
            ' gstimerIsActive is only ever set to True here, and only when the GSTimer file exists
            ' and a process of that name is running. It is read again at the end of this method
            ' and in LoginButton to lock the credential boxes.
            If IsProcessRunning("GSTimer") Then
                gstimerIsActive = True
            End If
        End If
        If My.Computer.FileSystem.FileExists(CheckSetup) Then
            ' checkarguments fills GameHashIDLbl, extCommand and the external credentials, and
            ' gamelinker further down reads them. Moving argument parsing after gamelinker would
            ' link with an empty hash.
            LoadInitialCfg()
            LoadThemesDb()
            InitialVariables()
            ' checkappname runs before checkarguments, so its test against "developer" sees the
            ' GameHashIDLbl text from before this launch's arguments are parsed.
            checkappname()
            checkarguments()
            ' With the general save list option checked, the game list is counted and saves are
            ' initialised. Otherwise the register button and the login panel are shown for a
            ' normal account login.
            If SetConfig.LoadGenSVLFChk.Checked = True Then
                countGenGameList()
                InitialGenSave()
            Else
                RegisterBtn.Visible = True
                loginpanelvisible()
            End If
            ' gamelinker does nothing when a login or logout argument set extCommand to True, or
            ' when no hash ID was given.
            gamelinker()
            ' BackgroundWorker2's DoWork calls xr on a worker thread, so that work runs alongside
            ' the rest of this start-up sequence.
            BackgroundWorker2.RunWorkerAsync()
            SkinThemes.ApplyThemes(DefaultThemeLbl.Text, False)
            SkinThemes.CalteLorLocation()
            ' ShowOn arms the shared Delay timer at 50 ms with EventUser set to "Transmission".
            ShowOn()
            ChkAct()
            ' A is also read by LoginButton and ActivateBtn_Click. Here, when it is False,
            ' enableLogin is called before the form is shown.
            If A = False Then
                enableLogin()
            End If
            ' Closes the save-game connection that gamelinker or the earlier loaders may have left
            ' open.
            db.ConnectionClose_SAV()
            If My.Computer.FileSystem.FileExists(RunGameMenu) Then
                ' The game menu panels appear only when both the RunGameMenu file exists and
                ' ShowGameMenu is True.
                If ShowGameMenu = True Then
                    GameMenuPn.Visible = True
                    GameMenuLbl.Visible = True
                    MenuPn.Visible = True
                End If
            End If
            MonitorLog("Application Loading...")
            ' The form is forced on top and to the front before LoadTimer starts, and focus goes
            ' to the user name box so the user can type at once.
            TopMost = True
            BringToFront()
            LoadTimer.Start()
            usernamebox.Focus()
        Else
            ' End terminates the application right after RunSetup is launched, so the
            ' gstimerIsActive check below is never reached on this branch.
            MsgBox("Run Config.exe to the Server First!" & vbCrLf + vbCrLf + "Then Click the button [ Server Setup ▼ ]" & vbCrLf + vbCrLf + "password: admin12345")
            Process.Start(RunSetup)
            End
        End If
        ' Runs after the whole set-up branch, so any credentials parsed from the command line are
        ' already in extUname and extPword.
        If gstimerIsActive = True Then
            StrictedGSTacc2()
        End If
    End Sub

    ''' <summary>
    ''' Starts GSTimer with "-Relogin". If logout is currently disabled, it fills the login boxes
    ''' with the externally supplied credentials and makes them read-only and disabled. If no
    ''' argument supplied credentials, extUname and extPword keep whatever they held before.
    ''' </summary>
    Public Sub StrictedGSTacc2()
        Process.Start(GSTimer, "-Relogin")
        If LogoutBtn.Enabled = False Then
            usernamebox.Text = extUname
            passwordbox.Text = extPword
            usernamebox.ReadOnly = True
            passwordbox.ReadOnly = True
            usernamebox.Enabled = False
            passwordbox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' EventUser records which caller armed the shared Delay timer: "Transmission" here at 50 ms,
    ''' or "Delay" at 1000 ms in LoginButton.
    ''' </summary>
    Public Sub ShowOn()
        EventUser = "Transmission"
        Delay.Interval = 50
        Delay.Enabled = True
        Delay.Start()
    End Sub

    ''' <summary>
    ''' Shown fires after Load has finished, so the skin is forced again once the window is actually
    ''' on screen.
    ''' </summary>
    Private Sub CalteLor_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        StartPanel.LoginBtn.Text = "▼ "
        SkinThemes.forceskinCalteLor()
    End Sub

    ''' <summary>
    ''' Keeps the last command-line argument that starts with "-", since each match overwrites the
    ''' previous one, and strips the dash. The rest is treated as a mode keyword, a
    ''' "command;user;password" triple or a game hash ID. Example: "-login;user1;pw1" gives argument
    ''' "login;user1;pw1", three parts, command "login", extUname "user1" and extPword "pw1".
    ''' </summary>
    Public Sub checkarguments()
        Dim prefix As String = "-"
        Dim argument As String = ""
        Dim parts() As String
        Dim command As String = ""
        Try
            For Each arg As String In My.Application.CommandLineArgs
                ' Only the test is lowercased; Remove works on the original string, so the
                ' argument keeps its case.
                If arg.ToLower().StartsWith(prefix) Then
                    argument = arg.Remove(0, prefix.Length)
                End If
            Next
            ' GameHashIDLbl receives the raw argument before it is known whether it is a command.
            ' With no dash argument it becomes an empty string.
            GameHashIDLbl.Text = argument
            ' Both keywords are decrypted at run time by ProgrammedBy.DecryptData and compared
            ' exactly. The first match switches on the developer layout; the second sets atupdt.
            If argument = ProgrammedBy.DecryptData("ufnRREcmeSnJtg7upWZhaklZnSYbYceh") Then
                developerGUI()
            ElseIf argument = ProgrammedBy.DecryptData("nAF1Rj2tTyOIoibuTKYAGPlo23KCeFNN") Then
                atupdt = True
            End If
            parts = argument.Split(";"c)
            ' Only the last three fields are used, so leading fields are ignored: "x;logout;u;p"
            ' yields command "logout". With fewer than three fields, command stays empty and
            ' extUname and extPword are left unchanged.
            If parts.Length >= 3 Then
                command = parts(parts.Length - 3)
                extUname = parts(parts.Length - 2)
                extPword = parts(parts.Length - 1)
            End If
            ' This exact lowercase match sets extCommand, which makes gamelinker skip linking,
            ' whether or not a user is logged in. Logout is called only while loginStatus reads
            ' "in".
            If command = "logout" Then
                extCommand = True
                If loginStatus.Text = "in" Then
                    Logout()
                End If
            End If
            MonitorLog("checkarguments: " & GameHashIDLbl.Text)
            ' Contains is case-sensitive while the command test below is lowercased. For example,
            ' "LOGIN;u;p" does not enter this branch, and GameHashIDLbl keeps the raw text.
            If argument.Contains("login") Or argument.Contains("logout") Then
                If command.ToLower() = "login" Then
                    extCommand = True
                    usernamebox.Text = extUname
                    passwordbox.Text = extPword
                ElseIf command.ToLower() = "logout" AndAlso loginStatus.Text = "in" Then
                    Logout()
                End If
            Else
                ' Restores the raw argument as the hash ID for anything that is not a login or
                ' logout request.
                GameHashIDLbl.Text = argument
            End If
        Catch ex As Exception
            ' Errors while parsing are swallowed silently unless ExMessage is True.
            If ExMessage = True Then
                MsgBox("case 08: " & ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Handles a name or argument passed in later. extCommand is reset first so that a plain hash
    ''' can be linked again. Work is done only when newinstanceLbl parses to 1; non-numeric text
    ''' makes CDbl throw into the Catch.
    ''' </summary>
    Public Sub LoadFile(filename As String)
        extCommand = False
        Try
            If CDbl(newinstanceLbl.Text) = 1 Then
                If filename.StartsWith("-") Then filename = filename.Remove(0, 1)
                If filename.Contains("login") Or filename.Contains("logout") Then
                    Dim parts() As String = filename.Split(";"c)
                    ' Unlike checkarguments, the field count is not checked here. Text with
                    ' "login" but fewer than three ";" fields raises an index error that ends in
                    ' the "LoadFile:" message box.
                    Dim command As String = parts(parts.Length - 3)
                    extUname = parts(parts.Length - 2)
                    extPword = parts(parts.Length - 1)
                    If command.ToLower() = "login" Then
                        extCommand = True
                        usernamebox.Text = extUname
                        passwordbox.Text = extPword
                        ' On login, filename is cleared so LastPlayed becomes empty. On logout or
                        ' a hash ID, LastPlayed gets the dash-stripped text.
                        filename = Nothing
                    ElseIf command.ToLower() = "logout" AndAlso loginStatus.Text = "in" Then
                        Logout()
                    End If
                Else
                    GameHashIDLbl.Text = filename
                    ' Non-command text is taken as a game hash ID and linked straight away.
                    gamelinker()
                End If
            End If
            MonitorLog("LoadFile: " & GameHashIDLbl.Text)
            LastPlayed.Text = filename
        Catch ex As Exception
            MsgBox("LoadFile: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Widens the form to 800 and shows the 525 by 300 developer panel at (272, 5), with devchk
    ''' checked as the mode flag.
    ''' </summary>
    Public Sub developerGUI()
        Me.Width = 800
        devchk.Checked = True
        DevModePnl.Width = 525
        DevModePnl.Height = 300
        DevModePnl.Visible = True
        DevModePnl.Location = New Point(272, 5)
    End Sub

    ''' <summary>
    ''' Looks up the SvGLocation row for the hash ID and calls PrepareGameSaves while the reader
    ''' sits on it, then makes folder links and may run the game. Read's return value is ignored.
    ''' With no matching row, any column read raises the OleDb "No data exists" error handled in the
    ''' Catch.
    ''' </summary>
    Public Sub gamelinker()
        If extCommand = False AndAlso GameHashIDLbl.Text <> Nothing Then
            Try
                db.ConnectSaveGames_SAV()
                ' OleDb binds "?" placeholders by position, so the order of Parameters.Add calls
                ' matters, not the names.
                db.CMD_SAV = New OleDbCommand("select * from SvGLocation WHERE GameHashID=?", db.STRCON_SAV)
                db.CMD_SAV.Parameters.AddWithValue("@GameHashID", GameHashIDLbl.Text)
                db.DR_SAV = db.CMD_SAV.ExecuteReader()
                db.DR_SAV.Read()
                PrepareGameSaves()
                MonitorLog("LastPlayed CAS: " & LastPlayed.Text)
                db.ConnectionClose_SAV()
            Catch ex As Exception
                ' The exact message text picks the branch. "developer" and "updatetime" leave
                ' quietly without linking or running. Any other missing hash shows the error box
                ' and still goes on to make links.
                If ex.Message = "No data exists for the row/column." Then
                    If GameHashIDLbl.Text = "developer" Then
                        db.CMD_SAV.Cancel()
                        db.ConnectionClose_SAV()
                        Exit Sub
                    End If
                    If GameHashIDLbl.Text = "updatetime" Then
                        db.CMD_SAV.Cancel()
                        db.ConnectionClose_SAV()
                        Exit Sub
                    End If
                    MSGBoxError("Game identity Shortcut cannot be found..., Pls. Check GameSaveList Records!", "Game Linker")
                Else
                    db.ConnectionClose_SAV()
                    If ExMessage = True Then
                        MsgBox("case 09: " & ex.Message)
                    End If
                End If
                ' For any other error with ExMessage True, two boxes appear: "case 09" and then
                ' "Case 10".
                If ex.Message <> "No data exists for the row/column." Then
                    MsgBox("Case 10: " & ex.Message)
                End If
            Finally
                ' Finally also runs after the Exit Sub lines in the Catch, so the connection is
                ' closed again on those paths.
                db.ConnectionClose_SAV()
            End Try
            ' Reached after success and after every error except the two keyword exits.
            MSGLinkFolders("Make Links...")
            ' "GameTitlelbl" is the label's own name used as its untouched text. RunGame is called
            ' only when the text differs from that literal.
            If GameTitlelbl.Text <> "GameTitlelbl" Then
                RunGame()
            End If
        End If
    End Sub

    Private Sub LoginBtn_Click(sender As Object, e As EventArgs) Handles LoginBtn.Click, LoginLbl.Click
        LoginButton()
    End Sub

    ''' <summary>
    ''' The whole login is skipped while BackgroundWorker3 is busy. Otherwise it validates the
    ''' credentials against TBLLOGIN and fills the session labels. It then starts list linking and
    ''' sets the buttons according to developer rights, the delay option and GSTimer.
    ''' </summary>
    Public Sub LoginButton()
        If BackgroundWorker3.IsBusy = False Then
            ' When A is False, "activate" as the user name calls Reactivate and any other name
            ' plays an error. In both cases execution continues into the login below.
            If A = False Then
                If usernamebox.Text = "activate" Then
                    Reactivate()
                Else
                    errorsound()
                    ReActMsg()
                End If
            End If
            LannovoLauncherV2.Focus()
            If DelayButtons.Checked = True Then
                XcloseBtn.Enabled = False
            End If
            CheckIfActiveFileIsRunning()
            cancelbckgndworker()
            ProgressPanel.Visible = False
            Dim isDeveloper As Boolean = False
            Dim isFullDeveloper As Boolean = True
            ' "-fulldeveloper" does not contain "-developer", because the dash is followed by "f".
            ' For example, "user1 -developer" becomes "user1" with developer but not full
            ' developer rights.
            If usernamebox.Text.Contains("-developer") Then
                usernamebox.Text = usernamebox.Text.Replace("-developer", "").Trim()
                isDeveloper = True
                isFullDeveloper = False
            End If
            If usernamebox.Text.Contains("-fulldeveloper") Then
                usernamebox.Text = usernamebox.Text.Replace("-fulldeveloper", "").Trim()
                isDeveloper = True
                isFullDeveloper = True
            End If
            Dim userName As String = usernamebox.Text
            Dim password As String = passwordbox.Text
            Dim passwordColumn As String = "PASS_WORD"
            ' The password box is cleared before the query, so the typed text is gone whatever the
            ' outcome.
            passwordbox.Text = Nothing
            ' In case-insensitive mode both the name and the password are lowercased before
            ' hashing and checked against PASS_WORD. A stored PASS_WORD hash therefore matches
            ' only if it was made from lowercase text. Only these two fixed column names are ever
            ' joined into the SQL.
            If CaseSensitiveChk.Checked = False Then
                passwordColumn = "PASS_WORD"
                userName = userName.ToLower()
                password = password.ToLower()
            Else
                passwordColumn = "CasePassWord"
            End If
            ' The same hash is used in the query and again in the comparison at the match check.
            Dim hashedPassword As String = MD5Hasher(password)
            Try
                db.Connectdbase()
                db.CMD = New OleDbCommand("SELECT * FROM TBLLOGIN WHERE USER_NAME=? AND " & passwordColumn & "=?", db.STRCON)
                db.CMD.Parameters.AddWithValue("@USER_NAME", userName)
                db.CMD.Parameters.AddWithValue("@PASSWORD", hashedPassword)
                db.DR = db.CMD.ExecuteReader()
                If db.DR.Read() Then
                    ' A restricted account stops here. Finally still closes the connection, but
                    ' StopPlayerPP is skipped.
                    If db.DR("RestrictAcc") = True Then
                        errorsound()
                        MsgBox("A C C O U N T   R E S T R I C T E D ! ! !")
                        XcloseBtn.Enabled = True
                        Exit Sub
                    End If
                    Dim dbPassword As String = Nothing
                    Dim dbUserName As String = Nothing
                    ' Every value is copied off the reader before ConnectionClose, because the
                    ' reader cannot be read after its connection closes.
                    MemberLvl.Text = CStr(db.DR("AdminLvl"))
                    nameLbl.Text = CStr(db.DR("USER_NAME"))
                    UserIDLbl.Text = CStr(db.DR("IDNUMBER"))
                    Bag.BagOwner = UserIDLbl.Text
                    LastLoginStr = CDate(db.DR("LastLogin"))
                    If CaseSensitiveChk.Checked = False Then
                        dbPassword = CStr(db.DR("PASS_WORD"))
                        dbUserName = CStr(db.DR("USER_NAME"))
                        dbUserName = dbUserName.ToLower()
                    Else
                        dbPassword = CStr(db.DR("CasePassWord"))
                        dbUserName = CStr(db.DR("USER_NAME"))
                    End If
                    db.ConnectionClose()
                    ' This second check is made in code. In case-sensitive mode a stored "User1"
                    ' fails against a typed "user1" even if the database comparison matched. In
                    ' case-insensitive mode only the stored name is lowercased before comparing.
                    If dbUserName = userName And dbPassword = hashedPassword Then
                        isLogout = False
                        nameLbl.Text = userName
                        SecretPassLbl.Text = hashedPassword
                        progressinfotxt.Visible = True
                        progressinfotxt.Text = "Configuring gamesave profile for: " & spcr & nameLbl.Text
                        LoginPanel.Visible = False
                        LoginBtn.Visible = False
                        loginStatus.Text = "in"
                        RegisterBtn.Visible = False
                        nameLbl.Refresh()
                        StartPanel.ActiveAccLbl.Text = nameLbl.Text
                        StartPanel.ActiveAccLbl.Refresh()
                        OnlineCheck = True
                        StartPanel.LoginBtn.Text = "▼ "
                        ' LinktheList resets the progress display and starts BackgroundWorker1 if
                        ' it is idle.
                        LinktheList()
                        StartPanel.enablestartbtn()
                        ' The developer suffixes count only when the stored AdminLvl is "3".
                        ' Otherwise they are dropped and the normal button branches below apply.
                        If isDeveloper And MemberLvl.Text = "3" Then
                            XcloseBtn.Enabled = True
                            LogoutBtn.Enabled = True
                            ActivateMonitorLogs = True
                            Delay.Enabled = False
                            MonitorLogs.Show()
                            If isFullDeveloper = True Then
                                developerGUI()
                                MonitorLog("Login as Full Developer: " & nameLbl.Text)
                            Else
                                MonitorLog("Login as Developer: " & nameLbl.Text)
                            End If
                        ElseIf DelayButtons.Checked = True Then
                            EventUser = "Delay"
                            Delay.Interval = 1000
                            Delay.Enabled = True
                            Delay.Start()
                        Else
                            XcloseBtn.Enabled = True
                            ' Read-only boxes and a disabled logout button while GSTimer is active
                            ' are the state StrictedGSTacc2 checks before filling in external
                            ' credentials.
                            If gstimerIsActive = True Then
                                usernamebox.ReadOnly = True
                                passwordbox.ReadOnly = True
                                LogoutBtn.Enabled = False
                            Else
                                usernamebox.ReadOnly = False
                                passwordbox.ReadOnly = False
                                LogoutBtn.Enabled = True
                            End If
                        End If
                        ' StartPointSystem runs for every level except "2".
                        If MemberLvl.Text <> "2" Then
                            StartPointSystem()
                        End If
                        isOnline()
                        TimeLogLastLogin()
                        If showAnnouncement = True Then
                            Announcement.Show()
                        End If
                    Else
                        ProgressPanel.Visible = False
                        MSGBoxError("Username and Password Mismatch!...", "Account Login")
                        XcloseBtn.Enabled = True
                        passwordbox.Focus()
                    End If
                Else
                    ProgressPanel.Visible = False
                    MSGBoxError("Username and Password Mismatch!...", "Account Login")
                    XcloseBtn.Enabled = True
                    passwordbox.Focus()
                End If
            Catch ex As Exception
                ' Any error in the login block updates the last-login record before the optional
                ' message. Exit Sub then skips StopPlayerPP.
                updateTBLLoginLastLogin()
                If ExMessage = True Then
                    MsgBox("Login : " & ex.Message)
                End If
                Exit Sub
            Finally
                db.ConnectionClose()
            End Try
            ' Reached only after a successful login or a name or password mismatch.
            StopPlayerPP()
        End If
    End Sub

    Public Sub LinktheList()
        PrcntageLbl.Text = "0"
        ProgressPanel.Visible = True
        If BackgroundWorker1.IsBusy = False Then
            BackgroundWorker1.RunWorkerAsync()
        End If
        MonitorLog("LinkTheList:" & nameLbl.Text)
    End Sub

    ''' <summary>
    ''' Client PCs flagged as not public show the computer name; otherwise the session shows
    ''' "[Public]".
    ''' </summary>
    Public Sub PublicAccount()
        If PCclientsNotPublicChk.Checked = True Then
            nameLbl.Text = compname
        Else
            nameLbl.Text = "[Public]"
        End If
        MonitorLog("Change to Public")
    End Sub

    ''' <summary>
    ''' Path.Combine returns ExecutablePath itself because it is absolute, so this compares the
    ''' running executable's file name exactly, case included. Application.Exit does not stop this
    ''' method, so the log line still runs.
    ''' </summary>
    Public Sub checkappname()
        If Path.GetFileName(Path.Combine(Application.StartupPath, Application.ExecutablePath)) <> "CalteLor.exe" AndAlso GameHashIDLbl.Text <> "developer" Then
            Application.Exit()
        End If
        MonitorLog("Application name checked!:" & nameLbl.Text)
    End Sub

    ''' <summary>
    ''' loginStatus is set to "out" before Logout runs.
    ''' </summary>
    Private Sub LogoutBtn_Click(sender As Object, e As EventArgs) Handles LogoutBtn.Click
        loginStatus.Text = "out"
        LannovoLauncherV2.Focus()
        CheckIfActiveFileIsRunning()
        MonitorLog("Logout Started")
        SettingsPanel.Visible = False
        StartPanel.LoginBtn.Text = "▼ "
        Logout()
    End Sub

    Private Sub SettingsBtn_Click(sender As Object, e As EventArgs) Handles SettingsBtn.Click
        clicksound()
        ' CDbl throws on non-numeric text. Levels up to 2 get the short panel (35 high, at y 239)
        ' with the save and settings items hidden. Level "3" gets the 92-high panel at y 183.
        ' Other values keep the previous layout.
        If CDbl(MemberLvl.Text) <= 2 Then
            SettingsPanel.Location = New Point(SettingsBtn.Location.X - 30, 239)
            SaveSetSubBtn.Enabled = False
            SaveSetSubBtn.Visible = False
            Settings.Enabled = False
            Settings.Visible = False
            SettingsPanel.Width = 115
            SettingsPanel.Height = 35
        ElseIf MemberLvl.Text = "3" Then
            SettingsPanel.Location = New Point(SettingsBtn.Location.X - 30, 183)
            SaveSetSubBtn.Enabled = True
            SaveSetSubBtn.Visible = True
            Settings.Enabled = True
            Settings.Visible = True
            SettingsPanel.Width = 115
            SettingsPanel.Height = 92
        End If
        ' After the layout is set, each click toggles the panel's visibility.
        If SettingsPanel.Visible = True Then
            SettingsPanel.Visible = False
        ElseIf SettingsPanel.Visible = False Then
            SettingsPanel.Visible = True
        End If
        LannovoLauncherV2.Focus()
    End Sub

    Private Sub SaveSetSubBtn_Click(sender As Object, e As EventArgs) Handles SaveSetSubBtn.Click
        clicksound()
        GameList.Show()
        SettingsPanel.Visible = False
    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, not the UI thread.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        xr()
    End Sub

    ''' <summary>
    ''' All hover handlers follow one pattern: QColor1 and the hover image on hover, QColor2 on
    ''' mouse down, and QColor3 on leave and mouse up, each with the matching image.
    ''' </summary>
    Private Sub SaveSetSubBtn_MouseHover(sender As Object, e As EventArgs) Handles SaveSetSubBtn.MouseHover
        dingsound()
        SaveSetSubBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        SaveSetSubBtn.BackgroundImage = SkinThemes.imgfile_mshover
    End Sub

    Private Sub SaveSetSubBtn_MouseLeave(sender As Object, e As EventArgs) Handles SaveSetSubBtn.MouseLeave
        SaveSetSubBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        SaveSetSubBtn.BackgroundImage = SkinThemes.imgfile_MsLeave
    End Sub

    Private Sub SaveSetSubBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles SaveSetSubBtn.MouseDown
        SaveSetSubBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        SaveSetSubBtn.BackgroundImage = SkinThemes.imgfile_MsDown
    End Sub

    Private Sub SaveSetSubBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles SaveSetSubBtn.MouseUp
        SaveSetSubBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        SaveSetSubBtn.BackgroundImage = SkinThemes.imgfile_MsUp
    End Sub

    Private Sub Settings_MouseHover(sender As Object, e As EventArgs) Handles Settings.MouseHover
        dingsound()
        Settings.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        Settings.BackgroundImage = SkinThemes.imgfile_mshover
    End Sub

    Private Sub Settings_MouseLeave(sender As Object, e As EventArgs) Handles Settings.MouseLeave
        Settings.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        Settings.BackgroundImage = SkinThemes.imgfile_MsLeave
    End Sub

    Private Sub Settings_MouseDown(sender As Object, e As MouseEventArgs) Handles Settings.MouseDown
        Settings.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        Settings.BackgroundImage = SkinThemes.imgfile_MsDown
    End Sub

    Private Sub Settings_MouseUp(sender As Object, e As MouseEventArgs) Handles Settings.MouseUp
        Settings.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        Settings.BackgroundImage = SkinThemes.imgfile_MsUp
    End Sub

    Private Sub AccSetSubBtn_Click(sender As Object, e As EventArgs) Handles AccSetSubBtn.Click
        clicksound()
        SettingsPanel.Visible = False
        ' The same level split as the settings panel: levels up to 2 open their own user settings,
        ' level "3" opens account management.
        If CDbl(MemberLvl.Text) <= 2 Then
            UserSettings.Show()
        ElseIf MemberLvl.Text = "3" Then
            Accounts.Show()
        End If
    End Sub

    Private Sub AccSetSubBtn_MouseHover(sender As Object, e As EventArgs) Handles AccSetSubBtn.MouseHover
        dingsound()
        AccSetSubBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        AccSetSubBtn.BackgroundImage = SkinThemes.imgfile_mshover
    End Sub

    Private Sub AccSetSubBtn_MouseLeave(sender As Object, e As EventArgs) Handles AccSetSubBtn.MouseLeave
        AccSetSubBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        AccSetSubBtn.BackgroundImage = SkinThemes.imgfile_MsLeave
    End Sub

    Private Sub AccSetSubBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles AccSetSubBtn.MouseDown
        AccSetSubBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        AccSetSubBtn.BackgroundImage = SkinThemes.imgfile_MsDown
    End Sub

    Private Sub AccSetSubBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles AccSetSubBtn.MouseUp
        AccSetSubBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        AccSetSubBtn.BackgroundImage = SkinThemes.imgfile_MsUp
    End Sub

    Private Sub LoginBtn_MouseHover(sender As Object, e As EventArgs) Handles LoginBtn.MouseHover
        dingsound()
        LoginBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        LoginBtn.BackgroundImage = SkinThemes.imgfile_mshover
    End Sub

    Private Sub LoginBtn_MouseLeave(sender As Object, e As EventArgs) Handles LoginBtn.MouseLeave
        LoginBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        LoginBtn.BackgroundImage = SkinThemes.imgfile_MsLeave
    End Sub

    Private Sub LoginBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles LoginBtn.MouseDown
        LoginBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        LoginBtn.BackgroundImage = SkinThemes.imgfile_MsDown
    End Sub

    Private Sub LoginBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles LoginBtn.MouseUp
        LoginBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        LoginBtn.BackgroundImage = SkinThemes.imgfile_MsUp
    End Sub

    ''' <summary>
    ''' The Logout and Activate buttons share the Logout image set.
    ''' </summary>
    Private Sub LogoutBtn_MouseHover(sender As Object, e As EventArgs) Handles LogoutBtn.MouseHover
        dingsound()
        LogoutBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        LogoutBtn.BackgroundImage = SkinThemes.imgfile_mshoverLogout
    End Sub

    Private Sub LogoutBtn_MouseLeave(sender As Object, e As EventArgs) Handles LogoutBtn.MouseLeave
        LogoutBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        LogoutBtn.BackgroundImage = SkinThemes.imgfile_MsLeaveLogout
    End Sub

    Private Sub LogoutBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles LogoutBtn.MouseDown
        LogoutBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        LogoutBtn.BackgroundImage = SkinThemes.imgfile_MsDownLogout
    End Sub

    Private Sub LogoutBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles LogoutBtn.MouseUp
        LogoutBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        LogoutBtn.BackgroundImage = SkinThemes.imgfile_MsUpLogout
    End Sub

    ''' <summary>
    ''' The same AboutActivation form opens in both cases; only its title changes. When A is True,
    ''' the third LannoVoMenu item is also relabelled.
    ''' </summary>
    Private Sub ActivateBtn_Click(sender As Object, e As EventArgs) Handles ActivateBtn.Click
        LannovoLauncherV2.Focus()
        If A = True Then
            AboutActivation.Text = "ABOUT"
            LannoVoMenu.Items(2).Text = "Already Activated"
        ElseIf A = False Then
            AboutActivation.Text = "ACTIVATE"
        End If
        AboutActivation.Show()
    End Sub

    Private Sub ActivateBtn_MouseHover(sender As Object, e As EventArgs) Handles ActivateBtn.MouseHover
        dingsound()
        ActivateBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        ActivateBtn.BackgroundImage = SkinThemes.imgfile_mshoverLogout
    End Sub

    Private Sub ActivateBtn_MouseLeave(sender As Object, e As EventArgs) Handles ActivateBtn.MouseLeave
        ActivateBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        ActivateBtn.BackgroundImage = SkinThemes.imgfile_MsLeaveLogout
    End Sub

    Private Sub ActivateBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles ActivateBtn.MouseDown
        ActivateBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        ActivateBtn.BackgroundImage = SkinThemes.imgfile_MsDownLogout
    End Sub

    Private Sub ActivateBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles ActivateBtn.MouseUp
        ActivateBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        ActivateBtn.BackgroundImage = SkinThemes.imgfile_MsUpLogout
    End Sub

    ''' <summary>
    ''' The Register and Settings buttons share the Settings image set.
    ''' </summary>
    Private Sub RegisterBtn_MouseHover(sender As Object, e As EventArgs) Handles RegisterBtn.MouseHover
        dingsound()
        RegisterBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        RegisterBtn.BackgroundImage = SkinThemes.imgfile_mshoverSettings
    End Sub

    Private Sub RegisterBtn_MouseLeave(sender As Object, e As EventArgs) Handles RegisterBtn.MouseLeave
        RegisterBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        RegisterBtn.BackgroundImage = SkinThemes.imgfile_MsLeaveSettings
    End Sub

    Private Sub RegisterBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles RegisterBtn.MouseDown
        RegisterBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        RegisterBtn.BackgroundImage = SkinThemes.imgfile_MsDownSettings
    End Sub

    Private Sub RegisterBtn_MouseUp(sender As Object, e As MouseEventArgs) Handles RegisterBtn.MouseUp
        RegisterBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        RegisterBtn.BackgroundImage = SkinThemes.imgfile_MsUpSettings
    End Sub

    Private Sub SettingsBtn_MouseHover(sender As Object, e As EventArgs) Handles SettingsBtn.MouseHover
        dingsound()
        SettingsBtn.ForeColor = Color.FromArgb(SkinThemes.QColor1)
        SettingsBtn.BackgroundImage = SkinThemes.imgfile_mshoverSettings
    End Sub

    Private Sub SettingsBtn_MouseLeave(sender As Object, e As EventArgs) Handles SettingsBtn.MouseLeave
        SettingsBtn.ForeColor = Color.FromArgb(SkinThemes.QColor3)
        SettingsBtn.BackgroundImage = SkinThemes.imgfile_MsLeaveSettings
    End Sub

    Private Sub SettingsBtn_MouseDown(sender As Object, e As MouseEventArgs) Handles SettingsBtn.MouseDown
        SettingsBtn.ForeColor = Color.FromArgb(SkinThemes.QColor2)
        SettingsBtn.BackgroundImage = SkinThemes.imgfile_MsDownSettings
    End Sub

End Class
