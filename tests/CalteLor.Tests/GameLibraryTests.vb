' The game library and save linking, through the program's own code: GameList adds, deletes and
' makes shortcuts for games, and the main form makes the general folder links at start-up (both in
' this process); starting a game and logging out run in the built program (which needs its own
' folder for the theme and config), driven like a player does: log in, then the game's desktop
' shortcut "CalteLor.exe -<GameHashID>" and the "-logout;user;password" command reach it.
Public Class GameLibraryTests
    ' Game folders live here; the program gets them in the backslash form its folder pickers give.
    Private Shared ReadOnly Games As String = "/tmp/caltelor-games"
    ''' <summary>
    ''' Player save folders sit beside the Dbase share: replacing "/Dbase" turns, for example,
    ''' ".../share/Dbase" into ".../share/Accounts". The tests look under
    ''' Accounts/admin/&lt;title&gt;/saves, Accounts/[Public]/&lt;title&gt;/saves and
    ''' Accounts/[GeneralSave]/&lt;link name&gt;/&lt;folder&gt;.
    ''' </summary>
    Private Shared ReadOnly Accounts As String = TestShare.DbasePath.Replace("/Dbase", "/Accounts")

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this runs before each one. It puts the stubs
    ''' first on PATH, rebuilds the share and removes all game folders, so an earlier test's links
    ''' or "started" files can't satisfy a later wait.
    ''' </summary>
    Public Sub New()
        PutStandInsOnPath()
        TestShare.Rebuild()
        ' WaitForExit makes the removal finish before the test creates its folders again.
        Diagnostics.Process.Start("rm", "-rf " & Games).WaitForExit()
        Global.CalteLor.mod01.MessageBoxIMG = True
    End Sub

    ''' <summary>Puts stubs/bin (the cmd.exe and reg.exe stand-ins) first on PATH, once.</summary>
    Public Shared Sub PutStandInsOnPath()
        Dim bin As String = IO.Path.Combine(TestShare.Stubs(), "bin")
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        ' The prefix check keeps PATH from growing by one entry per test; ":" is the Unix PATH
        ' separator.
        If Not path.StartsWith(bin & ":") Then Environment.SetEnvironmentVariable("PATH", bin & ":" & path)
    End Sub

    Private Shared Function Win(p As String) As String
        ' Turns "/tmp/caltelor-games/cltest" into "\tmp\caltelor-games\cltest", the form the
        ' database rows are asserted in.
        Return p.Replace("/", "\")
    End Function

    ''' <summary>Opens the game list, as Save Manager does.</summary>
    Private Shared Function OpenGameList() As Global.CalteLor.GameList
        Dim list As New Global.CalteLor.GameList
        ' Show raises the form's Load, so the list is set up before any handler is called on it.
        list.Show()
        Return list
    End Function

    ''' <summary>
    ''' Adds game &lt;title&gt; through GameList as the admin does: ADD GAME, pick the program (a
    ''' script &lt;title&gt;.sh here, which the worker then hashes), pick save folder &lt;title&gt;\saves, Add.
    ''' </summary>
    Private Shared Function AddGame(list As Global.CalteLor.GameList, title As String, Optional regKey As String = Nothing) As String
        Dim dir As String = Games & "/" & title
        IO.Directory.CreateDirectory(dir)
        ' The script writes its arguments to a "started" file in the game folder; the tests wait
        ' for that file to know the game was actually run.
        IO.File.WriteAllText(dir & "/" & title & ".sh", "#!/bin/sh" & vbLf & "echo ""$@"" > """ & dir & "/started""" & vbLf)
        ' Made executable so the program can launch it.
        Diagnostics.Process.Start("chmod", "+x " & dir & "/" & title & ".sh").WaitForExit()
        ' NewGameBtn is clicked before any field is filled, the order an admin follows.
        Click(list, "NewGameBtn_Click")
        list.GameAppTx.Text = title & ".sh"
        ' The game directory keeps a trailing backslash and the original save path doesn't; the
        ' asserted rows carry both forms unchanged.
        list.GameDirectoryTx.Text = Win(dir) & "\"
        list.GameTitleTx.Text = title
        ' Hashing runs once the program name and directory are in place, as after picking the
        ' program.
        list.progressHash()
        list.OriginalSavePathTx.Text = Win(dir)
        list.SaveFolderTx.Text = "saves"
        list.SvFldrSwitch.Checked = True
        ' The registry save is switched on only when a key is given, with that key as its path.
        If regKey IsNot Nothing Then list.RegSaveSwitch.Checked = True : list.RegSavePathTx.Text = regKey
        Click(list, "AddtoListBtn_Click")
        ' The hash is read back from SaveGames.mdb by title; if Add wrote no row, indexing the
        ' empty result throws and the test fails here.
        Return CStr(TestShare.Query("SaveGames.mdb", "SELECT GameHashID FROM SvGLocation WHERE GameTitle=?", title)(0)(0))
    End Function

    Private Shared Function AddGames(ParamArray titles() As String) As List(Of String)
        Dim hashes As New List(Of String)
        ' One list form serves all titles and is disposed afterwards; the hashes come back in the
        ' order of the titles.
        Using list As Global.CalteLor.GameList = OpenGameList()
            For Each title As String In titles
                hashes.Add(AddGame(list, title))
            Next
        End Using
        Return hashes
    End Function

    ''' <summary>True when a file written in local shows up in server, i.e. local is a link to it.</summary>
    Private Shared Function LinksTo(local As String, server As String) As Boolean
        ' A missing folder counts as not linked, so a caller that polls keeps waiting until the
        ' link exists.
        If Not IO.Directory.Exists(local) OrElse Not IO.Directory.Exists(server) Then Return False
        ' A fresh GUID name can't collide with a game's own files or with a probe left by another
        ' check.
        Dim probe As String = "probe" & Guid.NewGuid().ToString("N")
        IO.File.WriteAllText(local & "/" & probe, "")
        Dim linked As Boolean = IO.File.Exists(server & "/" & probe)
        ' The probe is removed through the local path, leaving both sides as they were when they
        ' are linked.
        IO.File.Delete(local & "/" & probe)
        Return linked
    End Function

    ''' <summary>Hands args to the running program the way a second start (a desktop shortcut) does.</summary>
    Private Shared Sub SecondStart(args As String)
        ' Fails if the second start hasn't exited within 30 s.
        Assert.True(RunProgram(args).WaitForExit(30000))
    End Sub

    <Fact>
    Public Sub AddingAGameWritesItToBothSaveGamesFiles()
        Dim hash As String = AddGames("cltest")(0)

        For Each file As String In {"SaveGames.mdb", "SaveGamesdb.mdb"}
            ' Both files must hold exactly one identical row: script name, directory with a
            ' trailing backslash, save path without one, the "saves" folder, the switch and the
            ' same hash.
            Dim rows = TestShare.Query(file, "SELECT GameApp, GameDirectory, OriginalSavePath, Folder, SvFldrSwitch, GameHashID FROM SvGLocation WHERE GameTitle=?", "cltest")
            Assert.Equal(1, rows.Count)
            Assert.Equal(New Object() {"cltest.sh", "\tmp\caltelor-games\cltest\", "\tmp\caltelor-games\cltest", "saves", True, hash}, rows(0))
        Next
        ' Adding also leaves an icon named after the title in the game folder.
        Assert.True(IO.File.Exists(Games & "/cltest/cltest.ico"))
    End Sub

    <Fact>
    Public Sub StartingAGameMovesItsSavesToThePlayersFolderLinksThemAndRunsIt()
        Dim hash As String = AddGames("cltest")(0)
        IO.Directory.CreateDirectory(Games & "/cltest/saves")
        ' A save exists before the game starts, so the test can check that it reached the server
        ' folder with its content.
        IO.File.WriteAllText(Games & "/cltest/saves/slot1.sav", "level 3")
        Dim app As Diagnostics.Process = StartAndLogIn()
        Try
            SecondStart("-" & hash)

            Dim server As String = Accounts & "/admin/cltest/saves"
            Assert.True(WaitFor(Function() LinksTo(Games & "/cltest/saves", server)))
            Assert.Equal("level 3", IO.File.ReadAllText(server & "/slot1.sav"))
            ' xdotool finds the visible window titled exactly START, moves the pointer to 10,10
            ' inside it and left-clicks.
            Xdo("search --onlyvisible --name ^START$ mousemove --window %1 10 10 click 1")
            Assert.True(WaitFor(Function() IO.File.Exists(Games & "/cltest/started")), "game not started")
        Finally
            ' The built program is killed even when an assertion fails, so it doesn't keep running
            ' into the next test.
            app.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AGamesRegistrySaveIsKeptWhenASecondGameStarts()
        Dim store As String = Environment.GetEnvironmentVariable("HOME") & "/.caltelor-reg"
        ' The folder under HOME is wiped so the final check can't pass on a value from an earlier
        ' run.
        If IO.Directory.Exists(store) Then IO.Directory.Delete(store, True)
        Dim hashes As New List(Of String)
        Using list As Global.CalteLor.GameList = OpenGameList()
            ' Only cltest gets a registry key; starting cltwo afterwards must not lose cltest's
            ' saved value.
            hashes.Add(AddGame(list, "cltest", "HKEY_CURRENT_USER\Software\cltest"))
            hashes.Add(AddGame(list, "cltwo"))
        End Using
        Dim app As Diagnostics.Process = StartAndLogIn()
        Try
            For Each title As String In {"cltest", "cltwo"}
                ' Hash 0 is cltest's and hash 1 is cltwo's, the order they were added in.
                SecondStart("-" & hashes(If(title = "cltest", 0, 1)))
                Assert.True(WaitFor(Function() LinksTo(Games & "/" & title & "/saves", Accounts & "/admin/" & title & "/saves")), title & " not linked")
                ' START takes the click once its panel has slid in.
                For attempt As Integer = 1 To 10
                    Xdo("search --onlyvisible --name ^START$ mousemove --window %1 10 10 click 1")
                    ' Each click is followed by a short wait for the "started" file before the
                    ' next try, for up to 10 tries.
                    If WaitFor(Function() IO.File.Exists(Games & "/" & title & "/started"), 3) Then Exit For
                Next
                Assert.True(IO.File.Exists(Games & "/" & title & "/started"), title & " not started")
                If title = "cltest" Then
                    ' The game writes to its key.
                    IO.File.WriteAllText(Games & "/cltest/written.reg", "Windows Registry Editor Version 5.00" & vbCrLf & vbCrLf & "[HKEY_CURRENT_USER\Software\cltest]" & vbCrLf & """Level""=dword:00000007" & vbCrLf)
                    ' The stubs' reg.exe is run through sh to import the file, acting as the game
                    ' writing its key.
                    Diagnostics.Process.Start("sh", IO.Path.Combine(TestShare.Stubs(), "bin", "reg.exe") & " import " & Games & "/cltest/written.reg").WaitForExit()
                    ' As a player does, the next game is started a while later.
                    Threading.Thread.Sleep(5000)
                End If
            Next
            SecondStart("-logout;admin;admin12345")

            Dim saved As String = Accounts & "/admin/cltest/RegSaves/cltest_save.reg"
            ' After logout, cltest's exported key file under admin's RegSaves must still hold the
            ' Level value written before cltwo started.
            Assert.True(WaitFor(Function() IO.File.Exists(saved) AndAlso IO.File.ReadAllText(saved).Contains("""Level""=dword:00000007")), "cltest's registry save lost")
        Finally
            app.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub LogoutRelinksEveryGameOfTheSessionToThePublicFolder()
        Dim hashes As List(Of String) = AddGames("cltest", "cltwo")
        Dim app As Diagnostics.Process = StartAndLogIn()
        Try
            For Each hash As String In hashes
                SecondStart("-" & hash)
            Next
            ' Only the last game's link is awaited; logout then has to relink both games, and each
            ' is checked against [Public] below.
            Assert.True(WaitFor(Function() LinksTo(Games & "/cltwo/saves", Accounts & "/admin/cltwo/saves")))

            SecondStart("-logout;admin;admin12345")

            For Each title As String In {"cltest", "cltwo"}
                Assert.True(WaitFor(Function() LinksTo(Games & "/" & title & "/saves", Accounts & "/[Public]/" & title & "/saves")), title)
            Next
        Finally
            app.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AGeneralFolderLinkIsMadeAtStartUp()
        IO.Directory.CreateDirectory(Games & "/launcher/profiles")
        IO.File.WriteAllText(Games & "/launcher/profiles/me.ini", "name=me")
        ' LocationPath is the backslash form of the folder that holds LinkFolder, and LinkName
        ' names the folder under [GeneralSave]: here Accounts/[GeneralSave]/Launcher/profiles.
        TestShare.Query("General.mdb", "INSERT INTO GLinkLocation (LocationPath, LinkFolder, LinkName) VALUES (?, ?, ?)", Win(Games & "/launcher"), "profiles", "Launcher")
        Dim main As Global.CalteLor.CalteLor = Global.CalteLor.My.MyProject.Forms.CalteLor

        ' The two routines the main form runs at start-up are called directly, in this order,
        ' instead of starting the program.
        main.countGenGameList()
        main.InitialGenSave()

        Dim server As String = Accounts & "/[GeneralSave]/Launcher/profiles"
        Assert.True(WaitFor(Function() LinksTo(Games & "/launcher/profiles", server)))
        ' The file from the local folder must now be readable in the server folder with the same
        ' content.
        Assert.Equal("name=me", IO.File.ReadAllText(server & "/me.ini"))
    End Sub

    <Fact>
    Public Sub CreateShortcutWritesADesktopShortcutWithTheGamesHash()
        Dim desktop As String = Games & "/desktop"
        IO.Directory.CreateDirectory(desktop)
        ' The desktop is pointed at a test folder, in backslash form, so the shortcut lands where
        ' the test can read it.
        Global.CalteLor.mod01.GetComDesktop = Win(desktop)
        Using list As Global.CalteLor.GameList = OpenGameList()
            Dim hash As String = AddGame(list, "cltest")
            list.SGList.Items(0).Selected = True

            list.CreateShortcut()

            ' The shortcut is searched for in all subfolders and must be unique. Its text must
            ' contain " -<hash>" followed by a line end, so a longer argument that only starts
            ' with the hash doesn't pass.
            Dim shortcut As String = IO.File.ReadAllText(IO.Directory.GetFiles(desktop, "cltest.lnk", IO.SearchOption.AllDirectories).Single())
            Assert.Contains(" -" & hash & vbLf, shortcut)
        End Using
    End Sub

    <Fact>
    Public Sub InsertingACoverShowsItsThumbnail()
        Dim cover As String = Games & "/cover.jpg"
        IO.Directory.CreateDirectory(Games)
        ' The picture is 512×300, and the thumbnail asserted below is 256×150, half of each side.
        Using picture As New Drawing.Bitmap(512, 300)
            picture.Save(cover, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Using list As Global.CalteLor.GameList = OpenGameList()
            list.GameAppTx.Text = "cltest.sh"
            list.GameTitleTx.Text = "cltest"

            ' The handler opens a file dialog, so it runs inside ChooseFile, which answers that
            ' dialog with the cover's path.
            ChooseFile(cover, Sub() Click(list, "InsertPicLBtn_Click"))

            Assert.Equal(New Drawing.Size(256, 150), list.PanelL.BackgroundImage.Size)
        End Using
    End Sub

    ''' <summary>Runs act, answering the file dialog it opens with path (typed into its name box, then Open).</summary>
    Private Shared Sub ChooseFile(path As String, act As Action)
        WhileModal(Sub(dialog)
                       Dim controls As New List(Of Windows.Forms.Control)(dialog.Controls.Cast(Of Windows.Forms.Control))
                       Dim i As Integer = 0
                       ' The list grows while it is walked by index, so children of children are
                       ' reached too; a For Each over the growing list would throw.
                       Do While i < controls.Count
                           controls.AddRange(controls(i).Controls.Cast(Of Windows.Forms.Control))
                           i += 1
                       Loop
                       ' Every editable combo box is taken for the file name box and gets the
                       ' path.
                       For Each name As Windows.Forms.ComboBox In controls.OfType(Of Windows.Forms.ComboBox).Where(Function(c) c.DropDownStyle = Windows.Forms.ComboBoxStyle.DropDown)
                           name.Text = path
                       Next
                       ' Mnemonic ampersands are stripped, so "&Open" matches; First throws if the
                       ' dialog has no Open button.
                       controls.OfType(Of Windows.Forms.Button).First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
                   End Sub, act)
    End Sub

    <Fact>
    Public Sub TakingALocationFromTheLibraryUpdatesTheEditedGameOnly()
        AddGames("cltest", "cltwo")
        ' Default instances are used because the library opened from the menu is reached as
        ' forms.GameDbase.
        Dim forms As Global.CalteLor.My.MyProject.MyForms = Global.CalteLor.My.MyProject.Forms
        Dim list As Global.CalteLor.GameList = forms.GameList
        Try
            list.Show()
            ' cltwo is picked by its title column, so the edit targets the second row.
            list.SGList.Items.Cast(Of Windows.Forms.ListViewItem).Single(Function(i) i.SubItems(1).Text = "cltwo").Selected = True
            ' Showing the row asks for an icon: the ExtractIconExA stand-in gives none.
            TestShare.Answer(Windows.Forms.DialogResult.No, Sub() Click(list, "SGList_Click"))
            ' The game's own program is not taken for its run-first script.
            Assert.Equal("empty", list.BatchFilePathTx.Text)
            ' Edit mode is turned on, the library is opened and cltest's entry is picked there;
            ' SelectSaveInfo carries its location back to the game being edited.
            list.EditChkBx.Checked = True
            Click(list, "OpenGameLocationDBToolStripMenuItem_Click")
            forms.GameDbase.SearchBoxTx.Text = "cltest"
            forms.GameDbase.SGList.Items.Cast(Of Windows.Forms.ListViewItem).Single(Function(i) i.SubItems(1).Text = "cltest").Selected = True
            forms.GameDbase.SelectSaveInfo()

            TestShare.Answer(Windows.Forms.DialogResult.No, Sub() Click(list, "UpdateBtn_Click"))

            ' cltwo (IDNUMBER 2) must take cltest's save path but keep its own program, and
            ' cltest's row must stay as it was.
            Dim rows As List(Of Object()) = TestShare.Query("SaveGames.mdb", "SELECT IDNUMBER, GameApp, OriginalSavePath FROM SvGLocation ORDER BY IDNUMBER")
            Assert.Equal({1L, "cltest.sh", "\tmp\caltelor-games\cltest"}, rows(0))
            Assert.Equal({2L, "cltwo.sh", "\tmp\caltelor-games\cltest"}, rows(1))
        Finally
            ' Setting default instances to Nothing disposes them, so later tests get new forms.
            forms.GameList = Nothing : forms.GameDbase = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub DeletingAGameRemovesItsRow()
        Using list As Global.CalteLor.GameList = OpenGameList()
            AddGame(list, "cltest")
            list.SGList.Items(0).Selected = True
            ' GAMEID is filled from the row's first column by hand, because selecting from code
            ' doesn't raise the list's Click.
            list.GAMEID.Text = list.SGList.Items(0).Text

            TestShare.Answer(Windows.Forms.DialogResult.Yes, Sub() Click(list, "DeleteBtn_Click"))

            Assert.Empty(TestShare.Query("SaveGames.mdb", "SELECT * FROM SvGLocation WHERE GameTitle=?", "cltest"))
            ' The list must be emptied as well as the table.
            Assert.Equal(0, list.SGList.Items.Count)
        End Using
    End Sub
End Class
