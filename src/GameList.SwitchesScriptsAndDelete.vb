' Drives the edit side of the game-list form: entering and leaving edit mode, attaching pre-launch
' batch and registry scripts, creating desktop launch shortcuts, deleting saved entries and
' choosing save or link folders. The Edit check box and the "ADD LINK FOLDER" button each switch
' their group of controls between a locked view mode and an editable mode. Several buttons use
' their own caption, "<-Browse" or "<-Clear", as the mode that their click handler acts on. Folder
' pickers reuse OpenFileDialog1 with a placeholder file name, so a folder can be picked with a
' file dialog. Chosen paths are stored with the current user name swapped for the %USERNAME%
' token.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.IO
Imports CalteLor.mod01


Partial Public Class GameList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlocks the core game fields for editing; disfieldboxes re-locks them when edit mode ends.
    ''' </summary>
    Sub enabfieldboxes()
        GameTitleTx.Enabled = True
        GameAppTx.Enabled = True
        argumentTx.Enabled = True
        GameDirectoryTx.Enabled = True
        GameCategoryCbx.Enabled = True
        FolderTypePn.Enabled = True
        FileTypePn.Enabled = True
        RunBeforeGameStartsPan.Enabled = True
        GameEnhancementPan.Enabled = True
    End Sub

    Private Sub EditChkBx_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles EditChkBx.CheckedChanged
        ' Both branches start with the list hidden and Delete disabled; only leaving edit mode
        ' shows the list again, so Delete stays off until a new selection enables it.
        SGList.Visible = False
        DeleteBtn.Enabled = False
        If EditChkBx.Checked = True Then
            ' In edit mode the new-game button acts as a cancel button, and Update replaces Add to
            ' List as the commit action.
            NewGameBtn.Text = "CANCEL"
            NewGameBtn.BackColor = Color.LightCoral
            enablenewgamebuttons()
            enabfieldboxes()
            UpdateBtn.Enabled = True
            UpdateBtn.ForeColor = Color.Red
            UpdateBtn.Visible = True
            AddtoListBtn.Visible = False
            AddtoListBtn.Enabled = False
            ' Only save-folder slots that already hold a folder get their switch and panel
            ' unlocked.
            checkboxes()
            SaveFolderPan1.Enabled = True
            RegSaveSwitch.Enabled = True
            RegSavePathTx.Enabled = True
            ShowOnGMChk.Enabled = True
            SkipHashChk.Enabled = True
        End If
        If EditChkBx.Checked = False Then
            NewGameBtn.Text = "ADD GAME"
            addgamecolor()
            disablenewgamebuttons()
            disfieldboxes()
            UpdateBtn.Enabled = False
            UpdateBtn.ForeColor = Color.AliceBlue
            AddtoListBtn.Visible = True
            GameCategoryCbx.Enabled = False
            SaveFolderPan1.Enabled = False
            SGList.Visible = True
            RegSaveSwitch.Enabled = False
            RegSavePathTx.Enabled = False
            ShowOnGMChk.Enabled = False
            SkipHashChk.Enabled = False
        End If
    End Sub

    Sub checkboxes()
        ' In VB a string compared with Nothing matches an empty string, so a blank box is treated
        ' the same as the "empty" sentinel.
        If Not (SaveFolderTx.Text = "empty" Or SaveFolderTx.Text = Nothing) Then
            SvFldrSwitch.Enabled = True
            SaveFolderPan1.Enabled = True
        End If
        If Not (SaveFolderTx2.Text = "empty" Or SaveFolderTx2.Text = Nothing) Then
            SvFldrSwitch2.Enabled = True
            SaveFolderPan2.Enabled = True
        End If
        If Not (SaveFolderTx3.Text = "empty" Or SaveFolderTx3.Text = Nothing) Then
            SvFldrSwitch3.Enabled = True
            SaveFolderPan3.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The button caption is the mode: "&lt;-Browse" while the switch is checked, "&lt;-Clear"
    ''' while it is unchecked, and the unchecked branch also re-enables the button.
    ''' </summary>
    Private Sub SvFldrSwitch_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SvFldrSwitch.CheckedChanged
        If SvFldrSwitch.Checked Then
            SaveFolderPan1.Enabled = True
            SaveFolderLocBtn.Text = "<-Browse"
        Else
            SaveFolderLocBtn.Text = "<-Clear"
            SaveFolderLocBtn.Enabled = True
        End If
    End Sub

    Private Sub SvFldrSwitch2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SvFldrSwitch2.CheckedChanged
        If SvFldrSwitch2.Checked Then
            SaveFolderPan2.Enabled = True
            SaveFolderLocBtn2.Text = "<-Browse"
        Else
            SaveFolderLocBtn2.Text = "<-Clear"
            SaveFolderLocBtn2.Enabled = True
        End If
    End Sub

    Private Sub SvFldrSwitch3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles SvFldrSwitch3.CheckedChanged
        If SvFldrSwitch3.Checked Then
            SaveFolderPan3.Enabled = True
            SaveFolderLocBtn3.Text = "<-Browse"
        Else
            SaveFolderLocBtn3.Text = "<-Clear"
            SaveFolderLocBtn3.Enabled = True
        End If
    End Sub

    Private Sub BrowseREGbtn_Click(sender As Object, e As System.EventArgs) Handles BrowseREGbtn.Click
        If A = False Then
            ReActMsg()
            Exit Sub
        End If
        Try
            ' The caption chooses the action: Browse attaches a new script, and Clear moves the
            ' current one aside.
            If BrowseREGbtn.Text = "<-Browse" Then
                browseforREG()
                Exit Sub
            End If
            If BrowseREGbtn.Text = "<-Clear" Then
                Dim fConv As String = RegistryFilePathTx.Text
                ' The backup name swaps the "_Run.reg" suffix for "_bkp.reg"; an older backup is
                ' deleted first, so only the latest cleared script is kept.
                Dim tConv As String = RegistryFilePathTx.Text.Replace("_Run.reg", "_bkp.reg")
                If My.Computer.FileSystem.FileExists(tConv) Then
                    My.Computer.FileSystem.DeleteFile(tConv)
                End If
                My.Computer.FileSystem.MoveFile(fConv, tConv, True)
                ' The "empty" sentinel marks the slot as unused, matching the checks elsewhere on
                ' this form.
                RegistryFilePathTx.Text = "empty"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BrowseCMDbtn_Click(sender As System.Object, e As System.EventArgs) Handles BrowseCMDbtn.Click
        If A = False Then
            ReActMsg()
            Exit Sub
        End If
        Try
            If BrowseCMDbtn.Text = "<-Browse" Then
                browseforCMD()
                Exit Sub
            End If
            If BrowseCMDbtn.Text = "<-Clear" Then
                Dim fConv As String = BatchFilePathTx.Text
                Dim tConv As String = BatchFilePathTx.Text.Replace("_Run.cmd", "_bkp.cmd")
                If My.Computer.FileSystem.FileExists(tConv) Then
                    My.Computer.FileSystem.DeleteFile(tConv)
                End If
                My.Computer.FileSystem.MoveFile(fConv, tConv, True)
                BatchFilePathTx.Text = "empty"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RunCMDBtn_Click(sender As System.Object, e As System.EventArgs) Handles RunCMDBtn.Click
        Try
            If My.Computer.FileSystem.FileExists(BatchFilePathTx.Text) Then
                Dim foldername = BatchFilePathTx.Text
                ' The process is started through the shell, so the .cmd or .bat file runs with its
                ' default handler, and the form blocks until it exits.
                Diagnostics.Process.Start(foldername).WaitForExit()
            Else
                MsgBox("nothing to run...")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub RunREGBtn_Click(sender As System.Object, e As System.EventArgs) Handles RunREGBtn.Click
        Try
            If My.Computer.FileSystem.FileExists(RegistryFilePathTx.Text) Then
                Dim fConv As String = RegistryFilePathTx.Text
                ' reg.exe imports the file with the path wrapped in QT on both sides, and /reg:64
                ' writes to the 64-bit registry view; the hidden window and WaitForExit mean
                ' "Done" appears only after the import ends.
                Dim regStart As New ProcessStartInfo("reg.exe", "import " & QT & fConv & QT & " /reg:64")
                regStart.WindowStyle = ProcessWindowStyle.Hidden
                Diagnostics.Process.Start(regStart).WaitForExit()
                MsgBox("Done...")
            Else
                MsgBox("nothing to run...")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies a user-chosen .cmd or .bat file into the game directory under the name RunScriptPath
    ''' gives, then records that copy as the game's batch script.
    ''' </summary>
    Sub browseforCMD()
        Try
            If My.Computer.FileSystem.DirectoryExists(GameDirectoryTx.Text) Then
                Dim folder2 As String = ""
                Dim folder3 As String = ""
                Dim newfilename As String = RunScriptPath(GameAppTx.Text, ".cmd")
                ' The name is appended straight to GameDirectoryTx, so the directory text must end
                ' with a separator, as it does where GameDirectoryTx & GameAppTx is used as a file
                ' path.
                folder3 = GameDirectoryTx.Text & newfilename
                OpenFileDialog1.InitialDirectory = GameDirectoryTx.Text
                OpenFileDialog1.ValidateNames = False
                OpenFileDialog1.CheckFileExists = False
                OpenFileDialog1.CheckPathExists = True
                ' The "*.cmd" pattern stays in FileName if the dialog is cancelled; GetFullPath
                ' then throws the "Illegal characters in path." error that the catch swallows, so
                ' cancelling ends quietly.
                OpenFileDialog1.FileName = "*.cmd"
                OpenFileDialog1.Filter = "cmd files (*.cmd)|*.cmd|bat files (*.bat)|*.bat"
                OpenFileDialog1.ShowDialog()
                folder2 = System.IO.Path.GetFullPath(OpenFileDialog1.FileName)
                ' An existing script is overwritten only after a Yes; a No leaves both the file
                ' and BatchFilePathTx unchanged.
                If My.Computer.FileSystem.FileExists(folder3) Then
                    Dim resp As Integer
                    resp = MessageBox.Show("Batch file already exist! " & vbNewLine & vbNewLine & "you want to replace existing [" & folder3 & "]", "File Replace", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                    If resp = DialogResult.No Then
                        Exit Sub
                    ElseIf resp = DialogResult.Yes Then
                        My.Computer.FileSystem.CopyFile(folder2, folder3, True)
                        If My.Computer.FileSystem.FileExists(folder3) Then
                            MsgBox("Batch File copied successfully!")
                        End If
                    End If
                Else
                    My.Computer.FileSystem.CopyFile(folder2, folder3, True)
                End If
                ' The path field is updated only when the copy is actually on disk.
                If My.Computer.FileSystem.FileExists(folder3) Then
                    BatchFilePathTx.Text = folder3
                End If
                folder2 = ""
            Else
                MsgBox("Path does no exits!, Choose Game firsts!")
            End If
        Catch ex As Exception
            If ex.Message <> "Illegal characters in path." Then
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors browseforCMD for .reg files, filling RegistryFilePathTx instead.
    ''' </summary>
    Sub browseforREG()
        Try
            If My.Computer.FileSystem.DirectoryExists(GameDirectoryTx.Text) Then
                Dim folder2 As String = ""
                Dim folder3 As String = ""
                Dim newfilename As String = RunScriptPath(GameAppTx.Text, ".reg")
                folder3 = GameDirectoryTx.Text & newfilename
                OpenFileDialog1.InitialDirectory = GameDirectoryTx.Text
                OpenFileDialog1.ValidateNames = False
                OpenFileDialog1.CheckFileExists = False
                OpenFileDialog1.CheckPathExists = True
                OpenFileDialog1.FileName = "*.reg"
                OpenFileDialog1.Filter = "reg files (*.reg)|*.reg"
                OpenFileDialog1.ShowDialog()
                folder2 = System.IO.Path.GetFullPath(OpenFileDialog1.FileName)
                If My.Computer.FileSystem.FileExists(folder3) Then
                    Dim resp As Integer
                    resp = MessageBox.Show("Registry file already exist! " & vbNewLine & vbNewLine & "you want to replace existing [" & folder3 & "]", "File Replace", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                    If resp = DialogResult.No Then
                        Exit Sub
                    ElseIf resp = DialogResult.Yes Then
                        My.Computer.FileSystem.CopyFile(folder2, folder3, True)
                        If My.Computer.FileSystem.FileExists(folder3) Then
                            MsgBox("Registry File copied successfully!")
                        End If
                    End If
                Else
                    My.Computer.FileSystem.CopyFile(folder2, folder3, True)
                End If
                If My.Computer.FileSystem.FileExists(folder3) Then
                    RegistryFilePathTx.Text = folder3
                End If
                folder2 = ""
            Else
                MsgBox("Path does no exits!, Choose Game firsts!")
            End If
        Catch ex As Exception
            If ex.Message <> "Illegal characters in path." Then
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Sub addgamecolor()
        NewGameBtn.Text = "ADD GAME"
        NewGameBtn.BackColor = Color.Navy
    End Sub

    ''' <summary>
    ''' Doubles every apostrophe, as SQL string literals require, and trims each field; calling it
    ''' twice on the same text doubles the apostrophes again.
    ''' </summary>
    Sub removeapostrophe()
        GameTitleTx.Text = GameTitleTx.Text.Replace("'", "''").Trim
        GameAppTx.Text = GameAppTx.Text.Replace("'", "''").Trim
        argumentTx.Text = argumentTx.Text.Replace("'", "''").Trim
        GameDirectoryTx.Text = GameDirectoryTx.Text.Replace("'", "''").Trim
        SaveFolderTx.Text = SaveFolderTx.Text.Replace("'", "''").Trim
        SaveFolderTx2.Text = SaveFolderTx2.Text.Replace("'", "''").Trim
        SaveFolderTx3.Text = SaveFolderTx3.Text.Replace("'", "''").Trim
        OriginalSavePathTx.Text = OriginalSavePathTx.Text.Replace("'", "''").Trim
        OriginalSavePathTx2.Text = OriginalSavePathTx2.Text.Replace("'", "''").Trim
        OriginalSavePathTx3.Text = OriginalSavePathTx3.Text.Replace("'", "''").Trim
    End Sub

    ''' <summary>
    ''' Creates a shortcut in GetComDesktop under a subfolder named after the game category; it
    ''' launches this application with a hash that identifies the game.
    ''' </summary>
    Private Sub IconCreate_Click(sender As System.Object, e As System.EventArgs) Handles IconCreate.Click
        If GameAppTx.Text = Nothing Then
            MsgBox("Please select a game...")
            Exit Sub
        End If
        If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & GameAppTx.Text) Then
            Dim gcat As String = GameCategoryCbx.Text + "\"
            ' The hash input is directory + executable + title, upper-cased. For example, "C:\G\",
            ' "g.exe" and "Foo" hash the string "C:\G\G.EXEFOO", and the digest is upper-cased
            ' again, so the argument does not depend on letter case.
            Dim hashresult As String = UCase(MD5Hasher(UCase(GameDirectoryTx.Text & GameAppTx.Text & GameTitleTx.Text)))
            Try
                Dim oShell As IWshRuntimeLibrary.WshShell = New IWshRuntimeLibrary.WshShell
                Dim makeshortcut As Integer = 1
                Dim shortcut As IWshRuntimeLibrary.IWshShortcut = oShell.CreateShortcut(GetComDesktop & "\" & gcat & GameTitleTx.Text & ".lnk")
                ' The category folder is created before Save, because the shortcut file is written
                ' only at shortcut.Save().
                If Not My.Computer.FileSystem.DirectoryExists((GetComDesktop & "\") & gcat) Then
                    My.Computer.FileSystem.CreateDirectory((GetComDesktop & "\") & gcat)
                End If
                If makeshortcut Then
                    shortcut.TargetPath = System.IO.Path.Combine(System.Windows.Forms.Application.StartupPath, Application.ExecutablePath)
                    ' A leading "-" is placed before the hash in the shortcut arguments.
                    shortcut.Arguments = "-" & hashresult
                    shortcut.WorkingDirectory = Application.StartupPath
                    shortcut.Description = "GSLite, your auto-savegame launcher by: Alex Sample"
                    ' A "<title>.ico" file in the game directory is used as the icon if one
                    ' exists; otherwise the icon is taken from the game executable.
                    If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & GameTitleTx.Text & ".ico") Then
                        shortcut.IconLocation = GameDirectoryTx.Text & GameTitleTx.Text & ".ico"
                    Else
                        shortcut.IconLocation = GameDirectoryTx.Text & GameAppTx.Text
                    End If
                    shortcut.Save()
                Else
                    shortcut.TargetPath = GameDirectoryTx.Text & GameAppTx.Text
                    shortcut.WorkingDirectory = GameDirectoryTx.Text
                    shortcut.Description = "GSLite, your auto-savegame launcher by: Alex Sample"
                    If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & GameTitleTx.Text & ".ico") Then
                        shortcut.IconLocation = GameDirectoryTx.Text & GameTitleTx.Text & ".ico"
                    End If
                    shortcut.Save()
                End If
            Catch ex As Exception
                MsgBox("Message: B08 " + ex.Message)
            End Try
        Else
            MessageBox.Show("The source Game is not avalable!.... " & vbNewLine & "pls. check the Game Application's path", "Game Directory Settings")
        End If

    End Sub

    Private Sub BrowseServerFolderToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles BrowseServerFolderToolStripMenuItem.Click
        createDbaseFolder()
    End Sub

    Private Sub RefreshBtn_Click(sender As System.Object, e As System.EventArgs) Handles RefreshBtn.Click
        CleanAndRefresh()
    End Sub

    ''' <summary>
    ''' Clears the fields, reloads the list and returns the form to view mode.
    ''' </summary>
    Sub CleanAndRefresh()
        cleartxtboxes()
        LoadSaveGameList()
        ' Setting Checked to False raises CheckedChanged only if the box was checked, which runs
        ' the leave-edit-mode branch; the box is then disabled until a list item is chosen again.
        EditChkBx.Checked = False
        EditChkBx.Enabled = False
        SGList.Visible = True
        addgamecolor()
        AddtoListBtn.Enabled = False
    End Sub

    ''' <summary>
    ''' Deletes the selected game's row from SvGLocation by its IDNUMBER and removes it from SGList,
    ''' but only after a Yes in the confirmation.
    ''' </summary>
    Private Sub DeleteBtn_Click(sender As System.Object, e As System.EventArgs) Handles DeleteBtn.Click
        Try
            If MessageBox.Show("Are you sure you want to delete" & vbNewLine & vbNewLine & GameTitleTx.Text & "?", "SaveGame Settings", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                db.ConnectSaveGames_SAV()
                db.CMD_SAV = New OleDbCommand("DELETE FROM SvGLocation WHERE IDNUMBER=?", db.STRCON_SAV)
                ' CLng throws on a blank or non-numeric GAMEID, which jumps to the catch; the
                ' Finally block closes the connection on every path.
                db.CMD_SAV.Parameters.AddWithValue("@IDNUMBER", CLng(GAMEID.Text))
                db.CMD_SAV.ExecuteReader()
                db.ConnectionClose_SAV()
                ' Only the first selected list item is removed, matching the single row deleted.
                SGList.Items.Remove(SGList.SelectedItems.Item(0))
            End If
        Catch ex As Exception
            DeleteBtn.Enabled = False
        Finally
            db.ConnectionClose_SAV()
        End Try
        DeleteBtn.Enabled = False
        cleartxtboxes()
    End Sub

    Private Sub AccountSettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)
        Accounts.Show()
    End Sub

    Private Sub BrowseActiveSaveFolderBtn_Click(sender As System.Object, e As System.EventArgs) Handles BrowseActiveSaveFolderBtn.Click
        If BrowseActiveSaveFolderBtn.Text = "<-Browse" Then
            If My.Computer.FileSystem.DirectoryExists(ActiveSavePathTx.Text) Then
                ' Opening a directory path through Process.Start shows it in the shell's file
                ' browser; a missing folder does nothing.
                Diagnostics.Process.Start(ActiveSavePathTx.Text)
            End If
            Exit Sub
        End If
        If BrowseActiveSaveFolderBtn.Text = "<-Clear" Then
            ActiveSavePathTx.Text = "empty"
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Picks the game's active save folder, stores it in %USERNAME% form and refuses a folder that
    ''' matches one of the three backup save folders.
    ''' </summary>
    Private Sub ActiveSaveBtn_Click(sender As System.Object, e As System.EventArgs) Handles ActiveSaveBtn.Click
        If A = False Then
            ReActMsg()
            Exit Sub
        End If
        Dim thisfield As String = ActiveSavePathTx.Text
        ' The token is expanded so the stored path can be checked on this machine; if it exists,
        ' the dialog opens there, otherwise initialdir keeps its earlier value.
        thisfield = thisfield.Replace("%USERNAME%", uname).Trim
        If My.Computer.FileSystem.DirectoryExists(thisfield) Then
            initialdir = thisfield

        Else
            ActiveSavePathTx.Text = ActiveSavePathTx.Text.Replace("%USERNAME%", uname).Trim
            If My.Computer.FileSystem.DirectoryExists(ActiveSavePathTx.Text) Then
                initialdir = ActiveSavePathTx.Text
            End If
        End If
        Dim folder2 As String = ""
        OpenFileDialog1.InitialDirectory = initialdir
        OpenFileDialog1.ValidateNames = False
        OpenFileDialog1.CheckFileExists = False
        OpenFileDialog1.CheckPathExists = True
        ' The dialog cannot pick folders, so a dummy file name is used: the user opens the target
        ' folder and accepts, and the dummy name is stripped off. For example,
        ' "D:\Saves\Slot\Select Active Folder" becomes "D:\Saves\Slot".
        OpenFileDialog1.FileName = "Select Active Folder"
        OpenFileDialog1.ShowDialog()
        folder2 = System.IO.Path.GetFullPath(OpenFileDialog1.FileName).Replace("/", "\")
        folder2 = folder2.Replace("\Select Active Folder", "").Trim
        ' A UNC path such as "\\host\share\x" contains "\\" and is rejected, so only local folders
        ' are stored.
        If folder2.Contains("\\") = True Then
            MessageBox.Show("This is a network path!, please select local folder only!")
            Exit Sub
        End If
        Dim resp As Integer
        resp = MessageBox.Show("Are you sure that this is the Active Saved Folder? " & vbNewLine & vbNewLine & "[" & folder2 & "]", "Game Directory settings", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        ' A No clears the field and returns before the user name is collapsed back to the token.
        If resp = DialogResult.No Then
            ActiveSavePathTx.Text = "empty"
            Exit Sub
        ElseIf resp = DialogResult.Yes Then
            Try
                ActiveSavePathTx.Text = folder2
                ActiveSaveFileSwitch.Checked = True
            Catch ex As Exception
            End Try
        End If
        ' The user name is turned back into %USERNAME% before the duplicate checks, so the
        ' comparisons run in token form.
        ActiveSavePathTx.Text = ActiveSavePathTx.Text.Replace(uname, "%USERNAME%").Trim
        If OriginalSavePathTx.Text <> Nothing Or OriginalSavePathTx.Text <> "empty" Then
            ' A folder equal to OriginalSavePathTx & BkS & SaveFolderTx is already one of the
            ' game's save folders, so the pick is discarded.
            If ActiveSavePathTx.Text = OriginalSavePathTx.Text & BkS & SaveFolderTx.Text Then
                ActiveSavePathTx.Text = "empty"
                MsgBox("Sorry, this folder is already used!...")
                Exit Sub
            End If
        End If
        If OriginalSavePathTx2.Text <> Nothing Or OriginalSavePathTx2.Text <> "empty" Then
            If ActiveSavePathTx.Text = OriginalSavePathTx2.Text & BkS & SaveFolderTx2.Text Then
                ActiveSavePathTx.Text = "empty"
                MsgBox("Sorry, this folder is already used!...")
                Exit Sub
            End If
        End If
        If OriginalSavePathTx3.Text <> Nothing Or OriginalSavePathTx3.Text <> "empty" Then
            If ActiveSavePathTx.Text = OriginalSavePathTx3.Text & BkS & SaveFolderTx3.Text Then
                ActiveSavePathTx.Text = "empty"
                MsgBox("Sorry, this folder is already used!...")
                Exit Sub
            End If
        End If
    End Sub

    Private Sub RefreshGenListBtn_Click(sender As System.Object, e As System.EventArgs) Handles RefreshGenListBtn.Click
        ResetAddGenLinkBtn()
        disablegentxboxes()
        LoadGeneralSaveGameList()
    End Sub

    Private Sub AddGenLinkBtn_Click(sender As System.Object, e As System.EventArgs) Handles AddGenLinkBtn.Click
        If A = False Then
            ReActMsg()
            Exit Sub
        End If
        ' The button caption is the toggle: "ADD LINK FOLDER" opens an empty editable form with
        ' the list hidden, and "CANCEL" restores the locked view.
        If AddGenLinkBtn.Text = "ADD LINK FOLDER" Then
            AddGenLinkBtn.Text = "CANCEL"
            AddGenLinkBtn.BackColor = Color.LightCoral
            enablegentxboxes()
            GenList.Visible = False
            AddToGenListBtn.Enabled = True
            LinkFolderBtn.Enabled = True
        Else
            ResetAddGenLinkBtn()
            disablegentxboxes()
            GenList.Visible = True
        End If

    End Sub

    Sub ResetAddGenLinkBtn()
        AddGenLinkBtn.Text = "ADD LINK FOLDER"
        AddGenLinkBtn.BackColor = Color.Navy
    End Sub

    ''' <summary>
    ''' Unlocked fields start blank, while disablegentxboxes fills the locked ones with the "empty"
    ''' sentinel; the ID is blank in both cases.
    ''' </summary>
    Sub enablegentxboxes()
        GenLinkFolderPan.Enabled = True
        LinkNameTx.Text = Nothing
        LinkFolderTx.Text = Nothing
        LocationPathTx.Text = Nothing
        GenLinkIDTx.Text = Nothing
    End Sub

    Sub disablegentxboxes()
        GenLinkFolderPan.Enabled = False
        LinkNameTx.Text = "empty"
        LinkFolderTx.Text = "empty"
        LocationPathTx.Text = "empty"
        GenLinkIDTx.Text = Nothing
    End Sub

    ''' <summary>
    ''' Picks a general link folder and splits it into its last segment (LinkFolderTx) and its
    ''' parent (LocationPathTx).
    ''' </summary>
    Private Sub LinkFolderBtn_Click(sender As System.Object, e As System.EventArgs) Handles LinkFolderBtn.Click
        Dim thisfield As String = LocationPathTx.Text + "\" + LinkFolderTx.Text
        thisfield = thisfield.Replace("%USERNAME%", uname).Trim
        If My.Computer.FileSystem.DirectoryExists(thisfield) Then
            initialdir = thisfield
        Else
            ' If the stored folder is not found, only the location has its token expanded, and
            ' initialdir keeps its earlier value.
            LocationPathTx.Text = LocationPathTx.Text.Replace("%USERNAME%", uname).Trim
        End If
        Dim folder2 As String = ""
        Dim folder3 As String = ""
        OpenFileDialog1.InitialDirectory = initialdir
        OpenFileDialog1.ValidateNames = False
        OpenFileDialog1.CheckFileExists = False
        OpenFileDialog1.CheckPathExists = True
        OpenFileDialog1.FileName = "Select Folder"
        OpenFileDialog1.ShowDialog()
        folder2 = System.IO.Path.GetFullPath(OpenFileDialog1.FileName).Replace("/", "\")
        folder2 = folder2.Replace("\Select Folder", "").Trim
        If folder2.Contains("\\") = True Then
            MessageBox.Show("This is a network path!, please select local folder only!")
            Exit Sub
        End If
        Dim resp As Integer
        resp = MessageBox.Show("Are you sure that this is the Link Folder? " & vbNewLine & vbNewLine & "[" & folder2 & "]", "General Links settings", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If resp = DialogResult.No Then
            LinkFolderTx.Text = "empty"
            LocationPathTx.Text = "empty"
            Exit Sub
        ElseIf resp = DialogResult.Yes Then
            Try
                Dim BN() As String
                ' For example, "C:\Games\Saves\Game1" gives LinkFolderTx "Game1" and
                ' LocationPathTx "C:\Games\Saves".
                BN = folder2.Split("\")
                Dim newfilename As String
                newfilename = BN(BN.Length - 1)
                LinkFolderTx.Text = newfilename
                folder3 = folder2.Replace("\" + newfilename, "").Trim
                LocationPathTx.Text = folder3
            Catch ex As Exception
            End Try
        End If
        ' The parent path is stored with the current user name replaced by %USERNAME%, the same
        ' form used for the active save path.
        LocationPathTx.Text = LocationPathTx.Text.Replace(uname, "%USERNAME%").Trim
    End Sub

End Class
