' Drives the game editor in the GameList form. Choosing a row in SGList copies its 24 columns into
' the edit fields, the covers and the icon. The Add Game path lets the user pick a program, fills
' in the title and folder from it, and writes a new record. SGList_Click reads the column text "✔"
' as a ticked box and reads numeric columns as radio choices; the add path goes the other way and
' stores CheckState values as integers. Icons come through ReturnIcon, and showgameicon and
' pb_Click each set the two shared message fields before they call ReplaceIcon. NewGameBtn's
' caption is the mode flag between browsing and adding, and the save path runs checkingchkboxes,
' builds the row key, then normalises blanks and user folders before two inserts.
Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Data.OleDb


Partial Public Class GameList
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles KeyUp and KeyDown as well as Click, so moving the selection with the arrow keys also
    ''' refreshes the fields. The column order is fixed: 0 to GAMEID, 1 title, 2 program, 3
    ''' arguments, 4 directory, then three groups of switch, original path and folder at 5 to 13,
    ''' and the rest up to 23. Changing the list's column layout means changing every index here.
    ''' </summary>
    Private Sub SGList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SGList.Click, SGList.KeyUp, SGList.KeyDown

        ' The selection is empty when a click lands on blank space or a key event fires after the
        ' selection is cleared; reading SelectedItems(0) would then throw.
        If SGList.SelectedItems.Count = 0 Then Exit Sub

        GAMEID.Text = SGList.SelectedItems(0).Text
        GameTitleTx.Text = SGList.SelectedItems(0).SubItems(1).Text
        GameAppTx.Text = SGList.SelectedItems(0).SubItems(2).Text
        argumentTx.Text = SGList.SelectedItems(0).SubItems(3).Text
        GameDirectoryTx.Text = SGList.SelectedItems(0).SubItems(4).Text

        ' A column holds "✔" for a ticked switch; any other text, including blank, unticks it.
        If SGList.SelectedItems(0).SubItems(5).Text = "✔" Then
            SvFldrSwitch.Checked = True
        Else
            SvFldrSwitch.Checked = False
        End If

        OriginalSavePathTx.Text = SGList.SelectedItems(0).SubItems(6).Text
        SaveFolderTx.Text = SGList.SelectedItems(0).SubItems(7).Text

        If SGList.SelectedItems(0).SubItems(8).Text = "✔" Then
            SvFldrSwitch2.Checked = True
        Else
            SvFldrSwitch2.Checked = False
        End If

        OriginalSavePathTx2.Text = SGList.SelectedItems(0).SubItems(9).Text
        SaveFolderTx2.Text = SGList.SelectedItems(0).SubItems(10).Text

        If SGList.SelectedItems(0).SubItems(11).Text = "✔" Then
            SvFldrSwitch3.Checked = True
        Else
            SvFldrSwitch3.Checked = False
        End If

        OriginalSavePathTx3.Text = SGList.SelectedItems(0).SubItems(12).Text
        SaveFolderTx3.Text = SGList.SelectedItems(0).SubItems(13).Text

        If SGList.SelectedItems(0).SubItems(14).Text = "✔" Then
            ActiveSaveFileSwitch.Checked = True
        Else
            ActiveSaveFileSwitch.Checked = False
        End If

        ActiveSavePathTx.Text = SGList.SelectedItems(0).SubItems(15).Text

        If SGList.SelectedItems(0).SubItems(16).Text = "✔" Then
            RegSaveSwitch.Checked = True
        Else
            RegSaveSwitch.Checked = False
        End If

        RegSavePathTx.Text = SGList.SelectedItems(0).SubItems(17).Text
        GameCategoryCbx.Text = SGList.SelectedItems(0).SubItems(18).Text
        If SGList.SelectedItems(0).SubItems(19).Text = "✔" Then
            RunCMDFirstChk.Checked = True
        Else
            RunCMDFirstChk.Checked = False
        End If
        If SGList.SelectedItems(0).SubItems(20).Text = "✔" Then
            RunREGFirstChk.Checked = True
        Else
            RunREGFirstChk.Checked = False
        End If
        If SGList.SelectedItems(0).SubItems(21).Text = "✔" Then
            ShowOnGMChk.Checked = True
        Else
            ShowOnGMChk.Checked = False
        End If

        ' Columns 22 and 23 hold numbers. CDbl throws on non-numeric text, and a value outside 0
        ' to 2 for GPU or 0 to 4 for CPU leaves whichever radio button was already checked as it
        ' is.
        If CDbl(SGList.SelectedItems(0).SubItems(22).Text) = 0 Then
            GPUSet0.Checked = True
        ElseIf CDbl(SGList.SelectedItems(0).SubItems(22).Text) = 1 Then
            GPUSet1.Checked = True
        ElseIf CDbl(SGList.SelectedItems(0).SubItems(22).Text) = 2 Then
            GPUSet2.Checked = True
        End If
        If CDbl(SGList.SelectedItems(0).SubItems(23).Text) = 0 Then
            CPUSet0.Checked = True
        ElseIf CDbl(SGList.SelectedItems(0).SubItems(23).Text) = 1 Then
            CPUSet1.Checked = True
        ElseIf CDbl(SGList.SelectedItems(0).SubItems(23).Text) = 2 Then
            CPUSet2.Checked = True
        ElseIf CDbl(SGList.SelectedItems(0).SubItems(23).Text) = 3 Then
            CPUSet3.Checked = True
        ElseIf CDbl(SGList.SelectedItems(0).SubItems(23).Text) = 4 Then
            CPUSet4.Checked = True
        End If

        'GET GAME ICON
        showgameicon()

        ' Picking an existing row puts the form in view mode: editing starts off until EditChkBx
        ' is ticked, and the add button is hidden because it belongs to the add path.
        EditChkBx.Enabled = True
        EditChkBx.Checked = False
        UpdateBtn.Enabled = False
        AddtoListBtn.Visible = False
        disfieldboxes()
        DeleteBtn.Enabled = True

        ' The script fields are cleared before the lookups so that no path from the previous row
        ' remains.
        BatchFilePathTx.Clear()
        RegistryFilePathTx.Clear()

        ' The .cmd and .reg names from RunScriptPath are joined straight onto GameDirectoryTx,
        ' with no separator added.
        Dim BFPTx As String = RunScriptPath(GameAppTx.Text, ".cmd")
        Dim RFPTx As String = RunScriptPath(GameAppTx.Text, ".reg")

        If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & BFPTx) Then
            BatchFilePathTx.Text = GameDirectoryTx.Text & BFPTx
        Else
            ' A missing script shows "empty" and clears its run-first box, so a stored tick cannot
            ' stay on without a file to run.
            BatchFilePathTx.Text = "empty"
            RunCMDFirstChk.Checked = False
        End If


        If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & RFPTx) Then
            RegistryFilePathTx.Text = GameDirectoryTx.Text & RFPTx
        Else
            RegistryFilePathTx.Text = "empty"
            RunREGFirstChk.Checked = False
        End If

        ' PANEL LANDSCAPE
        Try
            ' Covers are looked up by title in the thumbnail folder under GSsrvSysPath, with _L
            ' for landscape and _P for portrait. For example, title "Foo" loads "Foo_L.jpg" and
            ' falls back to nopreviewL.jpg. If neither file exists, the panel keeps the image it
            ' already had.
            If My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_L.jpg") Then
                With PanelL
                    ' ImageFromFile reads the cover into memory, so the file is not locked while shown.
                    .BackgroundImage = ImageFromFile(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_L.jpg")
                    .BackgroundImageLayout = ImageLayout.Stretch
                End With

            ElseIf My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\nopreviewL.jpg") Then
                With PanelL
                    .BackgroundImage = ImageFromFile(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\nopreviewL.jpg")
                    .BackgroundImageLayout = ImageLayout.Stretch
                End With
            End If
        Catch ex As Exception
            ' Each cover has its own Try, so a failure loading the landscape image still lets the
            ' portrait image load.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try
        ' PANEL PORTRAIT
        Try
            If My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_P.jpg") Then
                With PanelP
                    .BackgroundImage = ImageFromFile(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_P.jpg")
                    .BackgroundImageLayout = ImageLayout.Stretch
                End With
            ElseIf My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\nopreviewP.jpg") Then
                With PanelP
                    .BackgroundImage = ImageFromFile(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\nopreviewP.jpg")
                    .BackgroundImageLayout = ImageLayout.Stretch
                End With
            Else
                ' This is the last step of the handler, so leaving here skips nothing else.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try


    End Sub

    ''' <summary>
    ''' Called after SGList_Click has filled GameDirectoryTx, GameTitleTx and GameAppTx, since every
    ''' path it tries is built from those fields. Any exception, not only a missing icon, ends in
    ''' the replace prompt.
    ''' </summary>
    Public Sub showgameicon()

        Try
            If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & GameTitleTx.Text & ".ico") Then
                ' Lookup order is the game's own <title>.ico, then the game program, then
                ' LannoVoLite. When ReturnIcon gives Nothing, ToBitmap throws and the Catch offers
                ' to pick an icon.
                pb.Image = ReturnIcon(GameDirectoryTx.Text & GameTitleTx.Text & ".ico", 0).ToBitmap
            ElseIf My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & GameAppTx.Text) Then
                pb.Image = ReturnIcon(GameDirectoryTx.Text & GameAppTx.Text, 0).ToBitmap
            Else
                pb.Image = ReturnIcon(LannoVoLite, 0).ToBitmap
            End If
        Catch ex As Exception
            ' ReplaceIcon reads these two message fields, which pb_Click also sets, so each caller
            ' must set them before the call.
            iconreplacemsg = "[" & GameTitleTx.Text & ".ico] is missing!" & vbCrLf & "Do you want to choose icon?"
            iconreplacemsg2 = "Missing Icon"
            ReplaceIcon()
        End Try

    End Sub
    ''' <summary>
    ''' Clicking the icon always asks, even when an icon is already shown, and then follows the same
    ''' replace flow.
    ''' </summary>
    Private Sub pb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb.Click
        iconreplacemsg = "Do you want to select an icon for it?"
        iconreplacemsg2 = "Change Icon"
        ReplaceIcon()
    End Sub
    ''' <summary>
    ''' Asks with the caller's message. On Yes it backs up the existing icons, lets the user pick a
    ''' new .ico and copies it into both the game folder and IconExtract.iconetloc. The empty Catch
    ''' ends the flow with no message if any step fails.
    ''' </summary>
    Public Sub ReplaceIcon()

        Try
            Dim msgboxreplaceicon As Integer = MessageBox.Show(iconreplacemsg, iconreplacemsg2, MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If msgboxreplaceicon = vbYes Then
                If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & GameTitleTx.Text & ".ico") Then
                    ' RenameFile fails when the target name already exists, so an older .icobkp is
                    ' deleted first; only one backup per title is kept.
                    If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & GameTitleTx.Text & ".icobkp") Then
                        My.Computer.FileSystem.DeleteFile(GameDirectoryTx.Text & GameTitleTx.Text & ".icobkp")
                    End If
                    ' RenameFile takes a bare new name, not a path, so the backup stays in the
                    ' same folder. Renaming also frees the .ico name, which the CopyFile calls
                    ' below need because they do not overwrite.
                    My.Computer.FileSystem.RenameFile(GameDirectoryTx.Text & GameTitleTx.Text & ".ico", GameTitleTx.Text & ".icobkp")
                End If
                ' if there is a file using the same icon of the same name already in the folder then backup it also
                If My.Computer.FileSystem.FileExists(IconExtract.iconetloc & GameTitleTx.Text & ".ico") Then
                    ' The same delete-then-rename backup is made in IconExtract.iconetloc, whose
                    ' path is joined to the title with no separator added.
                    If My.Computer.FileSystem.FileExists(IconExtract.iconetloc & GameTitleTx.Text & ".icobkp") Then
                        My.Computer.FileSystem.DeleteFile(IconExtract.iconetloc & GameTitleTx.Text & ".icobkp")
                    End If
                    My.Computer.FileSystem.RenameFile(IconExtract.iconetloc & GameTitleTx.Text & ".ico", GameTitleTx.Text & ".icobkp")
                End If

                ' The backups already exist when this dialog opens, so cancelling it leaves the
                ' old icon only under the .icobkp name.
                Dim replacementicon As New OpenFileDialog
                replacementicon.Filter = "Application (*.exe)|*.ico"
                replacementicon.InitialDirectory = GameDirectoryTx.Text

                If replacementicon.ShowDialog = Windows.Forms.DialogResult.OK Then
                    My.Computer.FileSystem.CopyFile(replacementicon.FileName, GameDirectoryTx.Text & GameTitleTx.Text & ".ico")
                    My.Computer.FileSystem.CopyFile(replacementicon.FileName, IconExtract.iconetloc & GameTitleTx.Text & ".ico")
                    ' The form's icon and CalteLor's icon are both read from the file just copied
                    ' into the game folder.
                    Me.Icon = Icon.ExtractAssociatedIcon(GameDirectoryTx.Text & GameTitleTx.Text & ".ico")
                    CalteLor.Icon = Icon.ExtractAssociatedIcon(GameDirectoryTx.Text & GameTitleTx.Text & ".ico")
                    pb.Image = ReturnIcon(GameDirectoryTx.Text & GameTitleTx.Text & ".ico", 0).ToBitmap
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Asks mod01.ExtractIcon for the icon at Index; the call fills the two locals with large and
    ''' small handles. The small flag decides which handle Icon.FromHandle wraps.
    ''' </summary>
    Private Function ReturnIcon(ByVal Path As String, ByVal Index As Integer, Optional ByVal small As Boolean = False) As Icon
        Dim nLargeVersion As Integer
        Dim nSmallVersion As Integer
        Call mod01.ExtractIcon(Path, Index, nLargeVersion, nSmallVersion, 1)
        ' A zero large handle means nothing was found at that index, so the call is retried with
        ' Nothing in place of the index. If the handle is still zero, the function returns
        ' Nothing.
        If (nLargeVersion = 0) Then
            Call mod01.ExtractIcon(Path, Nothing, nLargeVersion, nSmallVersion, 1)
        End If
        If (nLargeVersion <> 0) Then
            If Not small Then
                ReturnIcon = System.Drawing.Icon.FromHandle(New IntPtr(nLargeVersion))
            Else
                ReturnIcon = System.Drawing.Icon.FromHandle(New IntPtr(nSmallVersion))
            End If
        Else
            ReturnIcon = Nothing
        End If
    End Function

    ''' <summary>
    ''' Only repaints when the list is hidden; a visible list keeps its colour.
    ''' </summary>
    Public Sub GlistViewColor()

        If SGList.Visible = False Then
            SGList.BackColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' The button's caption is the mode flag: "ADD GAME" enters add mode and changes the caption to
    ''' "CANCEL", and "CANCEL" returns to the list. Any other caption does nothing.
    ''' </summary>
    Private Sub NewGameBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameBtn.Click


        ' This check runs before the caption is read, so while A is False and the list has 10 or
        ' more rows, both adding and cancelling stop here.
        If A = False AndAlso SGList.Items.Count >= 10 Then
            MsgBox("Max add game limit to 10, to remove add limitations you have to buy this software!")
            Exit Sub
        End If

        If NewGameBtn.Text = "CANCEL" Then
            EditChkBx.Enabled = False
            EditChkBx.Checked = False
            cleartxtboxes()
            addgamecolor()
            SGList.Visible = True
            disfieldboxes()
            cleartxtboxes()
            UpdateBtn.Enabled = False
            GameCategoryCbx.Enabled = False
            NewGameBtn.Text = "ADD GAME"
            AddtoListBtn.Enabled = False
            GameTargetBtn.Enabled = False
            GameExeLocBtn.Enabled = False
            SaveFolderPan1.Enabled = True
            RegSavePathTx.Enabled = False
            RegSaveSwitch.Enabled = False
            ShowOnGMChk.Enabled = False
            SkipHashChk.Enabled = False
            ClearCoverPortrait()
            ClearCoverLandscape()
            ' An empty list is refilled by LoadSaveGameList before it is shown again.
            If SGList.Items.Count = 0 Then
                LoadSaveGameList()
            End If

        ElseIf NewGameBtn.Text = "ADD GAME" Then
            ' Entering add mode hides the list and unlocks every field group, including the
            ' category, registry and hash-skip controls that view mode keeps disabled.
            NewGameBtn.Text = "CANCEL"
            NewGameBtn.BackColor = Color.LightCoral
            enabfieldboxes()
            SGList.Visible = False
            EditChkBx.Checked = False
            AddtoListBtn.Visible = True
            GameCategoryCbx.Enabled = True
            RegSavePathTx.Enabled = True
            RegSaveSwitch.Enabled = True
            ShowOnGMChk.Enabled = True
            SkipHashChk.Enabled = True
            RunBeforeGameStartsPan.Enabled = True

            GameEnhancementPan.Enabled = True

            ClearCoverPortrait()
            ClearCoverLandscape()

            ' Errors here are shown with an "Adding New Game" prefix; by then the caption, colour
            ' and panels above have already switched.
            Try
                cleartxtboxes()
                DeleteBtn.Enabled = False
                UpdateBtn.Enabled = False
                AddtoListBtn.Enabled = True
                EditChkBx.Enabled = False
                enablenewgamebuttons()


            Catch ex As Exception
                MsgBox("Adding New Game: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)

            End Try

        End If

    End Sub

    ''' <summary>
    ''' Fills in the program name, directory and title from a chosen file, then starts
    ''' BackgroundWorker1. For example, "C:\Games\Foo\foo.exe" gives GameAppTx "foo.exe",
    ''' GameDirectoryTx "C:\Games\Foo\" and GameTitleTx "Foo", the last folder name.
    ''' </summary>
    Private Sub GameTargetBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameTargetBtn.Click

        Dim icoParentPath As String = ""
        Try
            Dim GameTarget As New OpenFileDialog
            GameTarget.Filter = "Application (*.EXE;*.bat;*.cmd)|*.EXE;*.bat;*.cmd|All files (*.*)|*.*"
            GameTarget.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

            If GameTarget.ShowDialog = Windows.Forms.DialogResult.OK Then

                GameAppTx.Text = GameTarget.FileName
            End If

            icoParentPath = GameTarget.FileName.Replace("/", "\")

            ' A cancelled dialog leaves FileName blank and the fields untouched, so the method
            ' stops here.
            If GameTarget.FileName = "" Then Exit Sub


            ' finfo is not a local, so it keeps the chosen file's info after this method returns.
            finfo = My.Computer.FileSystem.GetFileInfo(GameTarget.FileName)


            GameAppTx.Text = finfo.Name
            GameDirectoryTx.Text = icoParentPath.Replace("\" & GameAppTx.Text, "").Trim

            ' "Split" will return an Array of Strings sliced where there were backslash
            ' you can use Count or Length property to dynamically get the last item
            Dim pathBreakdown As String() = GameDirectoryTx.Text.Split("\")
            Dim pathLastElement As String = pathBreakdown(pathBreakdown.Length - 1)
            GameTitleTx.Text = pathLastElement


            GameDirectoryTx.Text = GameDirectoryTx.Text + "\"

            ' Once the trailing backslash is added, a UNC path such as "\\server\share\game\"
            ' still contains "\\". Such picks clear the program and directory and stop before the
            ' background work starts.
            If GameDirectoryTx.Text.Contains("\\") Then
                MessageBox.Show("This is a network path!, please select local folder only!")
                GameAppTx.Text = Nothing
                GameDirectoryTx.Text = Nothing
                Exit Sub
            End If

            'threading
            BackgroundWorker1.RunWorkerAsync()

        Catch ex As Exception
            MsgBox("Choosing Target: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)


        End Try
    End Sub

    ''' <summary>
    ''' Fills blank argument, original-path and folder fields with "empty", so the stored row never
    ''' holds blanks in those seven columns. In VB, comparing a string to Nothing is also true for
    ''' "". The active-save and registry path fields are left as they are.
    ''' </summary>
    Public Sub emptingemptyfields()

        If OriginalSavePathTx.Text = Nothing Then
            OriginalSavePathTx.Text = "empty"
        End If
        If OriginalSavePathTx2.Text = Nothing Then
            OriginalSavePathTx2.Text = "empty"
        End If
        If OriginalSavePathTx3.Text = Nothing Then
            OriginalSavePathTx3.Text = "empty"
        End If

        If argumentTx.Text = Nothing Then
            argumentTx.Text = "empty"
        End If

        If SaveFolderTx.Text = Nothing Then
            SaveFolderTx.Text = "empty"
        End If
        If SaveFolderTx2.Text = Nothing Then
            SaveFolderTx2.Text = "empty"
        End If
        If SaveFolderTx3.Text = Nothing Then
            SaveFolderTx3.Text = "empty"
        End If

    End Sub

    ''' <summary>
    ''' Writes the edit fields as two new rows, then returns the form to list view. Nothing happens
    ''' when the title is blank, and everything after the title check runs only when the program
    ''' name is filled in.
    ''' </summary>
    Private Sub AddtoListBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddtoListBtn.Click

        If Not GameTitleTx.Text = "" Then
            Dim count As Integer = SGList.Items.Count
            'SAME TITLE CHECKING
            For i As Integer = 0 To count - 1 Step 1
                ' A title that matches column 1 of any row stops the add before anything is
                ' written.
                If GameTitleTx.Text = SGList.Items(i).SubItems(1).Text() Then
                    MsgBox("Already have the same game [" & GameTitleTx.Text & "] in the list" & ControlChars.NewLine _
                           & "if you still want to add this, I advise you to change the title to not match the previous one....")
                    Exit Sub
                End If
            Next
            'SAME EXE GAMEAPP CHECKING!
            If Not GameAppTx.Text = "" Then

                Dim count2 As Integer = SGList.Items.Count
                Dim i2 As Integer = 0
                Dim msgboxdupeentries As Integer
                Dim MD5GAMECHECK As String

                ' The loop stops at the first row with the same program name. No cleans up and
                ' leaves; Yes jumps i2 to count2. Because i2 only advances on rows that do not
                ' match, the Yes branch must end the loop itself, and later duplicates are never
                ' asked about.
                Do While i2 < count2
                    If GameAppTx.Text = SGList.Items(i2).SubItems(2).Text() Then
                        clicksound()
                        msgboxdupeentries = MessageBox.Show("You already have the same " & GameAppTx.Text & " in the dbase, " & ControlChars.NewLine _
                                                   & ControlChars.NewLine & "for " & GameTitleTx.Text & ControlChars.NewLine _
                                                   & ControlChars.NewLine & "do you still want to add it?", "Game Save Database", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                        If msgboxdupeentries = vbNo Then
                            CleanAndRefresh()

                            Exit Sub
                        ElseIf msgboxdupeentries = vbYes Then
                            i2 = count2
                        End If
                    Else
                        i2 += 1
                    End If
                Loop

                ' Runs before emptingemptyfields, while blank folder fields are still blank.
                checkingchkboxes()


                ' The row key is built from the raw fields before the user folder is rewritten.
                ' Example: "C:\Games\Foo\" & "foo.exe" & "Foo" is uppercased, hashed, then
                ' uppercased again.
                MD5GAMECHECK = UCase(MD5Hasher(UCase(GameDirectoryTx.Text & GameAppTx.Text & GameTitleTx.Text)))

                ' The icon is extracted before the field check below, so this still runs when the
                ' directory turns out blank.
                IconExtract.ExtractIcon2(GameDirectoryTx.Text, GameAppTx.Text)

                ' Title and program are already known to be filled in here, so only a blank
                ' directory reaches this error.
                If GameTitleTx.Text = Nothing Or GameAppTx.Text = Nothing Or GameDirectoryTx.Text = Nothing Then
                    MSGBoxError("Pls. Fill all important field boxes", "Game Save Database")
                Else
                    ' Unless SkipHashChk is ticked, any earlier row whose GameHash equals
                    ' FileHash.Text is deleted first, so adding the same file again replaces its
                    ' row instead of duplicating it. Only this first store gets the delete; the
                    ' second insert below has none.
                    If SkipHashChk.Checked = False Then
                        Call db.ConnectSaveGames_SAV()
                        db.CMD_SAV = New OleDbCommand("DELETE FROM SvGLocation WHERE GameHash=?", db.STRCON_SAV)
                        db.CMD_SAV.Parameters.AddWithValue("?", FileHash.Text)
                        db.CMD_SAV.ExecuteReader()
                        Call db.ConnectionClose_SAV()
                    End If

                    RegSavePathCorrection()
                    emptingemptyfields()

                    uname = uname.ToLower
                    OriginalSavePathTx.Text = OriginalSavePathTx.Text.Replace("c:\users\" & uname, "c:\users\%USERNAME%").Trim
                    OriginalSavePathTx2.Text = OriginalSavePathTx2.Text.Replace("c:\users\" & uname, "c:\users\%USERNAME%").Trim
                    OriginalSavePathTx3.Text = OriginalSavePathTx3.Text.Replace("c:\users\" & uname, "c:\users\%USERNAME%").Trim

                    ' ------------
                    If GPUSet0.Checked = True Then
                        ' If no GPU or CPU radio button is ticked, GPUBoost or CPUBoost keeps the
                        ' value it last held.
                        GPUBoost = 0
                    ElseIf GPUSet1.Checked = True Then
                        GPUBoost = 1
                    ElseIf GPUSet2.Checked = True Then
                        GPUBoost = 2
                    End If
                    If CPUSet0.Checked = True Then
                        CPUBoost = 0
                    ElseIf CPUSet1.Checked = True Then
                        CPUBoost = 1
                    ElseIf CPUSet2.Checked = True Then
                        CPUBoost = 2
                    ElseIf CPUSet3.Checked = True Then
                        CPUBoost = 3
                    ElseIf CPUSet4.Checked = True Then
                        CPUBoost = 4
                    End If

                    ' OleDb binds "?" placeholders by position, not by name, so the 25
                    ' AddWithValue calls below must stay in the same order as the 25 columns.
                    db.ConnectSaveGames_SAV()
                    db.CMD_SAV = New OleDbCommand("INSERT INTO SvGLocation (" & _
                                                "GameTitle, " & _
                                                "GameApp, " & _
                                                "Arguments, " & _
                                                "GameDirectory, " & _
                                                "SvFldrSwitch, " & _
                                                "OriginalSavePath, " & _
                                                "Folder, " & _
                                                "SvFldrSwitch2, " & _
                                                "OriginalSavePath2, " & _
                                                "Folder2, " & _
                                                "SvFldrSwitch3, " & _
                                                "OriginalSavePath3, " & _
                                                "Folder3, " & _
                                                "ActiveSaveFileSwitch, " & _
                                                "ActiveSavePath, " & _
                                                "ActiveRegSaveSwitch, " & _
                                                "ActiveRegSavePath, " & _
                                                "GameCategory, " & _
                                                "RunCMDfirst, " & _
                                                "RunREGfirst, " & _
                                                "GameHashID, " & _
                                                "GameHash, " & _
                                                "ShowOnGM, " & _
                                                "GPUBoost, " & _
                                                "CPUBoost) " & _
                                            "VALUES (" & _
                                                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                                "?, ?, ?, ?, ?)", db.STRCON_SAV)
                    With db.CMD_SAV.Parameters
                        .AddWithValue("?", GameTitleTx.Text)
                        .AddWithValue("?", GameAppTx.Text)
                        .AddWithValue("?", argumentTx.Text)
                        .AddWithValue("?", GameDirectoryTx.Text)
                        ' CheckState converts to 0 for unchecked, 1 for checked and 2 for
                        ' indeterminate, and that integer is what is stored.
                        .AddWithValue("?", CInt(SvFldrSwitch.CheckState))
                        .AddWithValue("?", OriginalSavePathTx.Text)
                        .AddWithValue("?", SaveFolderTx.Text)
                        .AddWithValue("?", CInt(SvFldrSwitch2.CheckState))
                        .AddWithValue("?", OriginalSavePathTx2.Text)
                        .AddWithValue("?", SaveFolderTx2.Text)
                        .AddWithValue("?", CInt(SvFldrSwitch3.CheckState))
                        .AddWithValue("?", OriginalSavePathTx3.Text)
                        .AddWithValue("?", SaveFolderTx3.Text)
                        .AddWithValue("?", CInt(ActiveSaveFileSwitch.CheckState))
                        .AddWithValue("?", ActiveSavePathTx.Text)
                        .AddWithValue("?", CInt(RegSaveSwitch.CheckState))
                        .AddWithValue("?", RegSavePathTx.Text)
                        .AddWithValue("?", GameCategoryCbx.Text)
                        .AddWithValue("?", CInt(RunCMDFirstChk.CheckState))
                        .AddWithValue("?", CInt(RunREGFirstChk.CheckState))
                        ' GameHashID gets the path-and-title key built above, while GameHash gets
                        ' FileHash.Text, the same value the delete above matched.
                        .AddWithValue("?", MD5GAMECHECK)
                        .AddWithValue("?", FileHash.Text)
                        .AddWithValue("?", CInt(ShowOnGMChk.CheckState))
                        .AddWithValue("?", GPUBoost)
                        .AddWithValue("?", CPUBoost)
                    End With
                    db.CMD_SAV.ExecuteReader()
                    Call db.ConnectionClose_SAV()

                    ' The second insert writes the same row through the _SAVDB members with 23
                    ' columns, leaving out GPUBoost and CPUBoost. Parameter order matters here in
                    ' the same way.
                    Call db.ConnectSAVDBeGames_SAVDB()
                    db.CMD_SAVDB = New OleDbCommand("INSERT INTO SvGLocation (" & _
                                                    "GameTitle, " & _
                                                    "GameApp, " & _
                                                    "Arguments, " & _
                                                    "GameDirectory, " & _
                                                    "SvFldrSwitch, " & _
                                                    "OriginalSavePath, " & _
                                                    "Folder, " & _
                                                    "SvFldrSwitch2, " & _
                                                    "OriginalSavePath2, " & _
                                                    "Folder2, " & _
                                                    "SvFldrSwitch3, " & _
                                                    "OriginalSavePath3, " & _
                                                    "Folder3, " & _
                                                    "ActiveSaveFileSwitch, " & _
                                                    "ActiveSavePath, " & _
                                                    "ActiveRegSaveSwitch, " & _
                                                    "ActiveRegSavePath, " & _
                                                    "GameCategory, " & _
                                                    "RunCMDfirst, " & _
                                                    "RunREGfirst, " & _
                                                    "GameHashID, " & _
                                                    "GameHash, " & _
                                                    "ShowOnGM) " & _
                                                "VALUES (" & _
                                                    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                                    "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " & _
                                                    "?, ?, ?)", db.STRCON_SAVDB)
                    With db.CMD_SAVDB.Parameters
                        .AddWithValue("?", GameTitleTx.Text)
                        .AddWithValue("?", GameAppTx.Text)
                        .AddWithValue("?", argumentTx.Text)
                        .AddWithValue("?", GameDirectoryTx.Text)
                        .AddWithValue("?", CInt(SvFldrSwitch.CheckState))
                        .AddWithValue("?", OriginalSavePathTx.Text)
                        .AddWithValue("?", SaveFolderTx.Text)
                        .AddWithValue("?", CInt(SvFldrSwitch2.CheckState))
                        .AddWithValue("?", OriginalSavePathTx2.Text)
                        .AddWithValue("?", SaveFolderTx2.Text)
                        .AddWithValue("?", CInt(SvFldrSwitch3.CheckState))
                        .AddWithValue("?", OriginalSavePathTx3.Text)
                        .AddWithValue("?", SaveFolderTx3.Text)
                        .AddWithValue("?", CInt(ActiveSaveFileSwitch.CheckState))
                        .AddWithValue("?", ActiveSavePathTx.Text)
                        .AddWithValue("?", CInt(RegSaveSwitch.CheckState))
                        .AddWithValue("?", RegSavePathTx.Text)
                        .AddWithValue("?", GameCategoryCbx.Text)
                        .AddWithValue("?", CInt(RunCMDFirstChk.CheckState))
                        .AddWithValue("?", CInt(RunREGFirstChk.CheckState))
                        .AddWithValue("?", MD5GAMECHECK)
                        .AddWithValue("?", FileHash.Text)
                        .AddWithValue("?", CInt(ShowOnGMChk.CheckState))
                    End With
                    db.CMD_SAVDB.ExecuteReader()
                    Call db.ConnectionClose_SAVDB()

                    ' The list is reloaded only after both inserts have run.
                    LoadSaveGameList()

                    ' Resetting SkipHashChk means the next add deletes by hash again unless the
                    ' user ticks it anew.
                    SkipHashChk.Checked = False
                End If


                ' These reset steps sit outside the field check, so they run after the
                ' blank-directory error as well as after a save, and the entered fields are
                ' cleared either way.
                addgamecolor()
                SGList.Visible = True
                disfieldboxes()
                cleartxtboxes()
                disablenewgamebuttons()
                ClearCoverPortrait()
                ClearCoverLandscape()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Unticks each save-folder switch whose folder field is blank or "empty", so a switch is never
    ''' stored on without a folder. Both forms are tested because the add path calls this before
    ''' blanks become "empty", while a row loaded from the list may already show "empty".
    ''' </summary>
    Public Sub checkingchkboxes()
        If SvFldrSwitch.Checked = True Then
            If SaveFolderTx.Text = Nothing Then
                SvFldrSwitch.Checked = False
            End If

        End If
        If SvFldrSwitch2.Checked = True Then
            If SaveFolderTx2.Text = Nothing Then
                SvFldrSwitch2.Checked = False
            End If

        End If
        If SvFldrSwitch3.Checked = True Then
            If SaveFolderTx3.Text = Nothing Then
                SvFldrSwitch3.Checked = False
            End If
        End If


        If SvFldrSwitch.Checked = True Then
            If SaveFolderTx.Text = "empty" Then
                SvFldrSwitch.Checked = False
            End If
        End If
        If SvFldrSwitch2.Checked = True Then
            If SaveFolderTx2.Text = "empty" Then
                SvFldrSwitch2.Checked = False
            End If
        End If
        If SvFldrSwitch3.Checked = True Then
            If SaveFolderTx3.Text = "empty" Then
                SvFldrSwitch3.Checked = False
            End If
        End If


    End Sub


End Class
