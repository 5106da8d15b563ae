' Edits an existing game entry on the GameList form and manages its save-folder slots. The update
' button collects the form fields, normalises the save paths, and writes the row to two OleDb
' databases through AddGameParameters. It then reloads the list and locks the form. Three
' save-folder slots share one browse handler and one open/clear handler, each branching on which
' button raised the event. Slots use the literal "empty" as their cleared value and store paths
' with the user name replaced by %USERNAME%. Other members open folders with Process.Start, build
' a database folder through hidden cmd calls, and toggle groups of controls.
Imports Microsoft.Win32
Imports System.IO
Imports System.Data.OleDb
Imports System.Diagnostics.Process

Partial Public Class GameList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the edited game to both databases and returns the form to its read-only state. The
    ''' normalising helpers run before any SQL, so the stored values are the corrected ones. The SAV
    ''' update carries the boost columns and the SAVDB update does not, and both match rows by
    ''' GAMEID. Afterwards the list is reloaded, SkipHashChk is reset and the fields are locked, so
    ''' every update needs a fresh edit.
    ''' </summary>
    Private Sub UpdateBtn_Click(sender As Object, e As EventArgs) Handles UpdateBtn.Click
        ' The hash identity is built from directory, executable and title concatenated with no
        ' separator and upper-cased, then the MD5Hasher result is upper-cased again. Changing any
        ' of the three fields therefore changes GameHashID.
        Dim GameAppConstruct As String = UCase(MD5Hasher(UCase(GameDirectoryTx.Text & GameAppTx.Text & GameTitleTx.Text)))

        ' A registry path ending in a non-breaking space (ChrW(160)) is treated as a placeholder
        ' and blanked, so it is never stored as a real registry save path.
        If RegSavePathTx.Text = "HKEY_CURRENT_USER\SOFTWARE\FreshGames\Cubis2" & ChrW(160) Then
            RegSavePathTx.Text = Nothing
        End If
        Call ExtractIcon2(GameDirectoryTx.Text, GameAppTx.Text)
        Call checkingchkboxes()
        Call RegSavePathCorrection()
        Call emptingemptyfields()
        ' Unless SkipHashChk is ticked, every SAV row whose GameHash equals FileHash.Text is
        ' deleted before the update, removing entries tied to the previous file hash.
        If SkipHashChk.Checked = False Then
            Call ConnectSaveGames_SAV()
            CMD_SAV = New OleDb.OleDbCommand("DELETE FROM SvGLocation WHERE GameHash=?", STRCON_SAV)
            CMD_SAV.Parameters.AddWithValue("@GameHash", FileHash.Text)
            CMD_SAV.ExecuteReader()
            Call ConnectionClose_SAV()
        End If
        OriginalSavePathTx.Text = OriginalSavePathTx.Text.Replace("c:\users\" & uname, "c:\users\%USERNAME%").Trim
        OriginalSavePathTx2.Text = OriginalSavePathTx2.Text.Replace("c:\users\" & uname, "c:\users\%USERNAME%").Trim
        OriginalSavePathTx3.Text = OriginalSavePathTx3.Text.Replace("c:\users\" & uname, "c:\users\%USERNAME%").Trim

        ' If no GPU radio button is checked, GPUBoost keeps whatever value it last held. The same
        ' applies to CPUBoost below.
        If GPUSet0.Checked = True Then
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
        Call ConnectSaveGames_SAV()
        CMD_SAV = New OleDb.OleDbCommand("UPDATE SvGLocation SET GameTitle=?, GameApp=?, Arguments=?, GameDirectory=?, SvFldrSwitch=?, OriginalSavePath=?, Folder=?, SvFldrSwitch2=?, OriginalSavePath2=?, Folder2=?, SvFldrSwitch3=?, OriginalSavePath3=?, Folder3=?, ActiveSaveFileSwitch=?, ActiveSavePath=?, ActiveRegSaveSwitch=?, ActiveRegSavePath=?, GameCategory=?, RunCMDfirst=?, RunREGfirst=?, ShowOnGM=?, GPUBoost=?, CPUBoost=?, GameHashID=? WHERE IDNUMBER=?", STRCON_SAV)
        ' withBoost must be True here because this statement has GPUBoost and CPUBoost
        ' placeholders. Passing False would shift every later parameter by two positions.
        Call AddGameParameters(CMD_SAV, True, GameAppConstruct)
        CMD_SAV.ExecuteReader()
        Call ConnectionClose_SAV()

        Call ConnectSAVDBeGames_SAVDB()
        CMD_SAVDB = New OleDb.OleDbCommand("UPDATE SvGLocation SET GameTitle=?, GameApp=?, Arguments=?, GameDirectory=?, SvFldrSwitch=?, OriginalSavePath=?, Folder=?, SvFldrSwitch2=?, OriginalSavePath2=?, Folder2=?, SvFldrSwitch3=?, OriginalSavePath3=?, Folder3=?, ActiveSaveFileSwitch=?, ActiveSavePath=?, ActiveRegSaveSwitch=?, ActiveRegSavePath=?, GameCategory=?, RunCMDfirst=?, RunREGfirst=?, ShowOnGM=?, GameHashID=? WHERE IDNUMBER=?", STRCON_SAVDB)
        ' withBoost is False because this statement has no boost columns. The parameter count must
        ' match its 23 placeholders exactly.
        Call AddGameParameters(CMD_SAVDB, False, GameAppConstruct)
        CMD_SAVDB.ExecuteReader()
        Call ConnectionClose_SAVDB()


        Call LoadSaveGameList()
        SkipHashChk.Checked = False
        Call addgamecolor()
        SGList.Visible = True

        Call disfieldboxes()
        Call disablenewgamebuttons()
        EditChkBx.Enabled = False
        EditChkBx.Checked = False
    End Sub
    ''' <summary>
    ''' OleDb binds "?" placeholders by position and ignores parameter names, so the Add order here
    ''' must follow the column order of the UPDATE text exactly, with IDNUMBER last for the WHERE
    ''' clause. Check states are sent as integers (0 unchecked, 1 checked, 2 indeterminate).
    ''' </summary>
    Private Sub AddGameParameters(cmd As OleDb.OleDbCommand, withBoost As Boolean, gameHashID As String)
        With cmd.Parameters
            .AddWithValue("@GameTitle", GameTitleTx.Text)
            .AddWithValue("@GameApp", GameAppTx.Text)
            .AddWithValue("@Arguments", argumentTx.Text)
            .AddWithValue("@GameDirectory", GameDirectoryTx.Text)
            .AddWithValue("@SvFldrSwitch", CInt(SvFldrSwitch.CheckState))
            .AddWithValue("@OriginalSavePath", OriginalSavePathTx.Text)
            .AddWithValue("@Folder", SaveFolderTx.Text)
            .AddWithValue("@SvFldrSwitch2", CInt(SvFldrSwitch2.CheckState))
            .AddWithValue("@OriginalSavePath2", OriginalSavePathTx2.Text)
            .AddWithValue("@Folder2", SaveFolderTx2.Text)
            .AddWithValue("@SvFldrSwitch3", CInt(SvFldrSwitch3.CheckState))
            .AddWithValue("@OriginalSavePath3", OriginalSavePathTx3.Text)
            .AddWithValue("@Folder3", SaveFolderTx3.Text)
            .AddWithValue("@ActiveSaveFileSwitch", CInt(ActiveSaveFileSwitch.CheckState))
            .AddWithValue("@ActiveSavePath", ActiveSavePathTx.Text)
            .AddWithValue("@ActiveRegSaveSwitch", CInt(RegSaveSwitch.CheckState))
            .AddWithValue("@ActiveRegSavePath", RegSavePathTx.Text)
            .AddWithValue("@GameCategory", GameCategoryCbx.Text)
            .AddWithValue("@RunCMDfirst", CInt(RunCMDFirstChk.CheckState))
            .AddWithValue("@RunREGfirst", CInt(RunREGFirstChk.CheckState))
            .AddWithValue("@ShowOnGM", CInt(ShowOnGMChk.CheckState))
            ' The two boost values sit between ShowOnGM and GameHashID, matching where those
            ' columns appear in the SAV statement.
            If withBoost Then
                .AddWithValue("@GPUBoost", GPUBoost)
                .AddWithValue("@CPUBoost", CPUBoost)
            End If
            .AddWithValue("@GameHashID", gameHashID)
            .AddWithValue("@IDNUMBER", GAMEID.Text)
        End With
    End Sub
    ''' <summary>
    ''' Copies the form fields back into the selected list row without touching a database. It needs
    ''' at least one selected item, otherwise SelectedItems(0) throws. Column indexes 0 to 23 follow
    ''' the same field order as the UPDATE statements.
    ''' </summary>
    Public Sub ReversedUpdate()
        SGList.SelectedItems(0).Text = GAMEID.Text
        SGList.SelectedItems(0).SubItems(1).Text = GameTitleTx.Text
        SGList.SelectedItems(0).SubItems(2).Text = GameAppTx.Text

        SGList.SelectedItems(0).SubItems(3).Text = argumentTx.Text
        SGList.SelectedItems(0).SubItems(4).Text = GameDirectoryTx.Text
        ' A check mark is written only when a box is checked. An unchecked box leaves whatever
        ' text the cell already had.
        If SvFldrSwitch.Checked = True Then
            SGList.SelectedItems(0).SubItems(5).Text = ("✔")
        End If
        If SvFldrSwitch.Checked = True Then
            SGList.SelectedItems(0).SubItems(5).Text = ("✔")
        End If
        SGList.SelectedItems(0).SubItems(6).Text = OriginalSavePathTx.Text
        SGList.SelectedItems(0).SubItems(7).Text = SaveFolderTx.Text

        If SvFldrSwitch2.Checked = True Then
            SGList.SelectedItems(0).SubItems(8).Text = ("✔")
        End If
        SGList.SelectedItems(0).SubItems(9).Text = OriginalSavePathTx2.Text
        SGList.SelectedItems(0).SubItems(10).Text = SaveFolderTx2.Text

        If SvFldrSwitch3.Checked = True Then
            SGList.SelectedItems(0).SubItems(11).Text = ("✔")
        End If
        SGList.SelectedItems(0).SubItems(12).Text = OriginalSavePathTx3.Text
        SGList.SelectedItems(0).SubItems(13).Text = SaveFolderTx3.Text

        If ActiveSaveFileSwitch.Checked = True Then
            SGList.SelectedItems(0).SubItems(14).Text = ("✔")
        End If
        SGList.SelectedItems(0).SubItems(15).Text = ActiveSavePathTx.Text

        If RegSaveSwitch.Checked = True Then
            SGList.SelectedItems(0).SubItems(16).Text = ("✔")
        End If
        SGList.SelectedItems(0).SubItems(17).Text = RegSavePathTx.Text
        SGList.SelectedItems(0).SubItems(18).Text = GameCategoryCbx.Text
        If RunCMDFirstChk.Checked = True Then
            SGList.SelectedItems(0).SubItems(19).Text = ("✔")
        End If
        If RunREGFirstChk.Checked = True Then
            SGList.SelectedItems(0).SubItems(20).Text = ("✔")
        End If
        If ShowOnGMChk.Checked = True Then
            SGList.SelectedItems(0).SubItems(21).Text = ("✔")
        End If
        If GPUSet0.Checked = True Then
            ' Assigning an Integer to Text relies on VB's implicit conversion, so the cell holds
            ' "0", "1" or "2".
            SGList.SelectedItems(0).SubItems(22).Text = 0
        ElseIf GPUSet1.Checked = True Then
            SGList.SelectedItems(0).SubItems(22).Text = 1
        ElseIf GPUSet2.Checked = True Then
            SGList.SelectedItems(0).SubItems(22).Text = 2
        End If


        If CPUSet0.Checked = True Then
            SGList.SelectedItems(0).SubItems(23).Text = 0
        ElseIf CPUSet1.Checked = True Then
            SGList.SelectedItems(0).SubItems(23).Text = 1
        ElseIf CPUSet2.Checked = True Then
            SGList.SelectedItems(0).SubItems(23).Text = 2
        ElseIf CPUSet3.Checked = True Then
            SGList.SelectedItems(0).SubItems(23).Text = 3
        ElseIf CPUSet4.Checked = True Then
            SGList.SelectedItems(0).SubItems(23).Text = 4
        End If

    End Sub
    ''' <summary>
    ''' Shared handler for the three browse buttons: it picks a starting folder, lets the user
    ''' choose a folder, splits it into parent path and folder name for the matching slot, then
    ''' rejects the choice if it duplicates another slot or the active save path.
    ''' </summary>
    Private Sub BrowseOrgSavePathBtn_Click(sender As Object, e As EventArgs) Handles BrowseOrgSavePathBtn2.Click, BrowseOrgSavePathBtn3.Click, BrowseOrgSavePathBtn.Click
        Dim initialdirUS As String = OriginalSavePathTx.Text & "\" & SaveFolderTx.Text
        Select Case True

            Case sender Is BrowseOrgSavePathBtn
                initialdirUS = OriginalSavePathTx.Text & "\" & SaveFolderTx.Text
            Case sender Is BrowseOrgSavePathBtn2
                ' Slots 2 and 3 are gated by the flag A; when it is False, ReActMsg is shown and
                ' nothing else happens.
                If A = False Then
                    Call ReActMsg()
                    Exit Sub
                End If
                initialdirUS = OriginalSavePathTx2.Text & "\" & SaveFolderTx2.Text

            Case sender Is BrowseOrgSavePathBtn3
                If A = False Then
                    Call ReActMsg()
                    Exit Sub
                End If
                initialdirUS = OriginalSavePathTx3.Text & "\" & SaveFolderTx3.Text
        End Select
        ' The stored %USERNAME% token is expanded to uname before the path is tested on disk.
        initialdirUS = initialdirUS.Replace("%USERNAME%", uname).Trim

        ' If the full slot path is missing, the parent path is tried instead, and that textbox is
        ' rewritten in expanded, lowercase form. If neither exists, initialdir keeps its previous
        ' value.
        If My.Computer.FileSystem.DirectoryExists(initialdirUS) Then
            initialdir = initialdirUS
        Else
            Select Case True
                Case sender Is BrowseOrgSavePathBtn
                    OriginalSavePathTx.Text = OriginalSavePathTx.Text.Replace("%USERNAME%", uname).Trim.ToLower

                    If My.Computer.FileSystem.DirectoryExists(OriginalSavePathTx.Text) Then
                        initialdir = OriginalSavePathTx.Text
                    End If

                Case sender Is BrowseOrgSavePathBtn2
                    OriginalSavePathTx2.Text = OriginalSavePathTx2.Text.Replace("%USERNAME%", uname).Trim.ToLower

                    If My.Computer.FileSystem.DirectoryExists(OriginalSavePathTx2.Text) Then
                        initialdir = OriginalSavePathTx2.Text
                    End If

                Case sender Is BrowseOrgSavePathBtn3
                    OriginalSavePathTx3.Text = OriginalSavePathTx3.Text.Replace("%USERNAME%", uname).Trim.ToLower

                    If My.Computer.FileSystem.DirectoryExists(OriginalSavePathTx3.Text) Then
                        initialdir = OriginalSavePathTx3.Text
                    End If
            End Select

        End If
        Dim SaveFolderLOC As String = ""
        Dim SaveFolderAdministration As String
        Dim MSGBX As Integer
        Dim X As String = ""
        'Opening using openfiledialog
        OpenFileDialog1.InitialDirectory = initialdir
        ' Turning off name and file-existence checks while presetting the name "Select Folder"
        ' lets the user navigate into a folder and press Open without picking a file. The returned
        ' name is that folder plus "\Select Folder".
        OpenFileDialog1.ValidateNames = False
        OpenFileDialog1.CheckFileExists = False
        OpenFileDialog1.CheckPathExists = True
        OpenFileDialog1.FileName = "Select Folder"
        OpenFileDialog1.ShowDialog()
        ' For example, after navigating to D:\Games\Saves, FileName is "D:\Games\Saves\Select
        ' Folder", and stripping the suffix leaves "D:\Games\Saves". The dialog's result is not
        ' checked.
        SaveFolderLOC = System.IO.Path.GetFullPath(OpenFileDialog1.FileName).Replace("/", "\")
        SaveFolderLOC = SaveFolderLOC.Replace("\Select Folder", "").Trim
        ' A UNC path starts with "\\", so any doubled backslash is treated as a network location
        ' and rejected before the slot is touched.
        If SaveFolderLOC.Contains("\\") Then
            MessageBox.Show("This is a network path!, please select local folder only!")
            Exit Sub
        End If
        MSGBX = MessageBox.Show("Are you sure that this is the Saved Folder? " & vbCrLf & vbCrLf & "[" & SaveFolderLOC & "]", "Game Directory settings", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        ' 7 and 6 are DialogResult.No and DialogResult.Yes. Answering No clears the clicked slot
        ' to "empty" and stops.
        If MSGBX = 7 Then
            Select Case True
                Case sender Is BrowseOrgSavePathBtn
                    Call EmptySaveSlot1()
                    Exit Sub
                Case sender Is BrowseOrgSavePathBtn2
                    Call EmptySaveSlot2()
                    Exit Sub
                Case sender Is BrowseOrgSavePathBtn3
                    Call EmptySaveSlot3()
                    Exit Sub
            End Select
        Else
            If MSGBX = 6 Then
                Try
                    ' The last backslash segment becomes the folder name and the remainder the
                    ' parent path. For example, "D:\Games\Saves" gives folder "Saves" and parent
                    ' "D:\Games". The Replace removes every occurrence of "\Saves", not only the
                    ' last one.
                    Dim XX As String() = SaveFolderLOC.Split("\")
                    SaveFolderAdministration = XX(XX.Length - 1)
                    Select Case True
                        Case sender Is BrowseOrgSavePathBtn
                            SaveFolderTx.Text = SaveFolderAdministration
                        Case sender Is BrowseOrgSavePathBtn2
                            SaveFolderTx2.Text = SaveFolderAdministration
                        Case sender Is BrowseOrgSavePathBtn3
                            SaveFolderTx3.Text = SaveFolderAdministration
                    End Select

                    ' Any exception while splitting is swallowed, and execution continues to the
                    ' normalisation below with whatever the textboxes hold.
                    X = SaveFolderLOC.Replace("\" & SaveFolderAdministration, "").Trim
                    Select Case True
                        Case sender Is BrowseOrgSavePathBtn
                            OriginalSavePathTx.Text = X
                        Case sender Is BrowseOrgSavePathBtn2
                            OriginalSavePathTx2.Text = X
                        Case sender Is BrowseOrgSavePathBtn3
                            OriginalSavePathTx3.Text = X
                    End Select

                Catch ex As Exception

                End Try
            End If
            Select Case True

                Case sender Is BrowseOrgSavePathBtn
                    OriginalSavePathTx.Text = OriginalSavePathTx.Text.Replace(uname, "%USERNAME%").Trim.ToLower
                    SvFldrSwitch2.Enabled = True
                    SaveFolderPan2.Enabled = True

                Case sender Is BrowseOrgSavePathBtn2
                    OriginalSavePathTx2.Text = OriginalSavePathTx2.Text.Replace(uname, "%USERNAME%").Trim.ToLower
                    SvFldrSwitch3.Enabled = True
                    SaveFolderPan3.Enabled = True

                Case sender Is BrowseOrgSavePathBtn3
                    OriginalSavePathTx3.Text = OriginalSavePathTx3.Text.Replace(uname, "%USERNAME%").Trim.ToLower

            End Select

            'DOUBLE Backup of the same folder check-up
            Select Case True
                Case sender Is BrowseOrgSavePathBtn
                    ' Because an empty Text also differs from "empty", this test passes for every
                    ' value except the literal "empty". Only a cleared slot is skipped.
                    If OriginalSavePathTx2.Text <> "empty" Or OriginalSavePathTx2.Text = Nothing Then
                        ' The comparison is an exact, case-sensitive string match against the
                        ' other slot's stored parent, BkS and folder. On a match the clicked slot
                        ' is reset and its switch unchecked.
                        If SaveFolderLOC = OriginalSavePathTx2.Text & BkS & SaveFolderTx2.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot1()
                            SvFldrSwitch.Checked = False
                            Exit Sub
                        End If
                        ' The switch is set to checked each time a compared slot differs. The
                        ' final state is checked unless a match exits early.
                        SvFldrSwitch.Checked = True
                    End If
                    If OriginalSavePathTx3.Text <> "empty" Or OriginalSavePathTx3.Text = Nothing Then
                        If SaveFolderLOC = OriginalSavePathTx3.Text & BkS & SaveFolderTx3.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot1()
                            SvFldrSwitch.Checked = False
                            Exit Sub
                        End If
                        SvFldrSwitch.Checked = True
                    End If
                    ' The active save path is compared directly, because it is stored as a single
                    ' full path rather than a parent-and-folder pair.
                    If ActiveSavePathTx.Text <> "empty" Or ActiveSavePathTx.Text = Nothing Then
                        If SaveFolderLOC = ActiveSavePathTx.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot1()
                            SvFldrSwitch.Checked = False
                            Exit Sub
                        End If
                        SvFldrSwitch.Checked = True
                    End If
                Case sender Is BrowseOrgSavePathBtn2
                    ' Slot 2 is compared against slot 1, slot 3 and the active save path, using
                    ' the same rules as slot 1.
                    If OriginalSavePathTx.Text <> "empty" Or OriginalSavePathTx.Text = Nothing Then
                        If SaveFolderLOC = OriginalSavePathTx.Text & BkS & SaveFolderTx.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot2()
                            SvFldrSwitch2.Checked = False
                            Exit Sub
                        End If
                        SvFldrSwitch2.Checked = True
                    End If
                    If OriginalSavePathTx3.Text <> "empty" Or OriginalSavePathTx3.Text = Nothing Then
                        If SaveFolderLOC = OriginalSavePathTx3.Text & BkS & SaveFolderTx3.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot2()
                            SvFldrSwitch2.Checked = False
                            Exit Sub
                        End If
                        SvFldrSwitch2.Checked = True
                    End If
                    If ActiveSavePathTx.Text <> "empty" Or ActiveSavePathTx.Text = Nothing Then
                        If SaveFolderLOC = ActiveSavePathTx.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot2()
                            SvFldrSwitch2.Checked = False
                            Exit Sub
                        End If
                        SvFldrSwitch2.Checked = True
                    End If
                Case sender Is BrowseOrgSavePathBtn3
                    ' Slot 3 is compared against slot 2, slot 1 and the active save path.
                    If OriginalSavePathTx2.Text <> "empty" Or OriginalSavePathTx2.Text = Nothing Then
                        If SaveFolderLOC = OriginalSavePathTx2.Text & BkS & SaveFolderTx2.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot3()
                            SvFldrSwitch3.Checked = False
                            Exit Sub
                        End If
                        SvFldrSwitch3.Checked = True
                    End If
                    If OriginalSavePathTx.Text <> "empty" Or OriginalSavePathTx.Text = Nothing Then
                        If SaveFolderLOC = OriginalSavePathTx.Text & BkS & SaveFolderTx.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot3()
                            SvFldrSwitch3.Checked = False
                            Exit Sub
                        End If
                        SvFldrSwitch3.Checked = True
                    End If
                    If ActiveSavePathTx.Text <> "empty" Or ActiveSavePathTx.Text = Nothing Then
                        If SaveFolderLOC = ActiveSavePathTx.Text Then
                            MsgBox("Sorry, this folder is already used!")
                            EmptySaveSlot3()
                            SvFldrSwitch3.Checked = False
                            Exit Sub
                        End If
                        SvFldrSwitch3.Checked = True
                    End If
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Writes the "empty" value into both fields of slot 1. The duplicate checks and the clear
    ''' buttons treat this value as an unused slot.
    ''' </summary>
    Sub EmptySaveSlot1()
        SaveFolderTx.Text = "empty"
        OriginalSavePathTx.Text = "empty"
    End Sub
    Sub EmptySaveSlot2()
        SaveFolderTx2.Text = "empty"
        OriginalSavePathTx2.Text = "empty"
    End Sub
    Sub EmptySaveSlot3()
        SaveFolderTx3.Text = "empty"
        OriginalSavePathTx3.Text = "empty"
    End Sub
    ''' <summary>
    ''' Start is Process.Start through the Imports of System.Diagnostics.Process, so an existing
    ''' directory opens in the shell. A missing directory is silently ignored.
    ''' </summary>
    Private Sub GameExeLocBtn_Click(sender As Object, e As EventArgs) Handles GameExeLocBtn.Click
        If My.Computer.FileSystem.DirectoryExists(GameDirectoryTx.Text) Then
            Start(GameDirectoryTx.Text)
        End If
    End Sub
    ''' <summary>
    ''' Shared handler for the three open buttons. When a button's caption reads "&lt;-Clear" it
    ''' empties its slot instead. Otherwise it opens the slot's folder, offering to create it if it
    ''' is missing.
    ''' </summary>
    Private Sub SaveFolderLocBtn_Click(sender As System.Object, e As System.EventArgs) Handles SaveFolderLocBtn3.Click, SaveFolderLocBtn2.Click, SaveFolderLocBtn.Click
        ' This starting value is always overwritten by one of the Select Case branches.
        Dim SaveFolderLOC As String = OriginalSavePathTx.Text & "\" & SaveFolderTx.Text
        Dim MSGBX As Integer

        Select Case True

            Case sender Is SaveFolderLocBtn
                If SaveFolderLocBtn.Text = "<-Clear" Then
                    SaveFolderTx.Text = "empty"
                    OriginalSavePathTx.Text = "empty"
                    Exit Sub
                End If
                SaveFolderLOC = OriginalSavePathTx.Text & "\" & SaveFolderTx.Text
            Case sender Is SaveFolderLocBtn2
                If SaveFolderLocBtn2.Text = "<-Clear" Then
                    SaveFolderTx2.Text = "empty"
                    OriginalSavePathTx2.Text = "empty"
                    Exit Sub
                End If
                SaveFolderLOC = OriginalSavePathTx2.Text & "\" & SaveFolderTx2.Text
            Case sender Is SaveFolderLocBtn3
                If SaveFolderLocBtn3.Text = "<-Clear" Then
                    SaveFolderTx3.Text = "empty"
                    OriginalSavePathTx3.Text = "empty"
                    Exit Sub
                End If
                SaveFolderLOC = OriginalSavePathTx3.Text & "\" & SaveFolderTx3.Text
        End Select
        ' Exits when the joined path does not exist or is just "\", which is what two empty fields
        ' produce. This test runs on the path before %USERNAME% is expanded.
        If My.Computer.FileSystem.DirectoryExists(SaveFolderLOC) = False Or SaveFolderLOC = "\" Then
            Exit Sub
        End If
        SaveFolderLOC = SaveFolderLOC.Replace("%USERNAME%", uname).Trim

        If My.Computer.FileSystem.DirectoryExists(SaveFolderLOC) Then
            Start(SaveFolderLOC)
        Else
            MSGBX = MessageBox.Show("Save Folder doesn't exist" & vbCrLf & "Do you want to create directory?", "Browse Save Folder", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            ' Yes (6) creates the directory and opens it. No leaves the disk unchanged.
            If MSGBX = 6 Then
                My.Computer.FileSystem.CreateDirectory(SaveFolderLOC)
                Start(SaveFolderLOC)
            End If
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Builds a folder path from DBkS, GSserverFolder, GSSaveMainFolder, GSroot and protroot, and
    ''' creates it if needed. It then runs the cmdshell/GSLnker command with c:\MainAfterRoot and
    ''' that folder as quoted arguments, and opens c:\MainAfterRoot.
    ''' </summary>
    Public Sub createDbaseFolder()
        Dim DBfolder As String
        Dim GSADfolder As String = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot
        Dim GSADFolder2 As String = "c:\MainAfterRoot"
        DBfolder = GSADfolder
        If My.Computer.FileSystem.DirectoryExists(DBfolder) = False Then
            My.Computer.FileSystem.CreateDirectory(DBfolder)
        End If

        Dim GSLNKint = cmdshell & GSLnker & QT & GSADFolder2 & QT & spcr & QT & (DBfolder) & QT

        ' Each Shell call is hidden and waits for completion, so c:\MainAfterRoot is removed
        ' before the command that names it runs, and opened only afterwards.
        If My.Computer.FileSystem.DirectoryExists((GSADFolder2)) Then
            Shell("cmd.exe /c RD " & GSADFolder2 & " /Q", AppWinStyle.Hide, True)
        End If
        Shell(GSLNKint, AppWinStyle.Hide, True)
        Shell("cmd.exe /c start c:\MainAfterRoot", AppWinStyle.Hide, True)
    End Sub

    '*********************************************************************************************
    'This section is settings for DEBUG MODE only!!!!
    'For example, %APPDATA% can now be opened via Double-Click on TextBox area.
    '*********************************************************************************************
    Public Sub GetRegDocTxbc() Handles GetRegDocTxb.DoubleClick
        ' The textbox text goes straight to Process.Start. An empty or nonexistent path makes it
        ' throw.
        Start(GetRegDocTxb.Text)
    End Sub
    Public Sub GetAppDataTxbc() Handles GetAppDataTxb.DoubleClick
        Start(GetAppDataTxb.Text)
    End Sub
    Public Sub GetLocalAppDataTxbc() Handles GetLocalAppDataTxb.DoubleClick
        Start(GetLocalAppDataTxb.Text)
    End Sub
    Public Sub GetUserSaveGamesTxbc() Handles GetUserSaveGamesTxb.DoubleClick
        Start(GetUserSaveGamesTxb.Text)
    End Sub
    Public Sub GetLocalLowTxbc() Handles GetLocalLowTxb.DoubleClick
        Start(GetLocalLowTxb.Text)
    End Sub
    Public Sub GetCommonDocumentsTxbc() Handles GetCommonDocumentsTxb.DoubleClick
        Start(GetCommonDocumentsTxb.Text)
    End Sub
    Public Sub GetCommonAppDataTxbc() Handles GetCommonAppDataTxb.DoubleClick
        Start(GetCommonAppDataTxb.Text)
    End Sub
    Public Sub GetUserDesktopTxbc() Handles GetUserDesktopTxb.DoubleClick
        Start(GetUserDesktopTxb.Text)
    End Sub
    ''' <summary>
    ''' Resets the entry fields to empty strings, not to the "empty" slot value, and unchecks the
    ''' five save switches. Boost radio buttons and the category box are left as they are.
    ''' </summary>
    Public Sub cleartxtboxes()

        GAMEID.Text = Nothing
        GameTitleTx.Text = Nothing
        GameAppTx.Text = Nothing
        GameDirectoryTx.Text = Nothing
        argumentTx.Text = Nothing
        SaveFolderTx.Text = Nothing
        SaveFolderTx2.Text = Nothing
        SaveFolderTx3.Text = Nothing
        OriginalSavePathTx.Text = Nothing
        OriginalSavePathTx2.Text = Nothing
        OriginalSavePathTx3.Text = Nothing
        ActiveSavePathTx.Text = Nothing
        RegSavePathTx.Text = Nothing
        FileHash.Text = Nothing
        SvFldrSwitch.Checked = False
        SvFldrSwitch2.Checked = False
        SvFldrSwitch3.Checked = False
        ActiveSaveFileSwitch.Checked = False
        RegSaveSwitch.Checked = False
    End Sub

    ''' <summary>
    ''' Sets up adding a new game: the target, location and add buttons are enabled, while Update
    ''' stays disabled.
    ''' </summary>
    Sub enablenewgamebuttons()
        GameTargetBtn.Enabled = True
        GameExeLocBtn.Enabled = True
        UpdateBtn.Enabled = False
        AddtoListBtn.Enabled = True
    End Sub
    ''' <summary>
    ''' Disables all four entry buttons. UpdateBtn_Click calls this after saving.
    ''' </summary>
    Sub disablenewgamebuttons()
        GameTargetBtn.Enabled = False
        GameExeLocBtn.Enabled = False
        UpdateBtn.Enabled = False
        AddtoListBtn.Enabled = False
    End Sub
    ''' <summary>
    ''' Disables every editable field and option panel so the shown entry becomes read-only until
    ''' edit mode is re-enabled.
    ''' </summary>
    Sub disfieldboxes()
        GameTitleTx.Enabled = False
        GameAppTx.Enabled = False
        argumentTx.Enabled = False
        GameDirectoryTx.Enabled = False
        GameCategoryCbx.Enabled = False
        FolderTypePn.Enabled = False
        FileTypePn.Enabled = False
        RunBeforeGameStartsPan.Enabled = False
        GameEnhancementPan.Enabled = False
    End Sub

End Class
