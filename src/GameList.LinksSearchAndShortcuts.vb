' Manages the general folder-link list, the saved-game search, desktop shortcut creation, and
' several small settings and panel toggles on the main form. General links live in the
' GLinkLocation table and go through the _GEN connection helpers: each add or delete opens the
' connection, runs one command, closes it and reloads the list. SearchGames rebuilds SGList from
' SvGLocation rows and writes the subitems in a fixed order. CreateShortcut reads that order back
' by index: title at 1, app at 2, directory at 4 and category at 18. The create-all command sends
' each listed game through CreateShortcut one row at a time, and the CreateAllShortcut flag keeps
' each row's message boxes quiet.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Runtime.InteropServices

Partial Public Class GameList
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the folder path as LocationPathTx, then "\", then LinkFolderTx, and puts uname in
    ''' place of %USERNAME%. It then opens the folder in the shell, or offers to create it first if
    ''' it is missing. For example, "C:\Games" and "Saves" give "C:\Games\Saves".
    ''' </summary>
    Private Sub BrowseGenLinkFolderBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseGenLinkFolderBtn.Click
        Dim getatd As String

        getatd = LocationPathTx.Text + "\" + LinkFolderTx.Text
        getatd = getatd.Replace("%USERNAME%", uname)
        getatd = getatd.Trim

        ' Trim runs after joining, so when both boxes are blank the path is only the separator and
        ' the click does nothing.
        If getatd = "\" Then

        Else
            ' Process.Start with a directory path opens that folder in the shell's file browser.
            If My.Computer.FileSystem.DirectoryExists(getatd) Then
                System.Diagnostics.Process.Start(getatd)
            Else
                Dim magsind As Integer

                magsind =
            MessageBox.Show("Save Folder doesn't exist" & vbCrLf & _
                 "Do you want to create directory?", "Browse Save Folder", _
                 MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
                ' DialogResult.Yes and vbYes have the same value, so the integer result of
                ' MessageBox.Show can be compared with vbYes directly.
                If magsind = vbYes Then
                    My.Computer.FileSystem.CreateDirectory(getatd)
                    System.Diagnostics.Process.Start(getatd)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Checks the three boxes, escapes their quotes, inserts one GLinkLocation row, then reloads
    ''' the list and puts the edit controls back in their idle state.
    ''' </summary>
    Private Sub AddToGenListBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToGenListBtn.Click
        If A = False Then ' true if it is the same
            ReActMsg()
            Exit Sub
        End If
        ' In VB an empty String equals Nothing, so this check catches blank boxes as well as unset
        ' ones.
        If LinkNameTx.Text = Nothing Or
            LinkFolderTx.Text = Nothing Or
            LocationPathTx.Text = Nothing Then

            MSGBoxError("Pls. Fill all important field boxes", "Game Save Database")
            Exit Sub
        End If

        ' "empty" is the text GenList_Click writes when a click finds no selected row, so it is
        ' rejected the same way as a blank field.
        If LinkNameTx.Text = "empty" Or
            LinkFolderTx.Text = "empty" Or
            LocationPathTx.Text = "empty" Then

            MSGBoxError("Pls. Fill all important field boxes", "Game Save Database")
            Exit Sub
        End If

        ' Must run before the INSERT text is built, because the values are joined in as quoted
        ' literals. It rewrites the boxes themselves, so a second call would double the quotes
        ' again: "It's" becomes "It''s", then "It''''s".
        removgeneapostrophe()

        Call ConnectGeneral_GEN()
        CMD_GEN = New OleDbCommand("INSERT INTO GLinkLocation " & _
                                "(LocationPath, LinkFolder, LinkName) " & _
                                "VALUES" & " ('" & LocationPathTx.Text & "'" & "," & _
                                "'" & LinkFolderTx.Text & "'" & "," & _
                                "'" & LinkNameTx.Text & "'" & ")", STRCON_GEN)
        ' Only the INSERT's effect matters here; the returned reader is not read.
        CMD_GEN.ExecuteReader()
        ConnectionClose_GEN()
        ' The list is reloaded from the table after the connection closes, so it shows the row as
        ' stored.
        LoadGeneralSaveGameList()
        ResetAddGenLinkBtn()
        disablegentxboxes()
        GenList.Visible = True

    End Sub

    ''' <summary>
    ''' Doubles each apostrophe and trims each of the three link boxes in place. The boxes then hold
    ''' SQL-ready text, not what the user typed.
    ''' </summary>
    Public Sub removgeneapostrophe()
        LinkNameTx.Text = LinkNameTx.Text.Replace("'", "''").Trim
        LinkFolderTx.Text = LinkFolderTx.Text.Replace("'", "''").Trim
        LocationPathTx.Text = LocationPathTx.Text.Replace("'", "''").Trim
    End Sub


    ''' <summary>
    ''' Asks for confirmation, deletes the GLinkLocation row whose IDNUMBER is in GenLinkIDTx
    ''' (filled by GenList_Click), then removes the selected list item.
    ''' </summary>
    Private Sub GenDelBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenDelBtn.Click
        Try
            If _
                MessageBox.Show("Are you sure you want to delete this?", _
                "SaveGame Settings", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

                Call ConnectGeneral_GEN()
                CMD_GEN = New OleDbCommand("DELETE " & _
                                        "FROM GLinkLocation " & _
                                        "WHERE IDNUMBER=?", _
                                        STRCON_GEN)
                ' OleDb binds parameters by position, so the name here is only a label and the
                ' value fills the single ? in the command text.
                CMD_GEN.Parameters.AddWithValue("@IDNUMBER", GenLinkIDTx.Text)
                CMD_GEN.ExecuteReader()
                ConnectionClose_GEN()
                ' With no selected item this index throws, and the empty Catch ends the delete
                ' without any message.
                GenList.Items.Remove(GenList.SelectedItems(0))
            End If
        Catch EX As Exception

        Finally
            ' The Finally closes the connection even if the delete or the removal throws; on
            ' success this is the second close.
            Call ConnectionClose_GEN()
        End Try
        ' These steps run after every outcome, including No and errors, so the next delete needs a
        ' new selection.
        GenDelBtn.Enabled = False
        ResetAddGenLinkBtn()
        disablegentxboxes()
        LoadGeneralSaveGameList()
    End Sub

    ''' <summary>
    ''' Copies the clicked row into the edit boxes: ID from the item text, then name, folder and
    ''' location from subitems 1, 2 and 3. It switches the panel to delete mode by enabling Delete
    ''' and disabling Add.
    ''' </summary>
    Private Sub GenList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenList.Click
        Try
            GenLinkIDTx.Text = GenList.SelectedItems(0).Text
            LinkNameTx.Text = GenList.SelectedItems(0).SubItems(1).Text
            LinkFolderTx.Text = GenList.SelectedItems(0).SubItems(2).Text
            LocationPathTx.Text = GenList.SelectedItems(0).SubItems(3).Text

            GenLinkFolderPan.Enabled = True
            GenDelBtn.Enabled = True
            AddToGenListBtn.Enabled = False
            LinkFolderBtn.Enabled = False
        Catch ex As Exception
            ' A click that leaves no row selected throws on SelectedItems(0). The boxes then get
            ' the "empty" placeholder, which AddToGenListBtn_Click refuses.
            GenLinkIDTx.Text = "empty"
            LinkNameTx.Text = "empty"
            LinkFolderTx.Text = "empty"
            LocationPathTx.Text = "empty"
            GenDelBtn.Enabled = False
        End Try
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        SetConfig.Show()
    End Sub

    ''' <summary>
    ''' Re-runs the search on every keystroke; SearchGames clears and refills SGList each time.
    ''' </summary>
    Private Sub SearchBoxTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBoxTx.TextChanged
        SearchGames()
    End Sub

    Private Sub SearchGameCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchGameCategory.SelectedIndexChanged
        SearchGames()
    End Sub

    ''' <summary>
    ''' Copies every entry of GameCategoryCbx into the category filter and then appends "All", which
    ''' SearchGames treats as no category filter. The filter is not cleared first, so a second call
    ''' adds the entries again.
    ''' </summary>
    Sub fillcatsearch()
        Dim gtc As Integer

        gtc = GameCategoryCbx.Items.Count
        For i = 0 To gtc - 1
            SearchGameCategory.Items.Add(GameCategoryCbx.Items(i))
        Next i
        SearchGameCategory.Items.Add("All")
    End Sub

    ''' <summary>
    ''' Builds one SELECT from three controls. SearchCatCbx picks the searched column,
    ''' SearchGameCategory adds an optional category condition, and SearchBoxTx gives the substring.
    ''' For example, "Game Title", "Racing" and "car" give WHERE GameCategory=? AND GameTitle LIKE
    ''' '%car%' ORDER BY IDNUMBER ASC, with ? bound to "Racing".
    ''' </summary>
    Public Sub SearchGames()
        Dim filterstr As String
        Dim SCategory As String
        Try
            SGList.Items.Clear()
            filterstr = ""
            If SearchCatCbx.Text = "Game Title" Then filterstr = "GameTitle"
            If SearchCatCbx.Text = "Game App" Then filterstr = "GameApp"
            Call ConnectSaveGames_SAV()
            SCategory = "GameCategory" & "=" & "?" & " AND "
            If SearchGameCategory.Text = "" Or SearchGameCategory.Text = "All" Then SCategory = ""
            ' The search text has its quotes doubled, is trimmed and is wrapped in % wildcards, so
            ' it matches anywhere in the column. Empty text matches every row whose column is not
            ' null.
            CMD_SAV = New OleDbCommand("SELECT * FROM SvGLocation WHERE " & SCategory & filterstr & " LIKE " & "'%" & SearchBoxTx.Text.Replace("'", "''").Trim & "%'" & " ORDER BY IDNUMBER ASC", STRCON_SAV)
            If SCategory <> "" Then CMD_SAV.Parameters.AddWithValue("@GameCategory", SearchGameCategory.Text)
            DR_SAV = CMD_SAV.ExecuteReader
            Do While DR_SAV.Read = True
                ' The subitems must keep this order. Boolean columns appear as "✔" or "x", and
                ' CreateShortcut reads columns 1, 2, 4 and 18 by position.
                Dim ACOMList As ListViewItem = SGList.Items.Add(DR_SAV("IDNUMBER"))
                ACOMList.SubItems.Add(DR_SAV("GameTitle"))
                ACOMList.SubItems.Add(DR_SAV("GameApp"))
                ACOMList.SubItems.Add(DR_SAV("Arguments"))
                ACOMList.SubItems.Add(DR_SAV("GameDirectory"))
                If DR_SAV("SvFldrSwitch") = True Then
                    ACOMList.SubItems.Add("✔")
                Else
                    ACOMList.SubItems.Add("x")
                End If
                ACOMList.SubItems.Add(DR_SAV("OriginalSavePath"))
                ACOMList.SubItems.Add(DR_SAV("Folder"))
                If DR_SAV("SvFldrSwitch2") = True Then
                    ACOMList.SubItems.Add("✔")
                Else
                    ACOMList.SubItems.Add("x")
                End If
                ACOMList.SubItems.Add(DR_SAV("OriginalSavePath2"))
                ACOMList.SubItems.Add(DR_SAV("Folder2"))
                If DR_SAV("SvFldrSwitch3") = True Then
                    ACOMList.SubItems.Add("✔")
                Else
                    ACOMList.SubItems.Add("x")
                End If
                ACOMList.SubItems.Add(DR_SAV("OriginalSavePath3"))
                ACOMList.SubItems.Add(DR_SAV("Folder3"))
                If DR_SAV("ActiveSaveFileSwitch") = True Then
                    ACOMList.SubItems.Add("✔")
                Else
                    ACOMList.SubItems.Add("x")
                End If
                ' A null ActiveSavePath or ActiveRegSavePath becomes an empty subitem, so
                ' GameCategory stays at SubItems(18).
                If IsDBNull(DR_SAV("ActiveSavePath")) Then
                    ACOMList.SubItems.Add("")
                Else
                    ACOMList.SubItems.Add(DR_SAV("ActiveSavePath"))
                End If
                If DR_SAV("ActiveRegSaveSwitch") = True Then
                    ACOMList.SubItems.Add("✔")
                Else
                    ACOMList.SubItems.Add("x")
                End If
                If IsDBNull(DR_SAV("ActiveRegSavePath")) Then
                    ACOMList.SubItems.Add("")
                Else
                    ACOMList.SubItems.Add(DR_SAV("ActiveRegSavePath"))
                End If
                ACOMList.SubItems.Add(DR_SAV("GameCategory"))
                If DR_SAV("RunCMDfirst") = True Then
                    ACOMList.SubItems.Add("✔")
                Else
                    ACOMList.SubItems.Add("x")
                End If
                If DR_SAV("RunREGfirst") = True Then
                    ACOMList.SubItems.Add("✔")
                Else
                    ACOMList.SubItems.Add("x")
                End If
                If DR_SAV("ShowOnGM") = True Then
                    ACOMList.SubItems.Add("✔")
                Else
                    ACOMList.SubItems.Add("x")
                End If
                ' Only GPUBoost values 0 to 2 add a subitem. Any other value adds none, so the
                ' CPUBoost text would land one column earlier.
                If DR_SAV("GPUBoost") = 0 Then
                    ACOMList.SubItems.Add(0)
                ElseIf DR_SAV("GPUBoost") = 1 Then
                    ACOMList.SubItems.Add(1)
                ElseIf DR_SAV("GPUBoost") = 2 Then
                    ACOMList.SubItems.Add(2)
                End If
                ' CPUBoost adds a subitem only for values 0 to 4; any other value leaves the row
                ' one column short.
                If DR_SAV("CPUBoost") = 0 Then
                    ACOMList.SubItems.Add(0)
                ElseIf DR_SAV("CPUBoost") = 1 Then
                    ACOMList.SubItems.Add(1)
                ElseIf DR_SAV("CPUBoost") = 2 Then
                    ACOMList.SubItems.Add(2)
                ElseIf DR_SAV("CPUBoost") = 3 Then
                    ACOMList.SubItems.Add(3)
                ElseIf DR_SAV("CPUBoost") = 4 Then
                    ACOMList.SubItems.Add(4)
                End If
            Loop
            Call ConnectionClose_SAV()
        Catch ex As Exception
            ' Any failure shows code B06. Rows added before the failure stay in SGList, because
            ' the list is cleared only at the start.
            MsgBox("Message: B06 " & ex.Message)
        Finally
            Call ConnectionClose_SAV()
        End Try
    End Sub

    ''' <summary>
    ''' Turns on CreateAllShortcut so CreateShortcut shows no message boxes, then loads the list. It
    ''' repeatedly selects the first row, makes that row's shortcut and removes the row, once for
    ''' each row counted before the loop.
    ''' </summary>
    Private Sub CreateAllShortcutToDesktopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateAllShortcutToDesktopToolStripMenuItem.Click
        If A = False Then ' true if it is the same
            ReActMsg()
            Exit Sub
        End If

        Dim counter As Integer
        CreateAllShortcut = True
        LoadSaveGameList()
        ' The count is taken once before the loop because rows are removed during it;
        ' SGList.Items.Count would shrink as the loop runs.
        counter = SGList.Items.Count
        Dim i As Integer = 0

        Do While i < counter

            Try

                ' The row processed last time has already been removed, so row 0 is always the
                ' next unprocessed game.
                SGList.Items(0).Selected = True
                CreateShortcut()

            Catch ex As Exception

            End Try
            ' A row whose shortcut failed is also removed and counted, so the loop moves on.
            SGList.Items(0).Remove()
            i = i + 1
        Loop
        ' Reloads the list to bring back the rows the loop removed.
        LoadSaveGameList()
        cleartxtboxes()
        clicksound()
        MsgBox("done..." & vbCrLf & vbCrLf & _
               "Please check folder categories on desktop...")
    End Sub

#Region "Create shortcut to the Desktop "
    ''' <summary>
    ''' Copies title, app, directory and category from the selected SGList row into the edit boxes,
    ''' so the visible form changes too. If the game executable exists, it writes Title.lnk into a
    ''' folder named after the category under GetComDesktop. The shortcut launches this program with
    ''' a per-game hash argument.
    ''' </summary>
    Sub CreateShortcut()
        GameTitleTx.Text = SGList.SelectedItems(0).SubItems(1).Text
        GameAppTx.Text = SGList.SelectedItems(0).SubItems(2).Text
        GameDirectoryTx.Text = SGList.SelectedItems(0).SubItems(4).Text
        GameCategoryCbx.Text = SGList.SelectedItems(0).SubItems(18).Text
        Dim folderCat As String
        Dim myhashid As String
        folderCat = GameCategoryCbx.Text & "\"
        ' Directory and app are joined with no separator, so the stored directory must end with
        ' "\": "C:\Games\X\" plus "x.exe".
        If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text & GameAppTx.Text) = True Then
            ' The text is uppercased before hashing, so paths that differ only in letter case give
            ' the same ID. The same directory, app and title always produce the same argument.
            myhashid = UCase(MD5Hasher(UCase(GameDirectoryTx.Text & GameAppTx.Text & GameTitleTx.Text)))
            Try
                Dim oWS As New IWshRuntimeLibrary.WshShell
                Dim RunFromGM As Integer = 1  ' 1=run from GSL with argument

                ' The WSH shortcut object exists only in memory until Save, so the category folder
                ' can still be created after this line.
                Dim oLink As IWshRuntimeLibrary.IWshShortcut = _
                oWS.CreateShortcut(GetComDesktop & _
                "\" & folderCat & _
                                   GameTitleTx.Text & ".lnk")

                ' Creates the category folder if it is missing so Save has a place to write the
                ' .lnk file.
                If My.Computer.FileSystem.DirectoryExists(GetComDesktop & "\" & folderCat) = False Then
                    My.Computer.FileSystem.CreateDirectory(GetComDesktop & "\" & folderCat)
                End If


                If RunFromGM <> 0 Then

                    ' Application.ExecutablePath is a full path, so Path.Combine returns it
                    ' unchanged and the shortcut targets this program's own executable.
                    oLink.TargetPath = System.IO.Path.Combine(Application.StartupPath, Application.ExecutablePath)
                    ' The game is passed as "-" followed by the uppercased hash, not as a path, so
                    ' this program must look the game up from that ID when started.
                    oLink.Arguments = "-" & myhashid
                    oLink.WorkingDirectory = Application.StartupPath
                    oLink.Description = "GSLite, your auto-savegame launcher by: Mark Brilatia"
                    ' Uses a .ico file named after the title in the game directory if it exists,
                    ' for example "C:\Games\X\My Game.ico". Otherwise it takes the icon from the
                    ' game's executable.
                    If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text + GameTitleTx.Text & ".ico") Then
                        oLink.IconLocation = GameDirectoryTx.Text + GameTitleTx.Text & ".ico"
                    Else
                        oLink.IconLocation = GameDirectoryTx.Text + GameAppTx.Text
                    End If

                    oLink.Save()

                Else ' RunFromGM = 0

                    oLink.TargetPath = GameDirectoryTx.Text + GameAppTx.Text
                    oLink.WorkingDirectory = GameDirectoryTx.Text
                    oLink.Description = "GSLite, your auto-savegame launcher by: Mark Brilatia"
                    If My.Computer.FileSystem.FileExists(GameDirectoryTx.Text + GameTitleTx.Text & ".ico") Then
                        oLink.IconLocation = GameDirectoryTx.Text + GameTitleTx.Text & ".ico"
                        oLink.Save()
                    Else
                        oLink.Save()
                    End If
                End If

            Catch ex As Exception
                ' While CreateAllShortcut is True a failure is silent, so one bad row does not
                ' stop the batch with a dialog.
                If CreateAllShortcut = False Then
                    MsgBox("Message: B08 " & ex.Message)
                End If
            End Try
        Else
            If CreateAllShortcut = False Then
                MessageBox.Show("The source Game is not avalable!.... " & vbCrLf & _
                                "pls. check the Game Application's path", _
                                 "Game Directory Settings")
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' When A is False, the box is forced back to unchecked. That change fires this handler again,
    ''' which repeats the same check. Otherwise the Browse button's label follows the box: checked
    ''' shows "&lt;-Browse", unchecked shows "&lt;-Clear".
    ''' </summary>
    Private Sub ActiveSaveFileSwitch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiveSaveFileSwitch.CheckedChanged
        If A = False Then ' true if it is the same
            ReActMsg()
            ActiveSaveFileSwitch.Checked = False
            Exit Sub
        End If
        If ActiveSaveFileSwitch.Checked Then
            BrowseActiveSaveFolderBtn.Text = "<-Browse"
        ElseIf ActiveSaveFileSwitch.Checked = False Then
            BrowseActiveSaveFolderBtn.Text = "<-Clear"
        End If
    End Sub

    ''' <summary>
    ''' Same label toggle for the batch-file button. Here the box keeps its new state when A is
    ''' False.
    ''' </summary>
    Private Sub RunCMDFirstChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunCMDFirstChk.CheckedChanged
        If A = False Then ' true if it is the same
            ReActMsg()
            Exit Sub
        End If
        If RunCMDFirstChk.Checked Then
            BrowseCMDbtn.Text = "<-Browse"
        ElseIf RunCMDFirstChk.Checked = False Then
            BrowseCMDbtn.Text = "<-Clear"
        End If
    End Sub

    Private Sub RunREGFirstChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunREGFirstChk.CheckedChanged
        If A = False Then ' true if it is the same
            ReActMsg()
            RunREGFirstChk.Checked = False
            Exit Sub
        End If
        If RunREGFirstChk.Checked Then
            BrowseREGbtn.Text = "<-Browse"
        ElseIf RunREGFirstChk.Checked = False Then
            BrowseREGbtn.Text = "<-Clear"
        End If
    End Sub

    ''' <summary>
    ''' When the path box holds the "empty" placeholder, the button goes back to offering Browse,
    ''' whatever the checkbox state.
    ''' </summary>
    Private Sub BatchFilePathTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BatchFilePathTx.TextChanged
        If BatchFilePathTx.Text = "empty" Then
            BrowseCMDbtn.Text = "<-Browse"
        End If
    End Sub

    Private Sub RegistryFilePathTx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistryFilePathTx.TextChanged
        If RegistryFilePathTx.Text = "empty" Then
            BrowseREGbtn.Text = "<-Browse"
        End If
    End Sub

    ''' <summary>
    ''' Moves focus to the search box and turns the keystroke into a backspace, character 8. This
    ''' way typing does not change the selected search column.
    ''' </summary>
    Private Sub SearchCatCbx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SearchCatCbx.KeyPress
        SearchBoxTx.Focus()
        SearchCatCbx.Text = SearchCatCbx.Text
        e.KeyChar = Convert.ToChar(8)
    End Sub

    ''' <summary>
    ''' Writes the auto-save checkbox and countdown into the Settings row with SettingsID 1.
    ''' CheckState is joined in as its number, so checked with 30 gives "SET AutoSaveChk=1,
    ''' AutoSaveRegNum=30". A failure skips the in-memory copies and leaves the button enabled.
    ''' </summary>
    Private Sub AutoSaveRegBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSaveRegBtn.Click
        Try
            Call Connectsetting_SET()
            CMD_SET = New OleDbCommand("UPDATE Settings " & _
            "SET AutoSaveChk=" & AutoSaveChk.CheckState & "," & _
                  " AutoSaveRegNum=" & AutoSaveRegNum.Value & _
            " WHERE SettingsID=1", STRCON_SET)
            CMD_SET.ExecuteReader()
            Call ConnectionClose_SET()
            ' Any nonzero CheckState, including Indeterminate, counts as enabled in PBAutoSaveChk.
            PBAutoSaveChk = If(AutoSaveChk.CheckState = 0, False, True)
            PBAutoSaveRegNum = AutoSaveRegNum.Value
            AutoSaveRegBtn.Enabled = False
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Both Add and Update disabled is the state in which this code marks a change: toggling the
    ''' switch then enables Update and colors it red.
    ''' </summary>
    Private Sub RegSaveSwitch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegSaveSwitch.CheckedChanged
        If AddtoListBtn.Enabled = False AndAlso _
                UpdateBtn.Enabled = False Then
            UpdateBtn.Enabled = True
            UpdateBtn.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Any click enables Save. A value under 10 warns only the first time, because clickOnce stays
    ''' True afterwards.
    ''' </summary>
    Private Sub AutoSaveRegNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSaveRegNum.Click
        AutoSaveRegBtn.Enabled = True
        If AutoSaveRegNum.Value < 10 Then
            If clickOnce = False Then
                MsgBox("Countdown lower than 10secs. is not really appropriate, unless you really needed!")
            End If
            clickOnce = True
        End If
    End Sub

    Private Sub AutoSaveChk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSaveChk.Click
        AutoSaveRegBtn.Enabled = True
    End Sub

    ''' <summary>
    ''' Removes the "Computer\" prefix shown in the Windows Registry Editor's address bar, and then
    ''' any "\" just before "HKEY_". For example, "Computer\HKEY_CURRENT_USER\Software" becomes
    ''' "HKEY_CURRENT_USER\Software".
    ''' </summary>
    Sub RegSavePathCorrection()
        RegSavePathTx.Text = RegSavePathTx.Text.Replace("Computer\HKEY_", "HKEY_").Trim
        RegSavePathTx.Text = RegSavePathTx.Text.Replace("\HKEY_", "HKEY_").Trim
    End Sub

    ''' <summary>
    ''' Clears the box only while it still holds this sample text. Its trailing non-breaking space,
    ''' ChrW(160), tells it apart from the same path typed by hand.
    ''' </summary>
    Private Sub RegSavePathTx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegSavePathTx.Click
        If RegSavePathTx.Text = "HKEY_CURRENT_USER\SOFTWARE\FreshGames\Cubis2" & ChrW(160) Then
            RegSavePathTx.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Shows only the column being searched at width 235 and hides the other by setting its width
    ''' to 0.
    ''' </summary>
    Private Sub SearchCatCbx_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchCatCbx.SelectedIndexChanged
        If SearchCatCbx.Text = "Game Title" Then
            SGList.Columns(1).Width = 235
            SGList.Columns(2).Width = 0
        ElseIf SearchCatCbx.Text = "Game App" Then
            SGList.Columns(1).Width = 0
            SGList.Columns(2).Width = 235
        End If
    End Sub

    ''' <summary>
    ''' The three type buttons work as tabs. Each shows its own panel, hides the other two, and
    ''' marks itself Blue while the others go back to Navy.
    ''' </summary>
    Private Sub FolderTypeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderTypeBtn.Click
        FolderTypePn.Visible = True : FileTypePn.Visible = False : RegistryPn.Visible = False
        FolderTypeBtn.BackColor = Color.Blue : FileTypeBtn.BackColor = Color.Navy : RegistryBtn.BackColor = Color.Navy
    End Sub

    Private Sub FileTypeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileTypeBtn.Click
        FolderTypePn.Visible = False : FileTypePn.Visible = True : RegistryPn.Visible = False
        FolderTypeBtn.BackColor = Color.Navy : FileTypeBtn.BackColor = Color.Blue : RegistryBtn.BackColor = Color.Navy
    End Sub

    Private Sub RegistryBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistryBtn.Click
        FolderTypePn.Visible = False : FileTypePn.Visible = False : RegistryPn.Visible = True
        FolderTypeBtn.BackColor = Color.Navy : FileTypeBtn.BackColor = Color.Navy : RegistryBtn.BackColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Switches the main area between the saved-game panel and the general-link panel; exactly one
    ''' of the two is visible.
    ''' </summary>
    Private Sub GameSaveManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GameSaveManagerToolStripMenuItem.Click
        GameSavePn.Visible = True
        GenListPn.Visible = False
    End Sub

    Private Sub GeneralFolderLinksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralFolderLinksToolStripMenuItem.Click
        GameSavePn.Visible = False
        GenListPn.Visible = True
    End Sub

    ''' <summary>
    ''' Hover turns the menu text Blue; the matching MouseLeave handler puts back the fixed fore and
    ''' back colors.
    ''' </summary>
    Private Sub GameSaveManagerToolStripMenuItem_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GameSaveManagerToolStripMenuItem.MouseHover
        GameSaveManagerToolStripMenuItem.ForeColor = Color.Blue
    End Sub

    Private Sub GameSaveManagerToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GameSaveManagerToolStripMenuItem.MouseLeave
        GameSaveManagerToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        GameSaveManagerToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
    End Sub

    Private Sub GeneralFolderLinksToolStripMenuItem_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralFolderLinksToolStripMenuItem.MouseHover
        GeneralFolderLinksToolStripMenuItem.ForeColor = Color.Blue
    End Sub

    Private Sub GeneralFolderLinksToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeneralFolderLinksToolStripMenuItem.MouseLeave
        GeneralFolderLinksToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        GeneralFolderLinksToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
    End Sub

    Private Sub SaveGameListToolStripMenuItem_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveGameListToolStripMenuItem.MouseHover
        SaveGameListToolStripMenuItem.ForeColor = Color.Blue
    End Sub

    Private Sub SaveGameListToolStripMenuItem_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveGameListToolStripMenuItem.MouseLeave
        SaveGameListToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        SaveGameListToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
    End Sub


    ''' <summary>
    ''' The old image is released first; the new one is read into memory, as in SGList_Click. This
    ''' assumes PanelL already has a background image.
    ''' </summary>
    Public Sub ClearCoverLandscape()
        PanelL.BackgroundImage.Dispose()
        ' If initialL.jpg is missing, BackgroundImage is not replaced after the dispose above.
        If My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\initialL.jpg") Then
            PanelL.BackgroundImage = ImageFromFile(GSsrvSysPath & _
                   "\[GameCovers]\GameCovers\Thumb\initialL.jpg")
        End If
    End Sub


End Class
