' Lets the user attach landscape and portrait cover JPEGs to a game. Each cover is copied into the
' covers folder under GSsrvSysPath, named after the game title, and a thumbnail of it is shown in
' a panel. It also hashes the game executable with MD5 on a background worker and then chains
' progressHash, LoadSaveGameDb and GameHashInfos to fill the save-location fields from the record
' that matches the hash. After that lookup, the category lists and game count are refreshed. The
' computed hash is kept in tempstr so the skip-hash checkbox can swap it out and restore it later.
Imports System.Text
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.FileIO
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.Windows.Controls.DataGrid
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Threading

Partial Public Class GameList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Requires a target executable. The picked file is copied to GameCovers\&lt;title&gt;_CL.jpg
    ''' and a thumbnail is made at Thumb\&lt;title&gt;_L.jpg, so a title of "Foo" yields Foo_CL.jpg
    ''' and Thumb\Foo_L.jpg.
    ''' </summary>
    Private Sub InsertPicLBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertPicLBtn.Click
        If GameAppTx.Text = "" Then
            MsgBox("Please specify the Game.exe to be the target for cover.")
            Return
        End If
        Try
            ' Resets the panel to the placeholder before the dialog opens, so the previous cover
            ' image is released first.
            ClearCoverLandscape()
            Dim fileDialogue As OpenFileDialog = New OpenFileDialog
            fileDialogue.Filter = "Image (*.jpeg)|*.jpg"
            fileDialogue.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Dim fdresult As String = ""
            If fileDialogue.ShowDialog() = Windows.Forms.DialogResult.OK Then
                fdresult = fileDialogue.FileName
            End If
            ' A cancelled dialog leaves FileName empty, and this Return inside the Try exits the
            ' whole method, so the panel keeps the placeholder.
            If fileDialogue.FileName = "" Then Return

            If My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CL.jpg") Then
                Dim result1 As Integer = MessageBox.Show("Existing cover detected!" & vbCrLf & vbCrLf & "Do you want to replace it? ", "Game Directory settings", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                ' Answering No keeps the existing files, and the code falls through to the final
                ' reload, which shows the existing thumbnail again.
                If result1 = DialogResult.No Then
                    'ok
                ElseIf result1 = DialogResult.Yes Then
                    ' The displayed image is disposed, then a 300 ms pause follows before the
                    ' full-size cover is deleted.
                    PanelL.BackgroundImage.Dispose()
                    Threading.Thread.Sleep(300)
                    My.Computer.FileSystem.DeleteFile(GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CL.jpg")
                    ' Existence is rechecked after the delete because CopyFile without an
                    ' overwrite flag throws if the target is still present.
                    If Not My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CL.jpg") Then
                        My.Computer.FileSystem.CopyFile(fdresult, GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CL.jpg")
                        ' The thumbnail is built from the originally picked file, not from the
                        ' copy, with 256 as CreateThumbnail's first argument.
                        CreateThumbnail(256, fdresult, GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_L.jpg")
                    Else
                        MsgBox("Replacing cover failed!")
                    End If
                End If
            Else
                My.Computer.FileSystem.CopyFile(fdresult, GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CL.jpg")
                CreateThumbnail(256, fdresult, GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_L.jpg")
            End If
        Catch ex As Exception
            ' After an error is shown, execution continues to the reload below.
            MsgBox(ex.Message)
        End Try
        ' Outside the Try, this reload runs after success, after "No", and after a caught error
        ' alike.
        PanelL.BackgroundImage = ImageFromFile(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_L.jpg")
    End Sub
    ''' <summary>
    ''' The placeholder initialP.jpg is loaded only when that file exists in the Thumb folder.
    ''' </summary>
    Public Sub ClearCoverPortrait()
        PanelP.BackgroundImage.Dispose()
        If My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\initialP.jpg") = True Then
            PanelP.BackgroundImage = ImageFromFile(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\initialP.jpg")
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the landscape handler, using _CP.jpg for the full-size cover and Thumb\_P.jpg for
    ''' the thumbnail.
    ''' </summary>
    Private Sub InsertPicPBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertPicPBtn.Click
        If GameAppTx.Text = "" Then
            MsgBox("Please specify the Game.exe to be the target for cover.")
            Return
        End If
        Try
            ClearCoverPortrait()
            Dim fileDialogue As OpenFileDialog = New OpenFileDialog
            fileDialogue.Filter = "Image (*.jpeg)|*.jpg"
            fileDialogue.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            Dim fdresult As String = ""
            If fileDialogue.ShowDialog() = Windows.Forms.DialogResult.OK Then
                fdresult = fileDialogue.FileName
            End If
            If fileDialogue.FileName = "" Then Return

            If My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CP.jpg") Then
                Dim result1 As Integer = MessageBox.Show("Existing cover detected!" & vbCrLf & vbCrLf & "Do you want to replace it? ", "Game Directory settings", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
                If result1 = DialogResult.No Then
                    'ok
                ElseIf result1 = DialogResult.Yes Then
                    PanelP.BackgroundImage.Dispose()
                    Threading.Thread.Sleep(300)
                    My.Computer.FileSystem.DeleteFile(GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CP.jpg")
                    If Not My.Computer.FileSystem.FileExists(GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CP.jpg") Then
                        My.Computer.FileSystem.CopyFile(fdresult, GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CP.jpg")
                        CreateThumbnail(256, fdresult, GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_P.jpg")
                    Else
                        MsgBox("Replacing cover failed!")
                    End If
                End If
            Else
                My.Computer.FileSystem.CopyFile(fdresult, GSsrvSysPath & "\[GameCovers]\GameCovers\" & GameTitleTx.Text & "_CP.jpg")
                CreateThumbnail(256, fdresult, GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_P.jpg")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        PanelP.BackgroundImage = ImageFromFile(GSsrvSysPath & "\[GameCovers]\GameCovers\Thumb\" & GameTitleTx.Text & "_P.jpg")
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Turns off the cross-thread check so progressHash and the database and list methods it
        ' chains into can set form controls directly from the worker thread.
        Control.CheckForIllegalCrossThreadCalls = False
        progressHash()
    End Sub
    ''' <summary>
    ''' The path is GameDirectoryTx and GameAppTx joined with no separator, so "C:\Games\" &amp;
    ''' "Foo.exe" works only because the directory text ends in a backslash. Progress is set
    ''' directly to 30, 50 and 100.
    ''' </summary>
    Public Sub progressHash()
        Try
            FileHash.Text = Nothing
            ProgBarGameHash.Visible = True
            ProgBarGameHash.Value = 30
            Dim fName As String = GameDirectoryTx.Text & GameAppTx.Text
            If My.Computer.FileSystem.FileExists(fName) Then
                ' The stream allows shared reads with an 8192-byte buffer. ComputeHash reads it to
                ' the end, and it is closed before Hash is read.
                Dim fs1 As New FileStream(fName, FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
                Dim MD5Hasher As New MD5CryptoServiceProvider
                MD5Hasher.ComputeHash(fs1)
                fs1.Close()

                Dim hash As Byte() = MD5Hasher.Hash
                Dim buff As New StringBuilder
                Dim hashByte As Byte
                ProgBarGameHash.Value = 50
                ' Each of the 16 MD5 bytes becomes two uppercase hex digits, giving a 32-character
                ' string; a byte of 10 becomes "0A".
                For Each hashByte In hash
                    buff.Append(String.Format("{0:X2}", hashByte))
                Next
                FileHash.Text = buff.ToString
                ' Kept so that unchecking SkipHashChk can restore the real hash.
                tempstr = FileHash.Text
                Try
                    ProgBarGameHash.Value = 100
                    Label2.Visible = False
                Catch ex As Exception
                    ' A failure while updating these controls returns without running the database
                    ' lookup.
                    Return
                End Try
            Else
                ' A missing executable leaves FileHash empty, but the code still goes on to
                ' LoadSaveGameDb, which then searches for an empty hash.
                MsgBox("Game Does not exist: " & fName)
                ProgBarGameHash.Value = 100
                ProgBarGameHash.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Any other error stops the chain before the database lookup.
            Return
        End Try

        'Calling the next method

        LoadSaveGameDb()
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' Copies the percentage passed to ReportProgress onto the bar.
        ProgBarGameHash.Value = e.ProgressPercentage
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Forces the bar to full once the worker finishes, however the chain ended.
        ProgBarGameHash.Value = 100
    End Sub
    ''' <summary>
    ''' OleDb binds the ? placeholder by position, so the parameter name is only a label. Only the
    ''' first matching row is read. GameCategoryLists and countaGames run whether or not a row
    ''' matched and even after an error.
    ''' </summary>
    Public Sub LoadSaveGameDb()
        Try
            db.ConnectSAVDBeGames_SAVDB()
            db.CMD_SAVDB = New OleDbCommand("SELECT * FROM SvGLocation WHERE GameHash=?", db.STRCON_SAVDB)
            db.CMD_SAVDB.Parameters.AddWithValue("@GameHash", FileHash.Text)
            db.DR_SAVDB = db.CMD_SAVDB.ExecuteReader()
            If db.DR_SAVDB.Read Then
                GameHashInfos()
            End If
            db.ConnectionClose_SAVDB()
        Catch ex As Exception
            MsgBox("Message: BB01 " & ex.Message)
        Finally
            ' The Finally block closes the connection on the error path too.
            db.ConnectionClose_SAVDB()
        End Try
        GameCategoryLists()

        countaGames()

    End Sub
    ''' <summary>
    ''' Must run while DR_SAVDB is positioned on a row. Each column is converted implicitly to
    ''' String or Boolean, so a DBNull in any of these columns throws, and the exception surfaces as
    ''' the BB01 message in LoadSaveGameDb.
    ''' </summary>
    Public Sub GameHashInfos()
        GameTitleTx.Text = db.DR_SAVDB.Item("GameTitle")

        argumentTx.Text = db.DR_SAVDB.Item("Arguments")
        'Save folder #1
        SvFldrSwitch.Checked = db.DR_SAVDB.Item("SvFldrSwitch")
        OriginalSavePathTx.Text = db.DR_SAVDB.Item("OriginalSavePath")
        SaveFolderTx.Text = db.DR_SAVDB.Item("Folder")
        'Save folder #2
        SvFldrSwitch2.Checked = db.DR_SAVDB.Item("SvFldrSwitch2")
        OriginalSavePathTx2.Text = db.DR_SAVDB.Item("OriginalSavePath2")
        SaveFolderTx2.Text = db.DR_SAVDB.Item("Folder2")
        'Save folder #3
        SvFldrSwitch3.Checked = db.DR_SAVDB.Item("SvFldrSwitch3")
        OriginalSavePathTx3.Text = db.DR_SAVDB.Item("OriginalSavePath3")
        SaveFolderTx3.Text = db.DR_SAVDB.Item("Folder3")
        'Used SaveFile
        ActiveSaveFileSwitch.Checked = db.DR_SAVDB.Item("ActiveSaveFileSwitch")
        ActiveSavePathTx.Text = db.DR_SAVDB.Item("ActiveSavePath")
        'Registry Path
        RegSaveSwitch.Checked = db.DR_SAVDB.Item("ActiveRegSaveSwitch")
        RegSavePathTx.Text = db.DR_SAVDB.Item("ActiveRegSavePath")
    End Sub

    Private Sub OpenGameLocationDBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenGameLocationDBToolStripMenuItem.Click
        ' The search box is prefilled with the current title before the database window is shown.
        GameDbase.SearchBoxTx.Text = GameTitleTx.Text
        GameDbase.Show()
    End Sub

    Private Sub SkipHashChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkipHashChk.CheckedChanged
        If (SkipHashChk.Checked = True) Then
            ' "skipped" replaces the hash text. Unchecking restores tempstr, which is still empty
            ' if no hash has been computed yet.
            FileHash.Text = "skipped"
        ElseIf SkipHashChk.Checked = False Then
            FileHash.Text = tempstr
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows one of the two panels, marking the active button Blue and the other Navy.
        GameEnhancementPan.Visible = True
        RunBeforeGameStartsPan.Visible = False
        Button1.BackColor = Color.Blue
        Button2.BackColor = Color.Navy
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        GameEnhancementPan.Visible = False
        RunBeforeGameStartsPan.Visible = True
        Button1.BackColor = Color.Navy
        Button2.BackColor = Color.Blue
    End Sub

    Private Sub SGList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SGList.SelectedIndexChanged

    End Sub

    Private Sub CPUSet4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPUSet4.CheckedChanged
        If CPUSet4.Checked = True Then
            ' Realtime priority needs confirmation. Yes keeps CPUSet4 checked, and No selects
            ' CPUSet1 instead.
            Dim result1 As Integer = MessageBox.Show("using Realtime Priority might not add additional speed to your game and it will slowdown all applications running in background worst will hang... " & vbCrLf & "Use Real-Time Priority?", "CPU Priority", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If result1 = DialogResult.Yes Then
                CPUSet4.Checked = True
            ElseIf result1 = DialogResult.No Then
                CPUSet1.Checked = True
            End If
        End If
    End Sub

End Class
