' Holds the program's shared global state and helpers in one module. It covers paths built from
' settings, the registry and the startup folder, player progress and point-system fields, and
' screen-lock defaults. Its routines load images and make thumbnails, read hardware identifiers
' from network adapters and WMI, and hash text to MD5 hex. Sound and notification wrappers depend
' on soundswitch and MessageBoxIMG. A trial check compares a decrypted expiry date with the local
' clock in xr and then with network time in Lv2_xr, starting CalteLor.Timer3 on expiry. Module
' fields are initialized in declaration order on first use, so et, mt, todaysSpin and the server
' paths are computed once at that moment unless reassigned.
Imports System.Drawing.Drawing2D
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO
Module mod01
    ''' <summary>
    ''' Maps shell32's ExtractIconExA to the name ExtractIcon; the ByRef Integer parameters receive
    ''' the large and small icon handles, and nIcons sets how many icons to take starting at
    ''' nIconIndex.
    ''' </summary>
    Public Declare Function ExtractIcon Lib "shell32.dll" _
        Alias "ExtractIconExA" (ByVal lpszFile As String, _
        ByVal nIconIndex As Integer, ByRef phiconLarge As Integer, _
        ByRef phiconSmall As Integer, ByVal nIcons As Integer) As Integer
    Public licenseLevel As Integer = 0
    ''' <summary>
    ''' ProgrammedBy is the single Simple3Des instance behind every EncryptData and DecryptData call
    ''' here, so CloseLinker, et, mt and the trial messages all depend on its key.
    ''' </summary>
    Public ProgrammedBy As New Simple3Des("YOUR_ENCRYPTION_KEY")
    ''' <summary>
    ''' Read from My.Settings once at initialization; changing the settings later does not rebuild
    ''' GSsrvDbPath or GSsrvSysPath, which are concatenated from these fields.
    ''' </summary>
    Public GSserverFolder As String = My.Settings.IPSetting
    Public GSroot As String = "root"
    Public GSSaveMainFolder As String = My.Settings.MainFolder
    Public protroot As String = ".{CB1DFE3A-EDFF-4d1f-867D-8ADB02926F4B}"
    ''' <summary>
    ''' Each Shell Folders lookup passes Nothing as the default, so a missing value leaves the field
    ''' Nothing; these fields are untyped, so callers get whatever object the registry returns.
    ''' </summary>
    Public GetUserDesktop = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Desktop", Nothing)
    Public GetRegDoc = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Personal", Nothing)
    Public GetAppData = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "AppData", Nothing)
    Public GetLocalAppData = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Local AppData", Nothing)
    Public GetUserSaveGames = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "{4C5C32FF-BB9D-43B0-B5B4-2D72E54EAAA4}", Nothing)
    Public GetLocalLow = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "{A520A1A4-1780-4FF6-BD18-167343C5AF16}", Nothing)
    ''' <summary>
    ''' These three read machine-wide values under HKEY_LOCAL_MACHINE rather than the per-user hive
    ''' used above.
    ''' </summary>
    Public GetCommonDocuments = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Common Documents", Nothing)
    Public GetComDesktop = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Common Desktop", Nothing)
    Public GetCommonAppData = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", "Common AppData", Nothing)
    Public PrevRegSaveKey As String = Nothing
    Public PrevRegSaveFilePath As String = Nothing
    Public CalteLorVer As String = "CalteLor Ver.3.0.01302024"
    Public AddedSalt As String = "YOUR_SALT_HERE"
    Public A As Boolean = False
    ''' <summary>
    ''' Tool paths are resolved against Application.StartupPath, so they point beside the executable
    ''' whatever the current directory is.
    ''' </summary>
    Public RunActiveFileLinker As String = System.IO.Path.Combine(Application.StartupPath, "ActiveFileLinker.exe")
    Public RunGameMenu As String = System.IO.Path.Combine(Application.StartupPath, "GSGameMenu.exe")
    Public CheckSetup As String = System.IO.Path.Combine(Application.StartupPath, "CalteLor.exe.config")
    Public RunSetup As String = System.IO.Path.Combine(Application.StartupPath, "config.exe")
    Public GSTimer As String = System.IO.Path.Combine(Application.StartupPath, "GSTimer.exe")
    Public LicensePath As String = System.IO.Path.Combine(Application.StartupPath, "GSLicense.dat")
    Public RunReg As String = System.IO.Path.Combine(Application.StartupPath, "xReg.exe")
    Public z7 As String = System.IO.Path.Combine(Application.StartupPath, "7z.exe")
    Public RunCMDonLogout As String = System.IO.Path.Combine(Application.StartupPath, "logout.cmd")
    Public strUSERPROFILE = Environment.GetEnvironmentVariable("USERPROFILE")
    ''' <summary>
    ''' Depends on GetRegDoc being declared above it, because field initializers run top to bottom;
    ''' it is Nothing when the Documents value is absent.
    ''' </summary>
    Public initialdir As String = GetRegDoc
    Public constripfolder As Boolean = False
    Public aNetWorkPath As Boolean = False
    Public compname As String = SystemInformation.ComputerName
    Public ExMessage As Boolean = False
    ''' <summary>
    ''' 64 characters: both letter cases, digits, hyphen and underscore.
    ''' </summary>
    Public ReadOnly ValidChars As String = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789-_"
    Public dbp As String = "09000000000"
    Public uname As String = SystemInformation.UserName
    Public spcr As String = " "
    ''' <summary>
    ''' QT and BkS are the double-quote and backslash characters used when assembling command lines;
    ''' DBkS supplies the leading pair of a UNC path.
    ''' </summary>
    Public QT As String = Chr(34)
    Public BkS As String = Chr(92)
    Public DBkS As String = "\\"
    ''' <summary>
    ''' cmdshell followed by GSLnker gives "cmd.exe /c mklink /d " for directory links, while
    ''' GSFileLnker leaves out /d for file links; callers append the link and target.
    ''' </summary>
    Public cmdshell As String = "cmd.exe" & spcr
    Public GSLnker As String = "/c mklink /d "
    Public GSFileLnker As String = "/c mklink "
    Public GSaccounts As String = "\Accounts\"
    ''' <summary>
    ''' Encrypted once at startup, so every use sees the same ciphertext of "//close".
    ''' </summary>
    Public CloseLinker As String = ProgrammedBy.EncryptData("//close")
    ''' <summary>
    ''' Path.Combine returns its second argument unchanged when that argument is rooted, so with an
    ''' absolute ExecutablePath this is just the executable's path.
    ''' </summary>
    Public LannoVoLite As String = System.IO.Path.Combine(Application.StartupPath, Application.ExecutablePath)
    Public screenWidth As Integer = Screen.PrimaryScreen.Bounds.Width
    Public screenHeight As Integer = Screen.PrimaryScreen.Bounds.Height
    ''' <summary>
    ''' Integer / Integer gives a Double that is then rounded to even on assignment, so 1080 gives
    ''' 540 and 1081 gives 540.5, which rounds to 540.
    ''' </summary>
    Public HalfscreenHeight As Integer = Screen.PrimaryScreen.Bounds.Height / 2
    ''' <summary>
    ''' With IPSetting "srv" and MainFolder "Games", this becomes "\\srv\Games\root" followed by
    ''' protroot and "\Dbase"; GSsrvSysPath differs only in the last segment.
    ''' </summary>
    Public GSsrvDbPath As String = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot & "\Dbase"
    Public GSsrvSysPath As String = DBkS & GSserverFolder & BkS & GSSaveMainFolder & BkS & GSroot & protroot & "\system"
    Public screenBounds As Rectangle = Screen.PrimaryScreen.Bounds
    Public workingArea As Rectangle = Screen.PrimaryScreen.WorkingArea
    ''' <summary>
    ''' A 1080-high screen with a 1040-high working area gives 40; it is 0 when the taskbar sits at
    ''' a side or auto-hides.
    ''' </summary>
    Public taskbarHeight As Integer = screenBounds.Height - workingArea.Height
    '-------------------------START UP ENVIRONMENT-----------------------------
    Public LINKALLSAVEGAMES As Boolean = False
    Public MultiLogin As Boolean = False
    Public forcedlogout As Boolean = False
    ''' <summary>
    ''' Resets per-player progress and item fields before another player's data is used. Level,
    ''' PointBoostItem and MaxBoostItemMerge become 1, MyRank becomes "Newbie", and the rest become
    ''' zero, empty or False. The LevelLv, Rank and MaxItemMerge tables are left untouched.
    ''' </summary>
    Public Sub Devariable()
        MyPoints = 0
        MyMinuteProgress = 0
        MyMainProgress = 0
        MyLevel = 1
        PlayedMinutes = 0
        MyRank = "Newbie"
        MyRanking = 0
        RankNumber = 0
        PlayedHours = 0
        lastSpinDate = ""
        AdminItemShopAccess = False
        sendItemType = 0
        AdminShopMode = False
        SpeedupTimerItem = 0
        PointBoostItem = 1
        RankPts = 0
        BoostItemEnabled = False
        BoostItemMerge = 0
        MaxBoostItemMerge = 1
    End Sub
    '--------------------------LICENSE--------------------------
    Public isActive As Boolean = False
    Public ActivCode As String = "Empty"
    Public Actcode As String = "Empty"
    Public RegOwner As String = "none"
    ''' <summary>
    ''' clicksound only plays when soundswitch is on; the notice itself is always shown modally.
    ''' </summary>
    Public Sub ReActMsg()
        clicksound()
        MessageBox.Show("This Software is a FREE TRIAL, if you want to remove this message and the countdown in every startup pls. activate this software, Thanks!", "FREE TRIAL VERSION", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
    End Sub

    ''' <summary>
    ''' Loads an image the way Image.FromFile does, but reads the file first through managed file
    ''' access, which Mono maps for \\host\share and backslash paths (Image.FromFile hands the
    ''' raw name to libgdiplus), and leaves the file unlocked.
    ''' </summary>
    Public Function ImageFromFile(ByVal path As String) As Image
        ' The MemoryStream is not disposed because an image created from a stream needs that
        ' stream for as long as the image lives.
        Return Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(path)))
    End Function

    ''' <summary>
    ''' The name of a game's run-first script: "Foo.EXE" or "Foo.bat" with ".cmd" gives
    ''' "Foo_Run.cmd", whatever the program's extension.
    ''' </summary>
    Public Function RunScriptPath(ByVal program As String, ByVal extension As String) As String
        ' The directory part is kept, so " C:\Games\Foo.exe" becomes "C:\Games\Foo_Run.cmd";
        ' extension must include its leading dot.
        Return IO.Path.ChangeExtension(program.Trim, Nothing) & "_Run" & extension
    End Function

    ''' <summary>
    ''' Scales so the longer side equals ThumbnailMax and keeps the aspect ratio. With ThumbnailMax
    ''' 200, 800x600 gives 200x150, 600x800 gives 150x200, and a square falls to the Else branch as
    ''' 200x200. Unlike ImageFromFile, this opens the source with Image.FromFile, so the file stays
    ''' locked until the final Dispose.
    ''' </summary>
    Sub CreateThumbnail(ThumbnailMax As Integer, OriginalImagePath As String, ThumbnailImagePath As String)
        Dim image As Image = Image.FromFile(OriginalImagePath)
        Dim imgHeight As Single = image.Height
        Dim imgWidth As Single = image.Width

        Dim thumbWidth As Integer, thumbHeight As Integer
        If (imgHeight > imgWidth) Then
            thumbHeight = ThumbnailMax
            ' CInt rounds halves to even, so a computed 150.5 becomes 150.
            thumbWidth = CInt((imgWidth / imgHeight) * ThumbnailMax)
        Else
            thumbWidth = ThumbnailMax
            thumbHeight = CInt((imgHeight / imgWidth) * ThumbnailMax)
        End If

        Dim bmp As New Bitmap(thumbWidth, thumbHeight)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
        g.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
        g.DrawImage(image, 0, 0, thumbWidth, thumbHeight)
        ' Saved through managed file access, which Mono maps for share paths; PNG is what
        ' Save(path) writes for a new Bitmap.
        Using file As IO.Stream = IO.File.Create(ThumbnailImagePath)
            bmp.Save(file, Imaging.ImageFormat.Png)
        End Using
        ' Disposing the source image unlocks its file.
        g.Dispose()
        bmp.Dispose()
        image.Dispose()
    End Sub
    ''' <summary>
    ''' The decrypted text is implicitly converted with the current culture's date rules; text that
    ''' cannot be parsed throws while the module is initializing.
    ''' </summary>
    Public et As DateTime = ProgrammedBy.DecryptData(GSFDate)
    ''' <summary>
    ''' et2 is the private copy that xr and Lv2_xr compare against.
    ''' </summary>
    Dim et2 As DateTime = et
    ''' <summary>
    ''' Skips PPP, loopback and tunnel adapters, and skips blank addresses and the excluded
    ''' constant. It returns the second collected address when there are two or more, the only one
    ''' when there is one, and an empty string when there are none or anything throws. Order follows
    ''' GetAllNetworkInterfaces, so with Ethernet listed before Wi-Fi the Wi-Fi address is returned.
    ''' </summary>
    Public Function getMacAddress() As String
        Try
            Dim AllNetWorkInterfaces As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()
            Dim ListofMacAddress As New List(Of String)()
            For Each i As NetworkInterface In AllNetWorkInterfaces
                Select Case i.NetworkInterfaceType
                    Case NetworkInterfaceType.Ppp, NetworkInterfaceType.Loopback, NetworkInterfaceType.Tunnel
                    Case Else
                        ' PhysicalAddress.ToString yields uppercase hex digits with no separators.
                        Dim tempMac As String = i.GetPhysicalAddress().ToString()
                        If Not String.IsNullOrEmpty(tempMac) AndAlso tempMac <> "00000000000000E0" Then
                            ListofMacAddress.Add(tempMac)
                        End If
                End Select
            Next
            If ListofMacAddress.Count > 1 Then
                Return ListofMacAddress(1)
            Else
                If ListofMacAddress.Count = 1 Then
                    Return ListofMacAddress(0)
                Else
                    Return String.Empty
                End If
            End If
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function
    ''' <summary>
    ''' Uses late-bound WMI to join the SerialNumber of every Win32_BaseBoard instance with ", ".
    ''' Substring(2) drops the leading separator, so two boards give "A, B" and none gives "". WMI
    ''' errors are not caught and reach the caller.
    ''' </summary>
    Public Function SystemSerialNumber() As String
        Dim wmi As Object, info As Object, s As String
        wmi = GetObject("WinMgmts:")
        s = ""
        For Each info In wmi.InstancesOf("Win32_BaseBoard")
            s &= ", " & info.SerialNumber
        Next
        If s.Length > 0 Then s = s.Substring(2)
        Return s
    End Function
    ''' <summary>
    ''' Same join pattern over Win32_Processor, so a two-socket machine returns both ProcessorId
    ''' values separated by ", ".
    ''' </summary>
    Public Function CpuId() As String
        Dim strComputer = "."
        Dim objWMIService = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & strComputer & "\root\cimv2")
        Dim objItems = objWMIService.ExecQuery("Select * from Win32_Processor")
        Dim CpuUniqueKey = "" 'CPU id
        For Each objItem In objItems
            CpuUniqueKey = CpuUniqueKey & ", " & objItem.ProcessorId
        Next
        If CpuUniqueKey.Length > 0 Then CpuUniqueKey = CpuUniqueKey.Substring(2)
        Return CpuUniqueKey
    End Function
    ''' <summary>
    ''' Hashes the bytes from Encoding.Default, so non-ASCII text can hash differently under another
    ''' code page; the result is 32 lowercase hex characters, "abc" giving
    ''' 900150983cd24fb0d6963f7d28e17f72.
    ''' </summary>
    Function MD5Hasher(ByVal input As String) As String
        Dim hash() As Byte
        hash = System.Security.Cryptography.MD5.Create().ComputeHash(System.Text.Encoding.Default.GetBytes(input))
        Dim build As New System.Text.StringBuilder()
        For i As Integer = 0 To hash.Length - 1
            build.Append(hash(i).ToString("x2"))
        Next
        Return build.ToString()
    End Function
    '--------------network sync time delimlator---------------------
    Public atupdt As Boolean = False
    ''' <summary>
    ''' The current time is formatted with the decrypted GSFDate text as the pattern and converted
    ''' back to DateTime once at initialization; it does not advance while the program runs.
    ''' </summary>
    Dim mt As DateTime = Format(Now, ProgrammedBy.DecryptData(GSFDate))
    ''' <summary>
    ''' When et2 is earlier than mt, it plays the error sound, starts CalteLor.Timer3 and shows the
    ''' decrypted GSTrialMsg; Lv2_xr runs afterward in either case.
    ''' </summary>
    Public Sub xr()
        If et2 < mt Then
            errorsound()
            CalteLor.Timer3.Enabled = True
            CalteLor.Timer3.Start()
            MsgBox(ProgrammedBy.DecryptData(GSTrialMsg))
        End If
        Lv2_xr()
    End Sub
    Public Sub Lv2_xr()
        ' Comparing a String with Nothing in Visual Basic treats Nothing as "", so this tests for
        ' non-empty text; each Daytime.GetTime below is a separate call.
        If CStr(Daytime.GetTime()) <> Nothing Then
            Try
                ' The network time is shifted by 8 hours, then passed through the same pattern and
                ' conversion as mt so the two compare on equal terms.
                Dim netTime As DateTime = Format(Daytime.GetTime.AddHours(8), ProgrammedBy.DecryptData(GSFDate))
                ' The clock is set only when atupdt is on and the values differ, and it receives
                ' the unshifted GetTime value.
                If atupdt Then
                    If mt <> netTime Then
                        Daytime.SetWindowsClock(Daytime.GetTime)
                    End If
                End If
                ' On expiry it also sets SXP, which nothing in this module clears again.
                If et2 < netTime Then
                    SXP = True
                    errorsound()
                    CalteLor.Timer3.Enabled = True
                    CalteLor.Timer3.Start()
                    MessageBox.Show(ProgrammedBy.DecryptData("GkJnhiVGTP8m>,^/Npo#\:c-Z`P}4[BMrq*<hFb!P,2R"), "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Catch ex As Exception
                ' Any parse, format or conversion exception in this block is reported as a
                ' date-format message instead of propagating.
                MsgBox("Please Check your Date Format: " & ex.Message)
            End Try
        End If
    End Sub
    '----------------------------network time delimilator over------------------
    Dim soundpath As String = Application.StartupPath & "\Sounds\default\"
    ''' <summary>
    ''' Off by default, so every sound routine below stays silent until something sets it.
    ''' </summary>
    Public soundswitch As Boolean = False
    ''' <summary>
    ''' Every sound routine follows this shape: nothing happens when soundswitch is off or the file
    ''' is missing. My.Computer.Audio.Play plays in the background by default, and a new call stops
    ''' whatever is playing.
    ''' </summary>
    Public Sub savesound()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "savesound.wav") Then
                My.Computer.Audio.Play(soundpath & "savesound.wav")
            End If
        End If
    End Sub
    Public Sub popup()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "popup.wav") Then
                My.Computer.Audio.Play(soundpath & "popup.wav")
            End If
        End If
    End Sub
    Public Sub dingsound()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "ding.wav") Then
                My.Computer.Audio.Play(soundpath & "ding.wav")
            End If
        End If
    End Sub
    Public Sub clicksound()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "click.wav") Then
                My.Computer.Audio.Play(soundpath & "click.wav")
            End If
        End If
    End Sub
    Public Sub PopupSound()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "chimes.wav") Then
                My.Computer.Audio.Play(soundpath & "chimes.wav")
            End If
        End If
    End Sub
    Public Sub RedeemitemSound()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "redeemed.wav") Then
                My.Computer.Audio.Play(soundpath & "redeemed.wav")
            End If
        End If
    End Sub
    Public Sub CoinSound()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "CoinSound.wav") Then
                My.Computer.Audio.Play(soundpath & "CoinSound.wav")
            End If
        End If
    End Sub
    Public Sub Coindrops()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "coindrops.wav") Then
                My.Computer.Audio.Play(soundpath & "coindrops.wav")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Used by xr, Lv2_xr and MSGBoxError, so trial and error paths are silent when soundswitch is
    ''' off.
    ''' </summary>
    Public Sub errorsound()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "Error1.wav") Then
                My.Computer.Audio.Play(soundpath & "Error1.wav")
            End If
        End If
    End Sub
    Public Sub idleshutdown()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "idleshutdown.wav") Then
                My.Computer.Audio.Play(soundpath & "idleshutdown.wav")
            End If
        End If
    End Sub
    Public Sub spinSound()
        If soundswitch Then
            If My.Computer.FileSystem.FileExists(soundpath & "spin.wav") Then
                My.Computer.Audio.Play(soundpath & "spin.wav")
            End If
        End If
    End Sub
    '----------------------player ------------------------------------------
    Public MyPoints As Double = 0
    Public MyMinuteProgress As Integer = 0
    Public MyMainProgress As Integer = 0
    Public MyLevel As Integer = 1
    Public PlayedMinutes As Integer = 0
    Public MyRank As String = False 'RANKING DESCRIPTION
    ''' <summary>
    ''' Visual Basic array bounds are upper indices, so LevelLv and MaxItemMerge hold 102 entries (0
    ''' to 101) and the Rank tables hold 43 (0 to 42).
    ''' </summary>
    Public LevelLv(101) As Double
    Public Rank(42) As String
    Public RankLv(42) As Integer
    Public RankPoints(42) As Double
    Public MyRanking As Integer = 0
    Public RankNumber As Integer = 0
    Public PlayedHours As Integer = 0
    Public PlerSendrankReq As Integer = 41
    Public PlerSendrankReqchk As Boolean = False
    '----------------------PointSys var -------------------------
    Public ActivateMonitorLogs As Boolean = False
    Public LogCounter As Integer = 0
    Public LogInOutDelay As Integer = 0
    Public PublicName As String = "[Public]"
    Public EnablingLogin As Integer = 10
    Public OnlineCheck As Boolean = False
    Public lastplayed As String = ""
    Public PointSystem As Boolean = False
    Public MyPointSystem As Boolean = False
    Public ProgressBarTimeLimit As Integer = 10
    Public PointsPerComplete As Double = 0
    Public SysPointsPerComplete As Double = 0
    Public PanelProgressSize As Integer = 170
    Public AdminItemShopAccess As Boolean = False
    Public PendingItems As Integer = 0
    Public SeenPendingItems As Integer = 0
    Public Reminded As Boolean = False
    ''' <summary>
    ''' Selects between the NotifMsg form and a plain MsgBox in the notification routines below.
    ''' </summary>
    Public MessageBoxIMG As Boolean = False
    ''' <summary>
    ''' Re-reads Today and TimeOfDay on every access and converts each with the current culture. The
    ''' date part prints without a time and the time part without a date, giving "[date] time".
    ''' </summary>
    Public ReadOnly Property strDATETIMELOG As String
        Get
            Return "[" & Today & "] " & TimeOfDay
        End Get
    End Property
    Public TemporaryOwnersName As Boolean = False
    Public sendItemType As Integer = 0
    Public AdminShopMode As Boolean = False
    Public SpeedupTimerItem As Integer = 0
    Public PointBoostItem As Integer = 1
    Public RankPts As Double = 0
    Public LevelHardProgress As Boolean = False
    Public RankPointsEnabled As Boolean = True
    Public EnableRankDown As Boolean = False
    Public RankExpDownPH As Integer = 0
    Public HoursAbsent As Integer = 0
    Public LevelRequiredItem As Integer = 0
    Public TimeDurationItem As Integer = 0
    Public BoostItemEnabled As Boolean = False
    Public BoostItemMerge As Integer = 0
    Public MaxBoostItemMerge As Integer = 1
    Public MaxItemMerge(101) As Integer
    Public ChestRewards As Boolean = False
    Public Referral As Boolean = False
    Public SXP As Boolean = False
    '-----------------------DAILY SPIN------------------------------------
    Public lastSpinDate As String = ""
    Public myDate As DateTime = DateTime.Now
    ''' <summary>
    ''' Fixed when the module initializes, so it keeps the start day if the program runs past
    ''' midnight; "/" in a custom format is replaced by the culture's date separator.
    ''' </summary>
    Public todaysSpin As String = myDate.ToString("MM/dd/yyyy")
    Public DailySpinrankReq As Integer = 0
    Public levReq2Spint As Integer = 0
    Public showAnnouncement As Boolean = False
    Public enableDailySpin As Boolean = False
    Public EnableSpinCharging As Boolean = False
    Public DailySpinMaxChargeNum As Integer = 0
    ''' <summary>
    ''' The title is set even on the MsgBox path, where only the text is shown. The form path shows
    ''' red text on black at 0.9 opacity and then sets it to 1.
    ''' </summary>
    Public Sub MSGBoxError(ByVal MSGTXT As String, ByVal Title As String)
        NotifMsg.NotifTitleLbl.Text = Title
        errorsound()
        If MessageBoxIMG = True Then
            NotifMsg.Opacity = 0.9
            NotifMsg.MSGLbl.ForeColor = Color.Red
            NotifMsg.MSGLbl.BackColor = Color.Black
            NotifMsg.MSGLbl.Text = MSGTXT
            NotifMsg.Show()
            NotifMsg.Opacity = 1
        Else
            MsgBox(MSGTXT)
        End If
    End Sub
    ''' <summary>
    ''' After Show, opacity is set to 0, unlike MSGBoxError, which ends at 1.
    ''' </summary>
    Public Sub MSGBoxNotif(ByVal MSGTXT As String, ByVal Title As String)
        NotifMsg.NotifTitleLbl.Text = Title
        PopupSound()
        If MessageBoxIMG = True Then
            NotifMsg.MSGLbl.ForeColor = Color.AntiqueWhite
            NotifMsg.MSGLbl.BackColor = Color.Black
            NotifMsg.MSGLbl.Text = MSGTXT
            NotifMsg.Show()
            NotifMsg.Opacity = 0
        Else
            MsgBox(MSGTXT)
        End If
    End Sub
    ''' <summary>
    ''' Plays no sound and has no MsgBox fallback, so nothing appears when MessageBoxIMG is off;
    ''' opacity is set before Show.
    ''' </summary>
    Public Sub MSGBoxNotif2(ByVal MSGTXT As String, ByVal Title As String)
        NotifMsg.NotifTitleLbl.Text = Title
        If MessageBoxIMG = True Then
            NotifMsg.MSGLbl.ForeColor = Color.AntiqueWhite
            NotifMsg.MSGLbl.BackColor = Color.Black
            NotifMsg.MSGLbl.Text = MSGTXT
            NotifMsg.Opacity = 0
            NotifMsg.Show()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as MSGBoxNotif, with the redeem sound instead of chimes.
    ''' </summary>
    Public Sub RedeemMSGBoxNotif(ByVal MSGTXT As String, ByVal Title As String)
        NotifMsg.NotifTitleLbl.Text = Title
        RedeemitemSound()
        If MessageBoxIMG = True Then
            NotifMsg.MSGLbl.ForeColor = Color.AntiqueWhite
            NotifMsg.MSGLbl.BackColor = Color.Black
            NotifMsg.MSGLbl.Text = MSGTXT
            NotifMsg.Show()
            NotifMsg.Opacity = 0
        Else
            MsgBox(MSGTXT)
        End If
    End Sub
    ''' <summary>
    ''' Same flow as MSGBoxNotif, except that it also puts a fixed starting value in TimerLbl before
    ''' the form is shown.
    ''' </summary>
    Public Sub ShutdownNotif(ByVal MSGTXT As String, ByVal Title As String)
        NotifMsg.NotifTitleLbl.Text = Title
        idleshutdown()
        If MessageBoxIMG = True Then
            NotifMsg.MSGLbl.ForeColor = Color.AntiqueWhite
            NotifMsg.MSGLbl.BackColor = Color.Black
            NotifMsg.MSGLbl.Text = MSGTXT
            NotifMsg.TimerLbl.Text = 107
            NotifMsg.Show()
            NotifMsg.Opacity = 0
        Else
            MsgBox(MSGTXT)
        End If
    End Sub
    ''' <summary>
    ''' Swaps the tray icon to SkinThemes.ActivityIcon on every call and reuses the single
    ''' MonitoringLinkFolders form, replacing its previous text.
    ''' </summary>
    Public Sub MSGLinkFolders(ByVal MSGTXT As String)
        CalteLor.NotifyIcon1.Icon = New Icon(SkinThemes.ActivityIcon)
        savesound()
        MonitoringLinkFolders.infoLbl.Text = MSGTXT
        MonitoringLinkFolders.Show()
    End Sub
    ''' <summary>
    ''' The counter advances only while logging is on, so the third logged call reads "3 - text".
    ''' Selecting the last character and calling ScrollToCaret keeps the newest line in view.
    ''' </summary>
    Public Sub MonitorLog(ByVal LinkInfo As String)
        If ActivateMonitorLogs = True Then
            LogCounter += 1
            MonitorLogs.Logs.Text = MonitorLogs.Logs.Text & LogCounter & " - " & LinkInfo & Environment.NewLine
            MonitorLogs.Logs.Select(MonitorLogs.Logs.TextLength - 1, 1)
            MonitorLogs.Logs.ScrollToCaret()
        End If
    End Sub
