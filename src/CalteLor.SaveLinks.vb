' Loads saved link records from the GLinkLocation table into GenList and sets TotalGenGameLbl to
' their count. If there are records, a background worker then drains GenList one item at a time,
' moving or creating each save folder and running a link command through cmd.exe, and finally
' shows the login panel. countGenGameList must run before InitialGenSave, because both the zero
' check and the progress divisor read TotalGenGameLbl. Other members restart the external
' active-file linker and prepare saves for each game hash ID in the combo box.
Partial Public Class CalteLor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pressing Enter acts like clicking login only while the button is enabled. SuppressKeyPress
    ''' keeps the keystroke from reaching the text box.
    ''' </summary>
    Private Sub PasswordBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles passwordbox.KeyDown
        If LoginBtn.Enabled AndAlso e.KeyCode = Keys.Enter Then
            LoginBtn_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the password box handler so Enter works from either field.
    ''' </summary>
    Private Sub UsernameBox_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles usernamebox.KeyDown
        If LoginBtn.Enabled AndAlso e.KeyCode = Keys.Enter Then
            LoginBtn_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Fills GenList with the columns ID, LinkName, LinkFolder and LocationPath, which the worker
    ''' later reads as SubItems 1 to 3. On an error the connection is closed and the method returns
    ''' before the count label is updated, so the label keeps its previous value.
    ''' </summary>
    Sub countGenGameList()
        Try
            GenList.Items.Clear()
            ConnectGeneral_GEN()
            CMD_GEN = New OleDb.OleDbCommand("select * from GLinkLocation ORDER BY LinkName ASC", STRCON_GEN)
            DR_GEN = CMD_GEN.ExecuteReader
            Dim row As ListViewItem
            Do While DR_GEN.Read
                row = GenList.Items.Add(DR_GEN("IDNUMBER"))
                row.SubItems.Add(DR_GEN("LinkName"))
                row.SubItems.Add(DR_GEN("LinkFolder"))
                row.SubItems.Add(DR_GEN("LocationPath"))
            Loop
            ConnectionClose_GEN()
        Catch ex As Exception
            ConnectionClose_GEN()
            If ExMessage = True Then
                MsgBox("case 03: " & ex.Message)
            End If
            Exit Sub
        End Try
        ' Stored as text. InitialGenSave compares it with "0", and the worker parses it as the
        ' percentage divisor.
        TotalGenGameLbl.Text = GenList.Items.Count
    End Sub
    Sub InitialGenSave()
        ' With no records there is nothing to link, so the register button and login panel appear
        ' without starting the worker.
        If TotalGenGameLbl.Text = "0" Then
            RegisterBtn.Visible = True
            loginpanelvisible()
            Exit Sub
        End If
        Try
            progressinfotxt.Text = "Initializing General Save Folders..."
            ' RunWorkerAsync throws if the worker is still busy. That exception lands here and is
            ' shown only when ExMessage is set.
            InitialGenSBkgWkr.RunWorkerAsync()
        Catch ex As Exception
            If ExMessage = True Then
                MsgBox(ex.Message)
            End If
        End Try
    End Sub

    Private Sub InitialGenSBkgWkr_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles InitialGenSBkgWkr.ProgressChanged
        ' DoWork passes the link name as the user state. TryCast yields Nothing for anything else,
        ' and empty values leave the title unchanged.
        Dim message As String = TryCast(e.UserState, String)
        If Not String.IsNullOrEmpty(message) Then
            ProgressTitle.Text = message
        End If
    End Sub

    Private Sub InitialGenSBkgWkr_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles InitialGenSBkgWkr.DoWork
        ' Root destination; each record's folder is placed below it as LinkName\LinkFolder.
        Dim SaveServerTarget As String = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot & GSaccounts & "[GeneralSave]"
        Dim currentCount As Integer = 0
        Dim currentpercent As Integer = 0

        If GenList.Items.Count > 0 Then
            Try
                ' Always takes item 0 and removes it at the end of the pass, so the list drains
                ' and the loop stops when it is empty. An exception outside the inner Try ends the
                ' loop and leaves the remaining items in the list.
                Do While GenList.Items.Count > 0
                    Dim item = GenList.Items(0)
                    currentCount += 1

                    ' Multiplying before dividing keeps precision. For example, the 3rd of 8 items
                    ' gives 300/8 = 37.5, which CInt rounds to 38.
                    currentpercent = CInt((currentCount * 100) / CInt(TotalGenGameLbl.Text))
                    InitialGenSBkgWkr.ReportProgress(currentpercent, item.SubItems(1).Text)

                    ' Path calculations
                    Dim genRembreedExt As String = item.SubItems(1).Text & BkS & item.SubItems(2).Text
                    ' For example, LocationPath "C:\Games\A" with LinkFolder "Saves" gives the
                    ' source "C:\Games\A\Saves"; the destination is root\LinkName\Saves.
                    Dim genLcDestIDExt As String = SaveServerTarget & BkS & genRembreedExt
                    Dim genLcSrcIDExt As String = item.SubItems(3).Text & BkS & item.SubItems(2).Text
                    Dim linkCmd As String = cmdshell & GSLnker & QT & genLcSrcIDExt & QT & spcr & QT & genLcDestIDExt & QT

                    ' The source is just "\" when both LocationPath and LinkFolder are empty. Such
                    ' records are skipped with a message.
                    If genLcSrcIDExt <> "\" Then
                        Try
                            ' Remove the source folder if it is empty
                            If My.Computer.FileSystem.DirectoryExists(genLcSrcIDExt) Then
                                ' RD without /s removes only an empty directory, so the next
                                ' existence check tells an empty source from a populated one. The
                                ' call waits for cmd to finish.
                                Shell("cmd.exe /c RD " & QT & genLcSrcIDExt & QT & " /q", vbHide, True)
                            End If

                            ' Handle folder movements and creation
                            If My.Computer.FileSystem.DirectoryExists(genLcSrcIDExt) Then
                                ' If a populated source and the destination both exist, the source
                                ' is renamed with a "_Bkp" suffix, overwriting any earlier backup,
                                ' so the destination data is kept. Otherwise the source becomes
                                ' the destination. With no source at all, the destination is
                                ' created so the link has a target.
                                If My.Computer.FileSystem.DirectoryExists(genLcDestIDExt) Then
                                    My.Computer.FileSystem.MoveDirectory(genLcSrcIDExt, genLcSrcIDExt & "_Bkp", True)
                                Else
                                    My.Computer.FileSystem.MoveDirectory(genLcSrcIDExt, genLcDestIDExt)
                                End If
                            ElseIf Not My.Computer.FileSystem.DirectoryExists(genLcDestIDExt) Then
                                My.Computer.FileSystem.CreateDirectory(genLcDestIDExt)
                            End If

                            ' Runs the link command hidden. It waits at most 10 seconds and then
                            ' continues whether or not the command finished; the exit code is not
                            ' read.
                            Using linkProcess As New Process()
                                linkProcess.StartInfo.FileName = "cmd.exe"
                                linkProcess.StartInfo.Arguments = "/c " & linkCmd
                                linkProcess.StartInfo.CreateNoWindow = True
                                linkProcess.StartInfo.UseShellExecute = False
                                linkProcess.Start()
                                linkProcess.WaitForExit(10000)
                            End Using

                        Catch ex As Exception
                            ' Errors for one item are reported and the loop still removes that
                            ' item, so processing moves on to the next.
                            MsgBox("Error during processing: " & ex.Message, MsgBoxStyle.Critical)
                        End Try
                    Else
                        MsgBox("Error: Invalid target path.")
                    End If

                    ' Remove the item after processing it
                    GenList.Items(0).Remove()
                Loop
            Catch ex As Exception
                MsgBox("Unexpected error: " & ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

    Private Sub InitialGenSBkgWkr_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles InitialGenSBkgWkr.RunWorkerCompleted
        ' Runs after DoWork returns, including after its caught errors, so the login panel always
        ' appears.
        loginpanelvisible()
    End Sub

    Sub loginpanelvisible()
        MsgLbl.Visible = False
        ProgressPanel.Visible = False
        LoginPanel.Visible = True
        ' The login button is re-shown only when CoverChanged is False.
        If CoverChanged = False Then LoginBtn.Visible = True
        usernamebox.Select()
    End Sub

    ''' <summary>
    ''' Runs the per-game save preparation on the worker thread, then logs the current title.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        CreatAcctSaveFolders()
        MonitorLog("BackgroundWrkr_DoWrk: " & GameTitlelbl.Text)
    End Sub

    ''' <summary>
    ''' When the box is checked, any running linker is closed and awaited, then a new one starts
    ''' with the encrypted "activePath/serverPath/start" argument. When unchecked, the linker is
    ''' only closed.
    ''' </summary>
    Sub ReActivateMonitoring()
        MonitorLog("ActiveMonitoring...:" & nameLbl.Text)
        Dim gsfolder As String = ActiveSavePathChk.Text
        Dim originalsfolder As String = TheServerActSaveLocLbl.Text
        Try
            If ActiveSavePathChk.Checked = True Then
                ' Spaces become "*" in both paths, so "My Saves" becomes "My*Saves" and the joined
                ' argument has no spaces.
                gsfolder = gsfolder.Replace(" ", "*").Trim()
                originalsfolder = originalsfolder.Replace(" ", "*").Trim()

                nameLbl.Refresh()
                ActiveSavePathChk.Refresh()
                TheServerActSaveLocLbl.Refresh()
                ' The running check comes before FileLiknerisActive is read, which decides whether
                ' a close command is sent first.
                CheckIfActiveFileIsRunning()
                If FileLiknerisActive.Checked = True Then
                    Process.Start(RunActiveFileLinker, CloseLinker).WaitForExit()
                    MonitorLog("Closing ActiveFileLinker...:" & nameLbl.Text)
                End If
                Dim encsf As String = ProgrammedBy.EncryptData(gsfolder & "/" & originalsfolder & "/start")
                Process.Start(RunActiveFileLinker, encsf)
                MonitorLog("[ CREATING FILE LINK FOR : " & nameLbl.Text & " ]")
                MonitorLog("Active SaveFiles on [" & GameTitlelbl.Text & "] Link to " & nameLbl.Text & vbCrLf)
            ElseIf ActiveSavePathChk.Checked = False Then
                MonitorLog("Closing ActiveFileLinker...:" & nameLbl.Text)
                If FileLiknerisActive.Checked = True Then
                    Process.Start(RunActiveFileLinker, CloseLinker).WaitForExit()
                End If
            End If
        Catch ex As Exception
            If ExMessage = True Then MsgBox("GS-ReActivate Monitoring: " & vbCrLf & ActiveSavePathChk.Text & vbCrLf & vbCrLf & _
                                            TheServerActSaveLocLbl.Text & vbCrLf & vbCrLf & ex.Message)
            Exit Sub
        End Try
        ' Reached only on success, since the Catch exits early; the state is re-checked and
        ' logged.
        CheckIfActiveFileIsRunning()
        MonitorLog("ActiveMonitoring FileLinker Active=" & isActive & ":" & nameLbl.Text)
    End Sub

    Sub cleargameentries()
        GameHashIDLbl.Text = Nothing
        GameTitlelbl.Text = Nothing
        GameDirectoryLbl.Text = Nothing
        RunGamePathLbl.Text = Nothing
        GameAppLbl.Text = Nothing
        ArgumentsLbl.Text = Nothing
    End Sub

    ''' <summary>
    ''' For each hash ID in GameHashIDsCmbx, reads its SvGLocation row into DR_SAV and calls
    ''' PrepareGameSaves while the reader sits on that row, reporting progress after each ID.
    ''' </summary>
    Sub CreatAcctSaveFolders()
        CheckIfActiveFileIsRunning()
        MonitorLog("CreatAcctSaveFolders FileLinker Active=" & isActive & ":" & nameLbl.Text)
        ' An empty list reports 100% at once, and the loop below never runs.
        If GameHashIDsCmbx.Items.Count = 0 Then
            BackgroundWorker1.ReportProgress(100)
        End If
        Dim KK As Integer = 0
        Dim progresspercntg As Integer = 0
        Dim lengthGameHashID As Integer = GameHashIDsCmbx.Items.Count

        If Not BackgroundWorker1.CancellationPending Then
            While KK < lengthGameHashID
                Try
                    ConnectSaveGames_SAV()
                    CMD_SAV = New OleDb.OleDbCommand("select * from SvGLocation WHERE GameHashID=?", STRCON_SAV)
                    CMD_SAV.Parameters.AddWithValue("@GameHashID", GameHashIDsCmbx.Items(KK))
                    DR_SAV = CMD_SAV.ExecuteReader
                    DR_SAV.Read()
                    PrepareGameSaves()
                    MonitorLog("LastPlayed CAS: " & LastPlayed.Text)
                    ConnectionClose_SAV()
                    KK += 1
                    ' For example, with 4 IDs, finishing the second gives 200/4 = 50.
                    progresspercntg = Convert.ToInt32((KK * 100) / lengthGameHashID)
                    BackgroundWorker1.ReportProgress(progresspercntg)
                    ' Continue While skips the trailing increment, so a successful pass advances
                    ' KK once. Finally still closes the connection. After an exception, 100% is
                    ' reported and the increment at the end of the loop moves on to the next ID.
                    Continue While
                Catch ex As Exception
                    BackgroundWorker1.ReportProgress(100)
                Finally
                    ConnectionClose_SAV()
                End Try
                KK += 1
            End While
            CheckIfActiveFileIsRunning()
        End If
    End Sub

End Class
