''' <summary>
''' The trial's hidden values and the licence update.
''' </summary>
Module TrialLicense
    ''' <summary>
    ''' The trial date, encrypted with ProgrammedBy. mod01 reads it as a date and also uses it as
    ''' a Format pattern.
    ''' </summary>
    Public GSFDate As String = "eZQQNiuXPWCWC3qG/HzC9a1mCcEaQM/V"
    ''' <summary>
    ''' The trial message (encrypted), shown by xr once the trial date has passed. Empty here.
    ''' </summary>
    Public GSTrialMsg As String = ""

    ''' <summary>
    ''' Downloads the owner's licence through the Updater, like CalteLorUpdate does for the program.
    ''' </summary>
    Public Sub DGSLUpdate(ByVal owner As String)
        If My.Computer.FileSystem.FileExists(z7) Then
            Updater.downloadfileLbl.Text = "License update..."
            Updater.txtFilesToDownload.Text = "https://downloads.example/gamesavemanager/license/" & owner & ".7z"
            Updater.ActivityLbl.Text = "LICENSE UPDATE"
            Updater.Show()
        Else
            MsgBox("7z.exe is missing, license cannot be extracted!")
        End If
    End Sub
End Module
