' Styles the title-bar and login controls on hover and press, keeps each user to one machine at a
' time through a shared "onlines" table, runs logout and shutdown in order, and checks licence
' activation. In the onlines table, NewPC is the machine that holds a user's session and PrevPC
' marks a machine that must sign out. isOnline claims that row at login, and checkonline is called
' repeatedly to watch for a kick flag or a takeover by another machine. Logout does its teardown
' once until isLogout is cleared; closeAll runs Logout and then leaves the Delay timer to exit the
' application a few ticks later. Licence activation runs on BackgroundWorker3: it builds a code
' from machine data and a hash of the running executable, then looks that code up in the ACT
' table.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices.Marshal
Imports System.Security.Cryptography
Imports System.Text
Imports System.Threading
Imports System.IO
Imports System.Security.Permissions
Imports System.Net.Mail
Imports Microsoft.Win32
Imports IWshRuntimeLibrary
Imports Microsoft.Win32.Registry
Imports System.Linq
Imports System.Runtime.InteropServices

Partial Public Class CalteLor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Releasing the mouse restores the resting text colour and puts back the mouse-up background
    ''' image.
    ''' </summary>
    Private Sub SettingsBtn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SettingsBtn.MouseUp
        SettingsBtn.ForeColor = Color.FromArgb(QColor3)
        SettingsBtn.BackgroundImage = imgfile_MsUpSettings
    End Sub
    ''' <summary>
    ''' Hovering plays a sound and sets the text to 10pt bold; MouseLeave and MouseDown set it back
    ''' to 9pt. Simply moving over the button also runs CheckIfActiveFileIsRunning.
    ''' </summary>
    Private Sub XcloseBtn_MouseHover(sender As Object, e As EventArgs) Handles XcloseBtn.MouseHover
        dingsound()
        CheckIfActiveFileIsRunning()
        XcloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(QColor1)
    End Sub
    Private Sub XcloseBtn_MouseLeave(sender As Object, e As EventArgs) Handles XcloseBtn.MouseLeave
        XcloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(QColor3)
    End Sub
    Private Sub XcloseBtn_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles XcloseBtn.MouseDown
        clicksound()
        XcloseBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XcloseBtn.ForeColor = Color.FromArgb(QColor2)
    End Sub
    Private Sub XminBtn_MouseHover(sender As Object, e As EventArgs) Handles XminBtn.MouseHover
        dingsound()
        CheckIfActiveFileIsRunning()
        XminBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XminBtn.ForeColor = Color.FromArgb(QColor1)
    End Sub
    ''' <summary>
    ''' When CoverChanged is set, the minimise button takes the close button's current colour
    ''' instead of QColor3, so the two stay matched.
    ''' </summary>
    Private Sub XminBtn_MouseLeave(sender As Object, e As EventArgs) Handles XminBtn.MouseLeave
        XminBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        If CoverChanged = False Then
            XminBtn.ForeColor = Color.FromArgb(QColor3)
        Else
            XminBtn.ForeColor = XcloseBtn.ForeColor
        End If
    End Sub
    Private Sub XminBtn_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles XminBtn.MouseDown
        clicksound()
        XminBtn.Font = New System.Drawing.Font("Microsoft Sans Serifw", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XminBtn.ForeColor = Color.FromArgb(QColor2)
    End Sub
    ''' <summary>
    ''' The label's background alpha marks its state: 175 while hovered, 200 (black) at rest and 240
    ''' while pressed.
    ''' </summary>
    Private Sub LoginLbl_MouseHover(sender As Object, e As EventArgs) Handles LoginLbl.MouseHover
        dingsound()
        LoginLbl.BackColor = Color.FromArgb(175, 24, 24, 95)
        LoginLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LoginLbl.ForeColor = Color.FromArgb(QColor1)
    End Sub
    Private Sub LoginLbl_MouseLeave(sender As Object, e As EventArgs) Handles LoginLbl.MouseLeave
        LoginLbl.BackColor = Color.FromArgb(200, 0, 0, 0)
        LoginLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LoginLbl.ForeColor = Color.FromArgb(QColor3)
    End Sub
    Private Sub LoginLbl_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles LoginLbl.MouseDown
        clicksound()
        LoginLbl.BackColor = Color.FromArgb(240, 24, 24, 95)
        LoginLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        LoginLbl.ForeColor = Color.FromArgb(QColor2)
    End Sub
    ''' <summary>
    ''' Before activation (A False), typing "activate" in the username box starts Reactivate; any
    ''' other text plays an error and shows the reactivation message. In every case the Register
    ''' form is shown and focused afterwards.
    ''' </summary>
    Private Sub RegisterBtn_Click(sender As Object, e As EventArgs) Handles RegisterBtn.Click
        If A = False Then
            If usernamebox.Text = "activate" Then
                Reactivate()
            Else
                errorsound()
                ReActMsg()
            End If
        End If

        clicksound()
        Register.Show()
        LannovoLauncherV2.Focus()
        Register.Focus()
    End Sub
    ''' <summary>
    ''' Only every seventh call reaches the database: calls 1 to 6 just increase chkOLtimer, and
    ''' call 7 sets it back to 0 and runs the check. Nothing happens while OnlineCheck is False.
    ''' </summary>
    Public Sub checkonline()
        NotForPublic()
        If OnlineCheck = True Then
            chkOLtimer += 1
            If chkOLtimer >= 7 Then
                chkOLtimer = 0
                MonitorLog("Check if: " & nameLbl.Text & " is trying to connect from any clients")
                ' The main connection is closed first, and the onlines query runs only when reader
                ' DR reports closed.
                ConnectionClose()
                If DR.IsClosed = True Then
                    Try
                        Connectcheckonline("checkonline")
                        CMD_OL = New OleDbCommand("SELECT * FROM onlines WHERE USER_NAME=?", STRCON_OL)
                        CMD_OL.Parameters.AddWithValue("?", nameLbl.Text)
                        DR_OL = CMD_OL.ExecuteReader
                        If DR_OL.Read() Then
                            ' A set KickUser flag forces this client to log out, unless the member
                            ' level is "3", which is exempt.
                            If DR_OL("KickUser") = True AndAlso MemberLvl.Text <> "3" Then
                                MSGBoxError("Your account " & nameLbl.Text & " was forced logout.", "Forced logout detected!")

                                ConnectcheckonlineClose()
                                KickFromOnline()
                                Logout()
                                Exit Sub
                            End If
                            ' PrevPC equal to this machine means another machine has taken the
                            ' session in isOnline. This client then sets PrevPC back to 'none',
                            ' stamps the row and logs itself out.
                            If compname = DR_OL("PrevPC") Then
                                NewPC = DR_OL("NewPC")
                                CMD_OL = New OleDbCommand("UPDATE onlines SET UserLogin=true, PrevPC='none', LastLogin='" & Date.Now & "' WHERE USER_NAME=?", STRCON_OL)
                                CMD_OL.Parameters.AddWithValue("?", nameLbl.Text)
                                DR_OL = CMD_OL.ExecuteReader
                                ConnectcheckonlineClose()
                                Logout()
                                MonitorLog("Your account " & nameLbl.Text & " was forced logout when someone tried to login from any PC-Clients")
                                errorsound()
                                MSGBoxError("Your account " & nameLbl.Text & " was forced logout when someone tried to login from any PC-Clients", "New Login Detected")

                            End If
                        End If
                        ' The close call repeats on every path, so the connection is released
                        ' whether the query succeeds or throws.
                        ConnectcheckonlineClose()
                    Catch ex As Exception
                        ConnectcheckonlineClose()
                    Finally
                        ConnectcheckonlineClose()
                    End Try
                End If
                ConnectcheckonlineClose()
                ' MonitorLogs.checkit runs on every seventh call, even when the query was skipped
                ' because DR was open.
                MonitorLogs.checkit()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Claims the user's session row at login. There are three cases: this machine already holds
    ''' NewPC, so the row is refreshed; another machine holds it but its LastLogin is over a minute
    ''' old, so this machine takes over and writes the old holder into PrevPC for that machine's
    ''' checkonline to act on; or the other machine was seen within the minute, so this client logs
    ''' out.
    ''' </summary>
    Public Sub isOnline()
        NotForPublic()
        Connectcheckonline("isOnline")
        CMD_OL = New OleDbCommand("SELECT * FROM onlines WHERE USER_NAME=?", STRCON_OL)
        CMD_OL.Parameters.AddWithValue("?", nameLbl.Text)
        DR_OL = CMD_OL.ExecuteReader
        If DR_OL.Read() Then
            Dim OLname As String = DR_OL("USER_NAME")
            Dim OLlogin As String = DR_OL("UserLogin")
            Dim OLPC As String = DR_OL("PrevPC")
            Dim KickU As Boolean = DR_OL("KickUser")
            Dim Mins As DateTime = DR_OL("LastLogin")
            NewPC = DR_OL("NewPC")
            If compname = NewPC Then
                CMD_OL = New OleDbCommand("UPDATE onlines SET UserLogin=true, NewPC=?, LastLogin='" & Date.Now & "' WHERE USER_NAME=?", STRCON_OL)
                CMD_OL.Parameters.AddWithValue("?", If(compname, ""))
                CMD_OL.Parameters.AddWithValue("?", nameLbl.Text)
                DR_OL = CMD_OL.ExecuteReader
                ConnectcheckonlineClose()
            ElseIf compname <> NewPC Then
                ' For example, a LastLogin of 10:00:00 gives 10:01:00. At 10:00:40 the login is
                ' refused with the wait message; at 10:01:05 the takeover goes ahead.
                Dim MindBeforeNow As DateTime = Mins.AddMinutes(1)
                If MindBeforeNow < Date.Now Then
                    CMD_OL = New OleDbCommand("UPDATE onlines SET UserLogin=true, NewPC=?, PrevPC=?, LastLogin='" & Date.Now & "' WHERE USER_NAME=?", STRCON_OL)
                    CMD_OL.Parameters.AddWithValue("?", If(compname, ""))
                    CMD_OL.Parameters.AddWithValue("?", NewPC)
                    CMD_OL.Parameters.AddWithValue("?", nameLbl.Text)
                    DR_OL = CMD_OL.ExecuteReader
                    ConnectcheckonlineClose()
                    Exit Sub
                Else
                    Logout()
                    MsgBox("Still running on " & NewPC & " as of: " & Mins & vbNewLine & vbNewLine & "if the account was stuck,... please wait for 60secs. to re-login. ")
                    Exit Sub
                End If

            End If
        ElseIf DR_OL.Read() = False Then
            ' With no row for the user, any row that still names this machine as NewPC is deleted
            ' first, and then a fresh row is inserted for this user with this machine as NewPC.
            CMD_OL = New OleDbCommand("DELETE FROM onlines WHERE NewPC=?", STRCON_OL)
            CMD_OL.Parameters.AddWithValue("?", If(compname, ""))
            DR_OL = CMD_OL.ExecuteReader
            CMD_OL = New OleDbCommand("INSERT INTO onlines (USER_NAME,UserLogin, NewPC, LastLogin)VALUES(?,true,?,'" & Date.Now & "')", STRCON_OL)
            CMD_OL.Parameters.AddWithValue("?", nameLbl.Text)
            CMD_OL.Parameters.AddWithValue("?", If(compname, ""))
            DR_OL = CMD_OL.ExecuteReader
            ConnectcheckonlineClose()
        End If
        ConnectcheckonlineClose()

    End Sub

    ''' <summary>
    ''' Deletes the user's whole onlines row. Errors are shown only when ExMessage is set.
    ''' </summary>
    Public Sub KickFromOnline()
        NotForPublic()
        Try
            Connectcheckonline("KickFromOnline")
            CMD_OL = New OleDbCommand("DELETE FROM onlines WHERE USER_NAME=?", STRCON_OL)
            CMD_OL.Parameters.AddWithValue("?", nameLbl.Text)
            DR_OL = CMD_OL.ExecuteReader
            ConnectcheckonlineClose()
        Catch ex As Exception
            If ExMessage = True Then MsgBox(ex.Message)
        Finally
            ConnectcheckonlineClose()

        End Try
    End Sub
    ''' <summary>
    ''' Deletes every onlines row whose NewPC is this machine, whatever the user name.
    ''' </summary>
    Public Sub LogoutPCname()
        NotForPublic()
        Try
            Connectcheckonline("LogoutPCname")
            CMD_OL = New OleDbCommand("DELETE FROM onlines WHERE NewPC=?", STRCON_OL)
            CMD_OL.Parameters.AddWithValue("?", If(compname, ""))
            DR_OL = CMD_OL.ExecuteReader
            ConnectcheckonlineClose()
        Catch ex As Exception
            If ExMessage = True Then MsgBox(ex.Message)
        Finally
            ConnectcheckonlineClose()

        End Try
    End Sub
    ''' <summary>
    ''' Clears UserLogin in TBLLOGIN, a table separate from onlines. It also sets the status label
    ''' to "out" and clears SecretPassLbl.
    ''' </summary>
    Public Sub UserSignOff()
        NotForPublic()
        Try
            Connectdbase()
            CMD = New OleDbCommand("UPDATE TBLLOGIN SET UserLogin=false WHERE USER_NAME=?", STRCON)
            CMD.Parameters.AddWithValue("?", nameLbl.Text)
            DR = CMD.ExecuteReader
            loginStatus.Text = "out"
            SecretPassLbl.Text = Nothing
            ConnectionClose()
        Catch ex As Exception
            ConnectionClose()
            If ExMessage = True Then MsgBox("Logout: " & ex.Message)
        Finally
            ConnectionClose()

        End Try
    End Sub
    ''' <summary>
    ''' If the setup file is missing, the application exits. Otherwise the teardown runs only while
    ''' isLogout is False. Devariable runs on every call either way.
    ''' </summary>
    Public Sub Logout()
        If My.Computer.FileSystem.FileExists(CheckSetup) = False Then
            Application.Exit()
        ElseIf isLogout = False Then
            RegisterBtn.Visible = True
            SettingsBtn.Visible = False
            ' If a logout command file exists, it is launched hidden without waiting for it to
            ' finish.
            If My.Computer.FileSystem.FileExists(RunCMDonLogout) = True Then Shell("cmd.exe /c " & QT & RunCMDonLogout & QT, AppWinStyle.Hide, False)
            cancelbckgndworker()
            SaveProgress()

            ' Only the machine that owns the session (compname = NewPC) deletes the user's row. A
            ' machine that lost a takeover leaves the new owner's row alone and clears only rows
            ' under its own name through LogoutPCname.
            If compname = NewPC Then
                KickFromOnline()
            End If
            LogoutPCname()
            UserSignOff()
            StopPlayerPP()
            PublicAccount()
            OnlineCheck = False
            ConnectionClose()
            RegistrySaveLogout()
            clicksound()
            StatusPn.Visible = False
            LogoutBtn.Visible = False
            ProgressPanel.Visible = True
            progressinfotxt.Text = "Reverting to " & nameLbl.Text & " Save..."
            StartPanel.ActiveAccLbl.Text = nameLbl.Text
            LinktheList()
            CloseAllForms()
            ' For member level 3, logout also removes a folder, and Shell waits (True) for that
            ' before continuing.
            If MemberLvl.Text = "3" Then
                Shell("cmd.exe /c RD C:\MainAfterRoot /q", AppWinStyle.Hide, True)
            End If
            StartPanel.enablestartbtn()
            MonitorLog("End of line Logout!")

            ' Set at the end so that a later call, such as closeAll after checkonline has already
            ' logged out, skips the teardown.
            isLogout = True
        End If
        Devariable()
    End Sub
    Private Sub CalteLor_MouseHover(sender As Object, e As EventArgs) Handles MyBase.MouseHover
        CheckIfActiveFileIsRunning()
    End Sub
    Private Sub usernamebox_TextChanged(sender As Object, e As EventArgs) Handles usernamebox.TextChanged
        CheckIfActiveFileIsRunning()
    End Sub
    ''' <summary>
    ''' One timer serves four modes, chosen by EventUser.
    ''' </summary>
    Private Sub Delay_Tick(sender As Object, e As EventArgs) Handles Delay.Tick
        ' In "Delay" mode, the close and logout buttons stay disabled while LogInOutDelay counts
        ' down one per tick. For example, a value of 3 shows "Wait... 3", "Wait... 2" and "Wait...
        ' 1", and the fourth tick re-enables the buttons and reloads the value from the
        ' logoutdelay setting.
        If EventUser = "Delay" Then
            XcloseBtn.Enabled = False
            LogoutBtn.Enabled = False

            If LogInOutDelay <= 0 Then
                XcloseBtn.Enabled = True
                LogoutBtn.Enabled = True
                Delay.Stop()
                Delay.Enabled = False
                LogInOutDelay = SetConfig.logoutdelay.Value
                LogoutBtn.Text = "LOGOUT"
            Else
                LogoutBtn.Text = "Wait... " & LogInOutDelay
                LogInOutDelay -= 1
                DelayButtons.Text = LogInOutDelay
            End If
        End If
        ' In "Transmission" mode, opacity rises by 0.3 each tick. Starting from 0 it goes 0.3,
        ' 0.6, 0.9, then 1.2, which passes 0.95, so opacity is set to 1 and the timer stops.
        If EventUser = "Transmission" Then
            TransCount += 0.3
            Opacity = TransCount
            If TransCount >= 0.95 Then
                Opacity = 1
                Delay.Stop()
                Delay.Enabled = False
            End If
        End If
        If EventUser = "fadeinSCLocker" Then
            ' The lock screen fades in 0.1 a tick up to the wallpaper opacity (WPopacity is a
            ' percentage), and fadeinSCL starts again for the next lock.
            fadeinSCL += 0.1D
            ScreenLocker.Opacity = fadeinSCL
            If fadeinSCL >= WPopacity / 100 Then
                ScreenLocker.Opacity = WPopacity / 100
                fadeinSCL = 0.1D
                Delay.Stop()
                Delay.Enabled = False
            End If
        End If
        ' In "Closing" mode (interval 100 ms set by closeAll), the exit happens once WaitClose
        ' exceeds 3. Counting from 0, that is the fifth tick, about half a second later.
        If EventUser = "Closing" Then
            If WaitClose > 3 Then
                Delay.Stop()
                Delay.Enabled = False
                Application.Exit()
            End If
            WaitClose += 1
        End If
    End Sub
    ''' <summary>
    ''' The form and StartPanel are hidden before the shutdown sequence starts.
    ''' </summary>
    Private Sub XcloseBtn_Click(sender As Object, e As EventArgs) Handles XcloseBtn.Click
        Visible = False
        StartPanel.Visible = False
        closeAll()
    End Sub

    ''' <summary>
    ''' Runs Logout first. If the linker option is checked, it then starts the linker with
    ''' CloseLinker and blocks until that process exits. Finally it hides the tray icon and switches
    ''' Delay to "Closing"; the actual Application.Exit happens later in Delay_Tick.
    ''' </summary>
    Public Sub closeAll()
        Logout()
        ConnectionClose()

        If FileLiknerisActive.Checked = True Then
            Dim linkrun As Process = Process.Start(RunActiveFileLinker, CloseLinker)
            linkrun.WaitForExit()
        End If

        NotifyIcon1.Visible = False
        EventUser = "Closing"
        Delay.Interval = 100
        Delay.Enabled = True
        Delay.Start()
    End Sub
    ''' <summary>
    ''' Closes each child form and hides the settings panel; Logout calls this during its teardown.
    ''' </summary>
    Public Sub CloseAllForms()
        GameList.Close()
        Accounts.Close()
        SetConfig.Close()
        UserSettings.Close()
        PointItemShop.Close()
        Bag.Close()
        SendTo.Close()
        MyProfile.Close()
        LevelSettings.Close()
        RankNames.Close()
        TopPlayers.Close()
        DailySpin.Close()
        SettingsPanel.Visible = False
    End Sub
    ''' <summary>
    ''' Every close reason leads to closeAll. Finally calls it only when no branch has already
    ''' started the close, so closeAll runs once per FormClosing.
    ''' </summary>
    Private Sub CalteLor_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MonitorLog("Form Closing...")
        Try
            If e.CloseReason = CloseReason.WindowsShutDown Then
                closeAll()
            ElseIf e.CloseReason = CloseReason.UserClosing Then
                closeAll()
            ElseIf e.CloseReason = CloseReason.TaskManagerClosing Then
                closeAll()
            ElseIf e.CloseReason = CloseReason.ApplicationExitCall Then
                closeAll()
            ElseIf e.CloseReason = CloseReason.FormOwnerClosing Then
                closeAll()
            ElseIf e.CloseReason = CloseReason.None Then
                closeAll()
            ElseIf e.CloseReason = CloseReason.MdiFormClosing Then
                closeAll()
            End If
        Catch x As Exception
            End
        Finally
            If EventUser <> "Closing" Then closeAll()
        End Try

    End Sub

    ''' <summary>
    ''' Does nothing once A is True. In test mode it marks the program activated and enables login
    ''' straight away; otherwise the activation check runs on BackgroundWorker3.
    ''' </summary>
    Public Sub ChkAct()
        If A = False Then
            If testMode = True Then
                A = True
                LoginBtn.Enabled = True
                LoginLbl.Enabled = True
            Else
                If testMode = False Then
                    BackgroundWorker3.RunWorkerAsync()
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' The owner name comes from the ACT row with IDNUMBER=1. If that row is missing, a placeholder
    ''' name is used and TemporaryOwnersName is set. The name then feeds into the activation code
    ''' built below.
    ''' </summary>
    Private Sub BackgroundWorker3_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        ConnectAcct_LC()
        CMD_LC = New OleDbCommand("SELECT * FROM ACT WHERE IDNUMBER=1", STRCON_LC)
        DR_LC = CMD_LC.ExecuteReader
        If DR_LC.Read Then
            rlbl.Text = DR_LC("ACTIVE")
        Else
            rlbl.Text = "Jane Sample"
            TemporaryOwnersName = True
        End If
        RegOwner = rlbl.Text
        ConnectionClose_LC()
        ' Path.Combine returns its second argument when that is an absolute path, so this is the
        ' executable itself. Its MD5 becomes ProgramHardDriveID: 16 bytes written as 32 uppercase
        ' hex characters.
        Dim filelocation As String = IO.Path.Combine(Application.StartupPath, Application.ExecutablePath)
        Dim filestream As New FileStream(filelocation, IO.FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
        filestream = New FileStream(filelocation, IO.FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
        Dim check_it As MD5CryptoServiceProvider = New MD5CryptoServiceProvider
        check_it.ComputeHash(filestream)
        filestream.Close()
        Dim hash() As Byte = check_it.Hash
        Dim sb As New Text.StringBuilder()
        For Each b As Byte In hash
            sb.Append(String.Format("{0:X2}", b))
        Next
        Dim ProgramHardDriveID As String = UCase(sb.ToString())
        ' Compub joins the EncryptData result for the MAC address, owner name, uname and system
        ' serial with the CPU id. ActivCode is "SCODE-" plus the MD5 of compname and Compub.
        Dim Compub As String = ProgrammedBy.EncryptData(getMacAddress() & rlbl.Text & uname & SystemSerialNumber) & "-" & CpuId()
        ActivCode = "SCODE-" & UCase(MD5Hasher(compname & Compub))
        ' At licence level 0 the level is left out of the hashed input; other levels append it, so
        ' a code made for one level does not match another.
        If licenseLevel = 0 Then
            Actcode = "GSLV2-" & UCase(MD5Hasher(ActivCode & ProgramHardDriveID & AddedSalt))
        Else
            Actcode = "GSLV2-" & UCase(MD5Hasher(ActivCode & ProgramHardDriveID & AddedSalt & licenseLevel))
        End If
        ConnectAcct_LC()
        CMD_LC = New OleDbCommand("SELECT * FROM ACT WHERE Field1=?", STRCON_LC)
        CMD_LC.Parameters.AddWithValue("?", Actcode)
        DR_LC = CMD_LC.ExecuteReader
        ' A row whose Field1 equals Actcode activates the program and enables login. With no such
        ' row, FreeTrial runs and CLTI is given the code.
        If DR_LC.Read() Then
            Dim ActStat As String = "0"
            ActStat = DR_LC("Field1")
            ConnectionClose_LC()
            If ActStat = Actcode Then
                A = True
                LoginBtn.Enabled = True
                LoginLbl.Enabled = True
            Else
                FreeTrial()
            End If
        Else
            FreeTrial()
            CLTI(Actcode)
        End If
        ConnectionClose_LC()
        ' If still not activated, the serial code is registered, a licence file is imported if
        ' present, and the reactivation message is shown.
        If A = False Then
            RegisterSerialCode()
            iactL()
            ReActMsg()
        End If

        ' Level 1 turns the point system off and locks its checkbox; level 2 unlocks the checkbox.
        ' Other levels leave it as it is.
        If licenseLevel = 1 Then
            PointSystem = False
            SetConfig.PointSystemChk.Checked = False
            SetConfig.PointSystemChk.enabled = False
        End If
        If licenseLevel = 2 Then
            SetConfig.PointSystemChk.enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The licence import runs only when the licence file exists.
    ''' </summary>
    Public Sub iactL()
        If My.Computer.FileSystem.FileExists(LicensePath) Then
            autoInsertLicense()
        End If
    End Sub
    Public Sub ByPermanentCode()

    End Sub
    ''' <summary>
    ''' Reads every Field1 value from the licence file's ACT table into LicenseBox. It then copies
    ''' into the local ACT table those not already there, deletes the licence file and restarts the
    ''' application.
    ''' </summary>
    Public Sub autoInsertLicense()
        LicenseBox.Items.Clear()
        Try
            CheckLicense_LC(LicensePath)
            CMD_LC = New OleDbCommand("SELECT * FROM ACT", STRCON_LC)
            DR_LC = CMD_LC.ExecuteReader()
            Do While DR_LC.Read()
                LicenseBox.Items.Add(DR_LC("Field1"))
            Loop
            MsgBox("Lincense Gathered: " & LicenseBox.Items.Count)
            ConnectionClose_LC()
        Catch c As Exception
            If ExMessage = True Then MsgBox("iactL: " & c.Message)
            Exit Sub
        Finally
            ConnectionClose_LC()
        End Try

        Dim currentlicense As Integer = 0
        Dim newlicense As Integer = 0
        Dim xx As Integer = 0
        Dim yy As Integer = LicenseBox.Items.Count
        Dim setkey As String

        Try
            ConnectAcct_LC()

            ' Each key is looked up on its own: a key already present counts toward
            ' currentlicense, and a missing one is inserted and counts toward newlicense. For
            ' example, 5 keys with 2 already present give 2 and 3.
            Do While xx < yy
                setkey = LicenseBox.Items(0 + xx)
                CMD_LC = New OleDbCommand("SELECT * FROM ACT WHERE Field1=?", STRCON_LC)
                CMD_LC.Parameters.AddWithValue("?", setkey)

                DR_LC = CMD_LC.ExecuteReader
                If DR_LC.Read() = True Then
                    currentlicense += 1
                Else
                    CMD_LC = New OleDbCommand("INSERT INTO ACT (Field1)VALUES(?)", STRCON_LC)
                    CMD_LC.Parameters.AddWithValue("?", setkey)
                    Dim DR_LC_ As OleDbDataReader = CMD_LC.ExecuteReader
                    newlicense += 1
                End If
                xx += 1

            Loop
            ConnectionClose_LC()

        Catch c As Exception
            ConnectionClose_LC()
            If ExMessage = True Then MsgBox("Inserting License: " & c.Message)
            Exit Sub
        End Try
        MsgBox("currentLicense: " & currentlicense & vbNewLine & _
               "newlicense: " & newlicense _
               )

        ' Finally calls Application.Restart whether or not the delete succeeds, even after the
        ' Exit Sub in Catch. The two earlier Exit Sub paths return before reaching this point, so
        ' a read or insert failure does not restart.
        Try
            My.Computer.FileSystem.DeleteFile(LicensePath)
        Catch c As Exception
            If My.Computer.FileSystem.FileExists(LicensePath) = True Then
                MsgBox("File can't be removed...")
            End If

            Exit Sub
        Finally
            Application.Restart()
        End Try


    End Sub
    ''' <summary>
    ''' Clears the activation flag, shows the launcher window with its title set, and labels the
    ''' activate button.
    ''' </summary>
    Public Sub FreeTrial()
        A = False
        LannovoLauncherV2.Visible = True
        LannovoLauncherV2.Text = "AutoSaveGame"
        ActivateBtn.Text = "ACTIVATE"
    End Sub
End Class
