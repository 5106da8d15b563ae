Imports System.ComponentModel
Imports System.IO

''' <summary>
''' Borderless window whose background matches its TransparencyKey, so only the controls are
''' visible. It downloads on load and again on each UPDATE click.
''' </summary>
Public Class Updater

    Private drag As Boolean
    Private mousex As Integer
    Private mousey As Integer

    Private Sub Launcher_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown 'Top bar move
        drag = True
        ' Stores the cursor's offset from the form's top-left corner so the form moves without
        ' jumping. Example: cursor X 500 with Left 420 gives 80; moving the cursor to 600 sets
        ' Left to 520.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
        ' The form is dimmed while dragged, and MouseUp restores full opacity.
        Me.TopMost = False
        Me.Opacity = 0.75
    End Sub

    Private Sub Launcher_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If drag Then
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
        End If
    End Sub

    Private Sub Launcher_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Me.Opacity = 1.0
        drag = False
    End Sub

    Private WithEvents downloader As New FileDownloader(False) ' Create a new FileDownloader with progress tracking support off

    ' Download method
    Public Sub DownloadNow()
        With downloader
            ' The list is emptied first so that repeated runs do not download earlier entries
            ' again.
            .Files.Clear() ' Clean the files currently set to be downloaded

            .LocalDirectory = Application.StartupPath ' Set the directory where the downloaded files will be saved

            ' Add all files from textbox
            For Each file As String In txtFilesToDownload.Lines
                .Files.Add(New FileDownloader.FileInfo(file))
            Next

            .Start() ' Start to download everything
        End With
    End Sub

    ' Button to start the download
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        DownloadNow()
    End Sub

    Private Sub downloader_StateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.StateChanged
        btnStart.Enabled = downloader.CanStart ' Enable the start button if downloading is not busy
        txtFilesToDownload.ReadOnly = downloader.IsBusy ' Disable the download list when download is started
        cbUseProgress.Enabled = Not downloader.IsBusy ' Disable progess checkbox when download is started
    End Sub

    Private Sub downloader_CalculationFileSizesStarted(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.CalculationFileSizesStarted
        lblStatus.Text = "Calculating file sizes..."
    End Sub

    Private Sub downloader_CalculationFileSize(ByVal sender As Object, ByVal fileNumber As Integer) Handles downloader.CalculatingFileSize
        lblStatus.Text = String.Format("Calculating file sizes - file {0} of {1}", fileNumber, downloader.Files.Count)
    End Sub

    Private Sub downloader_ProgressChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.ProgressChanged
        ' A ProgressBar throws when Value falls outside 0 to 100. Resume Next skips that
        ' assignment and still updates the label text.
        On Error Resume Next
        ' Current file progress
        pBarFileProgress.Value = downloader.CurrentFilePercentage(0) ' Display the percentage archived of the current file downloaded (only int value)
        lblFileProgressDetails.Text = String.Format("Downloaded {0} of {1} ({2}%)", FileDownloader.FormatSizeBinary(downloader.CurrentFileProgress, 2), FileDownloader.FormatSizeBinary(downloader.CurrentFileSize, 2), downloader.CurrentFilePercentage(0)) & String.Format(" - {0}/s", FileDownloader.FormatSizeBinary(downloader.DownloadSpeed, 2))

        If downloader.SupportsProgress Then
            ' Total files progress
            pBarTotalProgress.Value = downloader.TotalPercentage(0) ' Display the overall percentage archived
            lblTotalProgressDetails.Text = String.Format("Downloaded {0} of {1} ({2}%)", FileDownloader.FormatSizeBinary(downloader.TotalProgress, 2), FileDownloader.FormatSizeBinary(downloader.TotalSize, 2), downloader.TotalPercentage(0))
        End If
    End Sub

    Private Sub downloader_FileDownloadAttempting(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.FileDownloadAttempting
        lblStatus.Text = String.Format("Preparing {0}", downloader.CurrentFile.Path)
    End Sub

    Private Sub downloader_FileDownloadStarted(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.FileDownloadStarted
        lblStatus.Text = String.Format("Downloading {0}", downloader.CurrentFile.Path)
        lblFileSize.Text = String.Format("File size: {0}", FileDownloader.FormatSizeBinary(downloader.CurrentFileSize, 2))
        lblTargetPath.Text = String.Format("Saving to {0}\{1}", downloader.LocalDirectory, downloader.CurrentFile.Name)
    End Sub

    Private Sub downloader_Completed(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.Completed
        lblStatus.Text = String.Format("Download complete, downloaded {0} files.", downloader.Files.Count.ToString)
    End Sub

    Private Sub downloader_Canceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.Canceled
        lblStatus.Text = "Download(s) canceled"
        pBarFileProgress.Value = 0
        pBarTotalProgress.Value = 0
        lblFileProgressDetails.Text = "-"
        lblTotalProgressDetails.Text = "-"
        lblFileSize.Text = "-"
        lblTargetPath.Text = "-"
    End Sub

    Private Sub cbUseProgress_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbUseProgress.CheckedChanged
        ' Select if the FileDownloader will gather the progress details and file size of all files combined.
        downloader.SupportsProgress = cbUseProgress.Checked
    End Sub

    Private Sub Downloader_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        DownloadNow() ' Start download when the form loads

    End Sub

    Private Sub downloader_FileDownloadSucceeded(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.FileDownloadSucceeded

        ' This runs once per successfully downloaded file. If z7 is not found, the user is warned
        ' and the file stays packed.
        If My.Computer.FileSystem.FileExists(z7) Then
            ' Window style 0 hides the console, and True blocks this thread until the archiver
            ' exits. Quotes are stripped so the name stays one quoted argument, and -y answers
            ' prompts automatically.
            Shell("""" & z7 & """ e -p1234567 -y """ & IO.Path.Combine(downloader.LocalDirectory, downloader.CurrentFile.Name).Replace("""", "") & """", 0, True)
        Else
            MsgBox("7z.exe is missing,... cannot extract lincense!")
        End If

    End Sub

    ''' <summary>
    ''' With no border or control box, clicking the X label or the title closes the form.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, ActivityLbl.Click
        Me.Close()
    End Sub

    Private Sub updateBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles updateBtn.Click
        ActivityLbl.Focus()
        DownloadNow()
    End Sub
End Class
