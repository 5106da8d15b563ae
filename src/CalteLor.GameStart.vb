Imports System.Data.OleDb
Imports System.IO


Partial Public Class CalteLor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the three save-folder checkboxes and the registry-save checkbox with their texts
    ''' first, so values left from the previously selected game never carry over when a column is
    ''' off or a step below throws. DR_SAV must already sit on a row (thisgame reads it first). The
    ''' reads before the Try are uncaught here, so a missing row throws to the caller.
    ''' </summary>
    Public Sub PrepareGameSaves()
        FolderChk1.Checked = False
        FolderChk2.Checked = False
        FolderChk3.Checked = False
        ActiveSavePathChk.Checked = False
        ActiveRegSaveChk.Checked = False
        ActiveRegSaveChk.Text = Nothing

        FolderChk1.Text = Nothing
        FolderChk2.Text = Nothing
        FolderChk3.Text = Nothing

        GameTitlelbl.Text = DR_SAV.Item("GameTitle")
        GameDirectoryLbl.Text = DR_SAV.Item("GameDirectory")
        GameAppLbl.Text = DR_SAV.Item("GameApp")
        ' Joins directory and executable with a separator. A directory ending in "\" yields a
        ' doubled backslash, which the cleanup before the GPU preference is written removes.
        RunGamePathLbl.Text = DR_SAV.Item("GameDirectory") & "\" & DR_SAV.Item("GameApp")

        ArgumentsLbl.Text = DR_SAV.Item("Arguments")
        RunCMDfirstChk.Checked = DR_SAV.Item("RunCMDfirst")
        RunREGfirstChk.Checked = DR_SAV.Item("RunREGfirst")
        ' The literal "empty" in the Arguments column means no arguments, so the label is cleared
        ' and the game starts without any.
        If ArgumentsLbl.Text = ("empty") Then
            ArgumentsLbl.Text = Nothing
        End If

        ProgressTitle.Text = GameTitlelbl.Text

        ' Root of this account's server save area: the server constants joined with BkS, then the
        ' logged-in name from nameLbl. Each game gets a subfolder named after its title.
        Dim keyz As String = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot & GSaccounts & nameLbl.Text
        Dim IDnr As String = DR_SAV.Item("IDNUMBER")
        GameIDLbl.Text = IDnr

        Dim GamehID As String = DR_SAV.Item("GameTitle")

        Dim savepth As String = keyz & BkS & GamehID & BkS & DR_SAV.Item("Folder")
        ' Swaps %USERNAME% for uname, which InitialVariables upper-cases. E.g.
        ' "C:\Users\%USERNAME%\Saved" with uname "ANNA" and Folder "Slot" gives
        ' "C:\Users\ANNA\Saved", then BkS, then "Slot".
        Dim sourceSavePath As String = DR_SAV.Item("OriginalSavePath").Replace("%USERNAME%", uname).Trim & BkS & DR_SAV.Item("Folder")
        ' Link command: cmdshell and GSLnker followed by the quoted local path, spcr, then the
        ' quoted server path.
        Dim lnksav As String = cmdshell & GSLnker & QT & sourceSavePath & QT & spcr & QT & savepth & QT

        Dim savepth2 As String = keyz & BkS & GamehID & BkS & DR_SAV.Item("Folder2")
        Dim sourceSavePath2 As String = DR_SAV.Item("OriginalSavePath2").Replace("%USERNAME%", uname).Trim & BkS & DR_SAV.Item("Folder2")
        Dim lnksav2 As String = cmdshell & GSLnker & QT & sourceSavePath2 & QT & spcr & QT & savepth2 & QT

        Dim savepth3 As String = keyz & BkS & GamehID & BkS & DR_SAV.Item("Folder3")
        Dim sourceSavePath3 As String = DR_SAV.Item("OriginalSavePath3").Replace("%USERNAME%", uname).Trim & BkS & DR_SAV.Item("Folder3")
        Dim lnksav3 As String = cmdshell & GSLnker & QT & sourceSavePath3 & QT & spcr & QT & savepth3 & QT
        Try

            ' Each of the three slots is handled only when its switch is on and both its Folder
            ' and OriginalSavePath columns are neither blank nor "empty". The checkbox is set even
            ' if the path checks below skip the link.
            If DR_SAV.Item("SvFldrSwitch") = True Then
                FolderChk1.Checked = True
                FolderChk1.Text = sourceSavePath
                If (Not DR_SAV.Item("Folder") = Nothing _
                    AndAlso Not DR_SAV.Item("OriginalSavePath") = Nothing) _
                    AndAlso (Not DR_SAV.Item("Folder") = "empty" _
                    AndAlso Not DR_SAV.Item("OriginalSavePath") = "empty") Then

                    ' A bare "\" or a path with characters the platform reports invalid falls into
                    ' the empty branch, so nothing is moved, created or linked for this slot.
                    If sourceSavePath = "\" OrElse Not IsPlainPath(sourceSavePath) OrElse Not IsPlainPath(savepth) Then
                    Else

                        ' Afterwards the local folder exists only if it already held files,
                        ' because the helper deletes it again whenever it is empty.
                        PrepareSourceFolder(sourceSavePath)

                        If My.Computer.FileSystem.DirectoryExists(sourceSavePath) Then

                            ' If the server already has a copy, the local folder is moved aside to
                            ' "<path>_Bkp", overwriting older backup files. Otherwise the local
                            ' saves become the server copy. Either way the local path is freed for
                            ' the link.
                            If My.Computer.FileSystem.DirectoryExists(savepth) Then
                                My.Computer.FileSystem.MoveDirectory(sourceSavePath, sourceSavePath & "_Bkp", True)
                            Else

                                My.Computer.FileSystem.MoveDirectory(sourceSavePath, savepth)
                            End If


                        End If

                        ' Ensures the link target exists even when neither a local nor a server
                        ' copy existed before.
                        If My.Computer.FileSystem.DirectoryExists(savepth) = False Then
                            My.Computer.FileSystem.CreateDirectory(savepth)
                        End If

                        ' Runs hidden and without waiting, so both log lines are written before
                        ' the link command has finished.
                        Shell(lnksav, 0, False)
                        MonitorLog("[ CREATING " & GameTitlelbl.Text & " SAVEFOLDER1 LINK FOR : " & nameLbl.Text & " ]...")
                        MonitorLog("SaveFolder [" & DR_SAV.Item("Folder") & "] Link to " & nameLbl.Text & vbNewLine)

                    End If
                End If
            End If

            If DR_SAV.Item("SvFldrSwitch2") = True Then
                FolderChk2.Checked = True
                FolderChk2.Text = sourceSavePath2
                If (Not DR_SAV.Item("Folder2") = Nothing _
                    AndAlso Not DR_SAV.Item("OriginalSavePath2") = Nothing) _
                    AndAlso (Not DR_SAV.Item("Folder2") = "empty" _
                    AndAlso Not DR_SAV.Item("OriginalSavePath2") = "empty") Then

                    If sourceSavePath2 = "\" OrElse Not IsPlainPath(sourceSavePath2) OrElse Not IsPlainPath(savepth2) Then
                    Else

                        PrepareSourceFolder(sourceSavePath2)

                        If My.Computer.FileSystem.DirectoryExists(sourceSavePath2) Then

                            If My.Computer.FileSystem.DirectoryExists(savepth2) Then
                                My.Computer.FileSystem.MoveDirectory(sourceSavePath2, sourceSavePath2 & "_Bkp", True)
                            Else
                                My.Computer.FileSystem.MoveDirectory(sourceSavePath2, savepth2)

                            End If

                        End If

                        If My.Computer.FileSystem.DirectoryExists(savepth2) = False Then
                            My.Computer.FileSystem.CreateDirectory(savepth2)
                        End If

                        Shell(lnksav2, 0, False)
                        MonitorLog("[ CREATING " & GameTitlelbl.Text & " SAVEFOLDER2 LINK FOR : " & nameLbl.Text & " ]...")
                        MonitorLog("SaveFolder [" & DR_SAV.Item("Folder2") & "] Link to " & nameLbl.Text & vbNewLine)

                    End If
                End If
            End If

            If DR_SAV.Item("SvFldrSwitch3") = True Then
                FolderChk3.Checked = True
                FolderChk3.Text = sourceSavePath3
                If (Not DR_SAV.Item("Folder3") = Nothing _
                    AndAlso Not DR_SAV.Item("OriginalSavePath3") = Nothing) _
                    AndAlso (Not DR_SAV.Item("Folder3") = "empty" _
                    AndAlso Not DR_SAV.Item("OriginalSavePath3") = "empty") Then

                    If sourceSavePath3 = "\" OrElse Not IsPlainPath(sourceSavePath3) OrElse Not IsPlainPath(savepth3) Then
                    Else

                        PrepareSourceFolder(sourceSavePath3)

                        If My.Computer.FileSystem.DirectoryExists(sourceSavePath3) Then

                            If My.Computer.FileSystem.DirectoryExists(savepth3) Then
                                My.Computer.FileSystem.MoveDirectory(sourceSavePath3, sourceSavePath3 & "_Bkp", True)
                            Else
                                My.Computer.FileSystem.MoveDirectory(sourceSavePath3, savepth3)

                            End If

                        End If

                        If My.Computer.FileSystem.DirectoryExists(savepth3) = False Then
                            My.Computer.FileSystem.CreateDirectory(savepth3)
                        End If

                        Shell(lnksav3, 0, False)
                        MonitorLog("[ CREATING " & GameTitlelbl.Text & " SAVEFOLDER3 LINK FOR : " & nameLbl.Text & " ]...")
                        MonitorLog("SaveFolder [" & DR_SAV.Item("Folder3") & "] Link to " & nameLbl.Text & vbNewLine)

                    End If
                End If
            End If
            ' Server folder for file saves. It is created only when the active-save switch is on
            ' and the path is neither blank nor "empty".
            TheServerActSaveLocLbl.Text = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot & GSaccounts & nameLbl.Text & BkS & GamehID & BkS & "FileSaves"

            Dim ActiveSavePth As String = DR_SAV.Item("ActiveSavePath")
            If DR_SAV.Item("ActiveSaveFileSwitch") = True Then

                ActiveSavePathChk.Checked = True
                ActiveSavePathChk.Text = ActiveSavePth

                If (Not ActiveSavePth = Nothing AndAlso Not ActiveSavePth = "empty") Then
                    If My.Computer.FileSystem.DirectoryExists(TheServerActSaveLocLbl.Text) = False Then
                        My.Computer.FileSystem.CreateDirectory(TheServerActSaveLocLbl.Text)
                    End If
                    If ActiveSavePth = "\" Then
                    Else

                        If My.Computer.FileSystem.DirectoryExists(ActiveSavePth) Then
                        End If
                    End If
                End If
            End If

            TheServerRegSaveLocLbl.Text = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot & GSaccounts & nameLbl.Text & BkS & GamehID & BkS & "RegSaves"

            Dim NewRegSaveName As String = GameTitlelbl.Text & "_save.reg"
            ' Full path of the per-game registry save file "<title>_save.reg". InitializeSaveReg
            ' imports it and RegExport overwrites it.
            TheServerRegSaveLocLbl2.Text = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot & GSaccounts & nameLbl.Text & BkS & GamehID & BkS & "RegSaves" & BkS & NewRegSaveName
            Dim rsld As String = TheServerRegSaveLocLbl.Text & BkS & NewRegSaveName

            ' The registry key path is kept in ActiveRegSaveChk.Text, which later reg export,
            ' import and delete commands use as the key name.
            If DR_SAV.Item("ActiveRegSaveSwitch") = True Then

                Dim ActiveRegSavePth As String = DR_SAV.Item("ActiveRegSavePath")
                ActiveRegSaveChk.Checked = True
                ActiveRegSaveChk.Text = ActiveRegSavePth

                If (Not ActiveRegSavePth = Nothing AndAlso Not ActiveRegSavePth = "empty") Then
                    If My.Computer.FileSystem.DirectoryExists(TheServerRegSaveLocLbl.Text) = False Then
                        My.Computer.FileSystem.CreateDirectory(TheServerRegSaveLocLbl.Text)
                    End If
                End If
            End If
            GPUBoost = DR_SAV.Item("GPUBoost")
            ' CPUBoost is later used by CPUPrioBW as an index from 0 to 4 into its priority table,
            ' so the column must stay in that range.
            CPUBoost = DR_SAV.Item("CPUBoost")

            ' E.g. "D:\Games\X\\X.exe" becomes "D:\Games\X\X.exe". The registry value name below
            ' must match the executable path exactly.
            RunGamePathLbl.Text = RunGamePathLbl.Text.Replace("\\", "\").Trim

            ' Writes a per-executable GPU preference for Windows under HKCU, with the value name
            ' being the game's full path.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\Microsoft\DirectX\UserGpuPreferences", RunGamePathLbl.Text, "GpuPreference=" & GPUBoost & ";")
        Catch ex As Exception
            ' A failure is always logged, and any later slot, save folder and the GPU preference
            ' are skipped.
            MonitorLog("PrepareGameSaves: " & ex.Message)
            If ExMessage = True Then MsgBox("PrepareGameSaves: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Nothing counts as not plain. This check runs before any path is used in a move, a create or
    ''' a quoted shell command.
    ''' </summary>
    Private Shared Function IsPlainPath(ByVal p As String) As Boolean
        Return p IsNot Nothing AndAlso p.IndexOfAny(Path.GetInvalidPathChars()) < 0
    End Function

    ''' <summary>
    ''' Creating the folder also creates missing parents, which remain. Directory.Delete without
    ''' recursion succeeds only on an empty folder, so a folder holding saves survives and the error
    ''' is swallowed.
    ''' </summary>
    Private Shared Sub PrepareSourceFolder(ByVal p As String)
        Try
            Directory.CreateDirectory(p)
            If Directory.Exists(p) Then
                Directory.Delete(p)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Records the game's hash ID once in the combo box and mirrors the count into NoItemsLbl, then
    ''' stops or keeps the file linker and shows the start panel.
    ''' </summary>
    Sub RunGame()
        MonitorLog("Rungame1 FileLinker Active=" & isActive & ":" & nameLbl.Text)
        If Not GameHashIDsCmbx.Items.Contains(GameHashIDLbl.Text) Then
            GameHashIDsCmbx.Items.Add(GameHashIDLbl.Text)
            NoItemsLbl.Text = GameHashIDsCmbx.Items.Count
        End If
        Try
            ' Concatenates without a separator, so GameDirectoryLbl must end with one.
            ' exclusivestart relies on the same trailing separator.
            RunGamePathLbl.Text = GameDirectoryLbl.Text & GameAppLbl.Text
            StartPanel.GameTitleLbl.Text = GameTitlelbl.Text
            If ArgumentsLbl.Text = ("empty") Then
                ArgumentsLbl.Text = Nothing
            Else
                ShowStartPanel()
            End If

            ' With an active save path, monitoring is restarted. Otherwise any running
            ' ActiveFileLinker is told to close, and the UI thread blocks until it exits.
            If ActiveSavePathChk.Checked = True Then
                MonitorLog("Rungame2 FileLinker Active=" & isActive & ":" & nameLbl.Text)
                ReActivateMonitoring()

            ElseIf ActiveSavePathChk.Checked = False Then

                FirstActFileInstChk.Checked = False
                CheckIfActiveFileIsRunning()
                MonitorLog("Rungame3 FileLinker Active=" & isActive & ":" & nameLbl.Text)
                If FileLiknerisActive.Checked = True Then

                    Dim LogginGCloseProc As Process = Process.Start(RunActiveFileLinker, CloseLinker)
                    LogginGCloseProc.WaitForExit()

                End If
            End If

            If Not GameHashIDLbl.Text = Nothing Then
                If loginStatus.Text = "in" Then
                    StartPanel.LoginBtn.Text = "LOGOUT"
                Else
                    StartPanel.LoginBtn.Text = "LOGIN"
                End If
            End If
            StartPanel.RESIZEME()
            ShowStartPanel()
            StartPanel.shakeit()
            checkstartbtn()

        Catch ex As Exception
            ' Matched by exact message text. For this error only, the hash ID is dropped from the
            ' list and the cover and start panel steps still run. Any other error leaves the
            ' method early.
            If ex.Message = "The system cannot find the file specified" Then
                GameHashIDsCmbx.Items.Remove(GameHashIDLbl.Text)
            Else
                If ExMessage = True Then
                    MsgBox("case 06: " & ex.Message)
                End If
                Exit Sub
            End If
        End Try

        MonitorLog("Rungame last line: FileLinker Active=" & isActive & ":" & nameLbl.Text)

        ' The cover layout is reapplied only when covers are changeable, before the start panel
        ' decides main-window visibility.
        If ChangeableCover = True Then
            ChangeCover()

        End If
        StartPanel.ShowHideMain()
    End Sub

    ''' <summary>
    ''' Always restarts Timer2 at full opacity. With direct start checked, the panel hides only when
    ''' logged in. When logged out, or with an Indeterminate state, the visibility stays as it was.
    ''' </summary>
    Sub ShowStartPanel()

        StartPanel.Timer2.Start()
        StartPanel.Opacity = 1
        If DirectStartChk.CheckState = CheckState.Checked Then
            If Not loginStatus.Text = "out" Then
                If loginStatus.Text = "in" Then
                    StartPanel.Visible = False
                    StartpanelShown = False
                End If
            End If
        ElseIf DirectStartChk.CheckState = CheckState.Unchecked Then
            StartPanel.Visible = True
            StartpanelShown = True
        End If

    End Sub


    Private Sub Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Settings.Click
        SetConfig.Show()
        SettingsPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Without direct start, the user launches from the enabled Start button. With direct start,
    ''' exclusivestart runs when logged in and again when Start is disabled. CheckIfAlreadyRunning
    ''' skips a second launch while the game process exists.
    ''' </summary>
    Sub checkstartbtn()
        StartPanel.GameTitleLbl.Text = GameTitlelbl.Text
        If DirectStartChk.Checked = False Then
            StartPanel.Visible = True
            StartPanel.StartBtn.Enabled = True
            StartPanel.StartBtn.BackgroundImage = imgfile_MsUpStartBtn
        ElseIf DirectStartChk.Checked = True Then
            If loginStatus.Text = "in" Then
                exclusivestart()
            End If
            If StartPanel.StartBtn.Enabled = False Then
                exclusivestart()
                Exit Sub
            End If
            StartPanel.GameTitleLbl.Text = GameTitlelbl.Text
        End If

    End Sub

    ''' <summary>
    ''' Loads the SvGLocation row for the title shown on StartPanel. Read's result is unchecked, so
    ''' a missing title surfaces as the ignored "No data exists" error and no new save links are
    ''' made.
    ''' </summary>
    Sub thisgame()
        MonitorLog("thisgame FileLinker Active=" & isActive & ":" & nameLbl.Text)
        Try
            ConnectSaveGames_SAV()

            CMD_SAV = New OleDbCommand("select * from SvGLocation WHERE GameTitle=?", STRCON_SAV)
            CMD_SAV.Parameters.AddWithValue("@GameTitle", StartPanel.GameTitleLbl.Text)
            DR_SAV = CMD_SAV.ExecuteReader
            DR_SAV.Read()
            PrepareGameSaves()
            ' The Finally block closes the connection again, so it is closed on both paths.
            ConnectionClose_SAV()
        Catch ex As Exception
            If Not ex.Message = "No data exists for the row/column." Then
                If ExMessage = True Then MsgBox("case 09: " & ex.Message)
            End If
        Finally

            ConnectionClose_SAV()
        End Try
        ' Runs even when the lookup failed, so a game can still be started with the previous save
        ' settings cleared by PrepareGameSaves.
        MSGLinkFolders("Connecting Links...")
        checkstartbtn()
        exclusivestart()
    End Sub

    ''' <summary>
    ''' The shop-location and menu panels follow the status panel's visibility, so StatusPanel only
    ''' has to show StatusPn.
    ''' </summary>
    Private Sub StatusPn_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusPn.VisibleChanged
        If StatusPn.Visible = True Then
            ItemShopLocationPn.Visible = True
            MenuPn.Visible = True
        ElseIf StatusPn.Visible = False Then
            ItemShopLocationPn.Visible = False
            MenuPn.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Panel and label share one handler, so a click on either opens the shop.
    ''' </summary>
    Private Sub StorePn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StorePn.Click, ShopLbl.Click
        PointItemShop.Show()
    End Sub

    Private Sub BagPn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BagPn.Click, BagLbl.Click
        Bag.Show()
    End Sub

    Private Sub TopPn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TopPn.Click, TOPLbl.Click
        TopPlayers.Show()
    End Sub

    Private Sub DailySpinPn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DailySpinPn.Click, SPINLbl.Click
        DailySpin.Show()
    End Sub

    Private Sub GuidePan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GuidePan.Click, GuideLbl.Click
        UserGuide.Show()
    End Sub

    Private Sub GameMenuPn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GameMenuPn.Click, GameMenuLbl.Click
        ' Starts the game menu only if its file exists, so a missing file does nothing.
        If My.Computer.FileSystem.FileExists(RunGameMenu) Then Process.Start(RunGameMenu)
    End Sub

    Private Sub StatusPn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusPn.Click
        MyProfile.Show()
    End Sub

End Class