#Region "instance hided system"
    ''' <summary>
    ''' These flags and sizes only hold defaults; nothing in this module reads them.
    ''' </summary>
    Public StratchWP As Boolean = True
    Public ShowGameMenu As Boolean = True
    Public xCount As Integer = 0
    Public xWallaper As Integer = 1
    Public xWallaperTimer As Integer = 0
    Public WPopacity As Integer = 1
    Public sidepanelscreenlock As Integer = 10
    Public PerPCWallpaper As Boolean = True
    Public ShowPCName As Boolean = False
    Public LockScreen As Boolean = True
    Public PublicScreenSaver As Boolean = True
    Public screensaveronly As Boolean = False
    Public AutoHideSideUnlock As Boolean = True
    Public StartpanelShown As Boolean = True
    Public PBAutoSaveChk As Boolean = True
    Public PBAutoSaveRegNum As Integer = 60
    Public CoverChanged As Boolean = False
    Public ChangeableCover As Boolean = False
    Public CoveOrientationPortrait As Boolean = True
    Public MainMenuWidth As Integer = 250
    Public MainMenuHeigth As Integer = 311
    Public ScreenLockerSideLoginType As Boolean = False
    Public AutoShutdown As Boolean = False
    Public AutoShutdownMinuteTimer As Integer = 15
    Public SCRSVR As Integer = 15
    Public AutoLogShutdown As String = ""
    Public AskToLogoutShutdown As Boolean = False
#End Region
End Module
