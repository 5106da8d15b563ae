''' <summary>
''' Holds the look shared by every form (theme folder paths, colour integers, fonts and preloaded
''' button images) and pushes it onto each form's controls. The path, font and image fields are
''' built once, in declaration order, when the module is first touched, so the theme folder is taken
''' from CalteLor's theme label at that moment. ApplyThemes sets the main form's width and then
''' calls ForceSkin, which reskins the forms one after another. The per-form routines only read the
''' shared fields, so colours must be assigned and theme files must exist before they run.
''' </summary>
Module SkinThemes

#Region "Apply Themes"
    ''' <summary>
    ''' Read once at module start-up; changing the label afterwards moves neither SelectedTheme,
    ''' ButtonTheme nor the preloaded images, which are all built from this value.
    ''' </summary>
    Public DefaultTheme As String = CalteLor.DefaultThemeLbl.Text
    Public RootPathTheme As String = IO.Path.Combine(Application.StartupPath, "Themes") & IO.Path.DirectorySeparatorChar
    ''' <summary>
    ''' Ends in the directory separator (a backslash on Windows) so file names append directly. For
    ''' example, startup path C:\App with theme Dark gives C:\App\Themes\Dark\PortratMain.png.
    ''' </summary>
    Public SelectedTheme As String = IO.Path.Combine(RootPathTheme, DefaultTheme) & IO.Path.DirectorySeparatorChar
    ''' <summary>
    ''' Button images come from a btns subfolder of the chosen theme, and every imgfile_ field below
    ''' is loaded from here with its file name appended.
    ''' </summary>
    Public ButtonTheme As String = IO.Path.Combine(RootPathTheme, DefaultTheme, "btns") & IO.Path.DirectorySeparatorChar

    ''' <summary>
    ''' Landscape gets a fixed 500-pixel width and portrait gets MainMenuWidth; every form is then
    ''' reskinned through ForceSkin.
    ''' </summary>
    Public Sub ApplyThemes(Themes As String, ByVal portrait As Boolean)

        ' Portrait or landscape width
        If portrait = True Then
            CalteLor.Width = MainMenuWidth
        ElseIf portrait = False Then
            CalteLor.Width = 500
        End If

        ForceSkin()
    End Sub
    ''' <summary>
    ''' Pins the main form to the bottom-right corner just above the taskbar; e.g. a 1920x1080
    ''' screen, a 300x311 form and a 40-pixel taskbar give (1620, 729). When CoverChanged is set the
    ''' form stays where it is.
    ''' </summary>
    Sub CalteLorLocation()
        If CoverChanged = False Then
            CalteLor.Location = New Point(screenWidth - CalteLor.Size.Width, screenHeight - CalteLor.Size.Height - taskbarHeight)
        End If
    End Sub

#End Region

#Region "Force Skin All Forms"
    ''' <summary>
    ''' All forms are skinned in a fixed order inside one Try: if a theme file is missing,
    ''' Image.FromFile throws, the message box shows it, and every form after the failing one keeps
    ''' its old look.
    ''' </summary>
    Public Sub ForceSkin()
        Try
            ' Force Skin forms...
            forceskinCalteLor()
            forceskinStartPanel()
            forceskinRegister()
            ForceMonitoringLinkFolders()
            forceupdater()
            ForceNotificationMessage()
            forcescreenunlock()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Colours and fonts always apply to the main form's controls; its background images and the
    ''' portrait positions are applied only while CoverChanged is False, so a user-chosen cover is
    ''' kept.
    ''' </summary>
    Sub forceskinCalteLor()

        'Label app name
        If A = True Then
            ' The app label is rewritten only when the theme is not the one named DefaultTheme.
            If Not DefaultTheme = "DefaultTheme" Then
                CalteLor.LannovoLauncherV2.Text = "GameSave" & vbNewLine & "Manager"
            End If
        End If

        CalteLor.XcloseBtn.ForeColor = Color.FromArgb(QColor3)  'close btn
        CalteLor.XminBtn.ForeColor = Color.FromArgb(QColor3) 'minimize btn
        CalteLor.nameLbl.ForeColor = Color.FromArgb(QColor4) 'active user
        CalteLor.LoginBtn.ForeColor = Color.FromArgb(QColor3) 'login btn
        CalteLor.RegisterBtn.ForeColor = Color.FromArgb(QColor3) 'register btn
        CalteLor.SettingsBtn.ForeColor = Color.FromArgb(QColor3) 'settings btn
        CalteLor.LogoutBtn.ForeColor = Color.FromArgb(QColor3)  'logout btn
        CalteLor.ActivateBtn.ForeColor = Color.FromArgb(QColor3) 'activate btn
        CalteLor.nameLbl.ForeColor = Color.FromArgb(QColor4) 'activeuser label
        CalteLor.LannovoLauncherV2.ForeColor = Color.FromArgb(QColor4) 'app label
        CalteLor.ProgressTitle.ForeColor = Color.FromArgb(QColor5) 'progress title label
        CalteLor.progressinfotxt.ForeColor = Color.FromArgb(QColor5) 'progress info label
        CalteLor.PrcntageLbl.ForeColor = Color.FromArgb(QColor5) 'percentage label
        CalteLor.ProgressBar1.ForeColor = Color.FromArgb(QColor6)  'progressbar1 label
        CalteLor.AccSetSubBtn.ForeColor = Color.FromArgb(QColor3) 'account sub btn
        CalteLor.SaveSetSubBtn.ForeColor = Color.FromArgb(QColor3) 'save manager sub btn
        CalteLor.Settings.ForeColor = Color.FromArgb(QColor3) 'settings sub btn

        'Text Box
        CalteLor.usernamebox.ForeColor = Color.FromArgb(QColor7) 'foreground color
        CalteLor.passwordbox.ForeColor = Color.FromArgb(QColor7) ' foreground color

        CalteLor.usernamebox.BackColor = Color.FromArgb(QColor8) 'background color
        CalteLor.passwordbox.BackColor = Color.FromArgb(QColor8) ' background color

        CalteLor.LannovoLauncherV2.Font = MyFontSetIBold12 'set font style
        CalteLor.progressinfotxt.Font = MyFontSet 'set font style

        If Not CoverChanged Then

            ' when client changed wall paper, theme changer shouldnt work
            CalteLor.BackgroundImage = Image.FromFile(SelectedTheme & "PortratMain.png")
            CalteLor.LoginPanel.BackgroundImage = Image.FromFile(SelectedTheme & "LoginPanel.png")

            'relocate the logout/settings
            CalteLor.SettingsBtn.Location = CalteLor.RegisterBtn.Location  'change to portrait(normal)
            ' Like SettingsBtn above, ActivateBtn copies a sibling's current position, so the
            ' result depends on where LogoutBtn already sits when this runs.
            CalteLor.ActivateBtn.Location = CalteLor.LogoutBtn.Location
            CalteLor.XcloseBtn.Location = New Point(117, 9)
            CalteLor.XminBtn.Location = New Point(117, 27)
            CalteLor.nameLbl.Location = New Point(6, 82)
            CalteLor.StatusPn.Location = New Point(15, 100)
            CalteLor.XcloseBtn.Font = New Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte)) 'set font style'

        End If

        ' Set again outside the CoverChanged check so the status panel lands at (15, 100) in both
        ' cases; the client area is then fixed at MainMenuWidth by 311.
        CalteLor.StatusPn.Location = New Point(15, 100)
        CalteLor.ClientSize = New Size(MainMenuWidth, 311) ' default portrait
        ' The previous settings-panel image is held and disposed only after the new one is
        ' assigned, so the panel never refers to a disposed image.
        Dim oldSettingsImage As Image = CalteLor.SettingsPanel.BackgroundImage
        CalteLor.SettingsPanel.BackgroundImage = Image.FromFile(SelectedTheme & "LoginPanel.png") ' Setting panel portrait
        If oldSettingsImage IsNot Nothing Then oldSettingsImage.Dispose()

        'Login Button - default 
        CalteLor.LoginBtn.BackgroundImage = imgfile_MsLeave

        'Settings -default 
        CalteLor.AccSetSubBtn.BackgroundImage = imgfile_MsLeave
        ' The imgfile_ images are assigned by reference, so many buttons across forms show the
        ' very same Image object; disposing it through one button would affect all of them.
        CalteLor.SaveSetSubBtn.BackgroundImage = imgfile_MsLeave
        CalteLor.Settings.BackgroundImage = imgfile_MsLeave
        CalteLor.LogoutBtn.BackgroundImage = imgfile_MsLeaveLogout
        CalteLor.ActivateBtn.BackgroundImage = imgfile_MsLeaveLogout
        CalteLor.RegisterBtn.BackgroundImage = imgfile_MsLeaveSettings
        CalteLor.SettingsBtn.BackgroundImage = imgfile_MsLeaveSettings

        ' Force Set Font Style Progress Title
        CalteLor.ProgressTitle.Font = MyFontSet

    End Sub

    ''' <summary>
    ''' StartPanel gets its own background plus the idle start-button image, with its labels
    ''' coloured from QColor4, QColor10 and QColor9.
    ''' </summary>
    Sub forceskinStartPanel()
        StartPanel.BackgroundImage = Image.FromFile(SelectedTheme & "StartPanel.png")
        StartPanel.StartBtn.BackgroundImage = imgfile_MsLeaveStartBtn
        StartPanel.ActiveAccLbl.ForeColor = Color.FromArgb(QColor4) 'active user
        StartPanel.GameTitleLbl.ForeColor = Color.FromArgb(QColor10) 'Title GSavemanager
        StartPanel.LoginBtn.ForeColor = Color.FromArgb(QColor9)
    End Sub

    ''' <summary>
    ''' Uses the same xPanel.png background as NotifMsg, Updater and DailySpin, loaded as a separate
    ''' Image for each form.
    ''' </summary>
    Sub forceskinRegister()
        Register.BackgroundImage = Image.FromFile(SelectedTheme & "xPanel.png")
        Register.XcloseBtn.ForeColor = Color.FromArgb(QColor3)  'close btn
        Register.ApplyBtn.ForeColor = Color.FromArgb(QColor3) 'Apply btn
        Register.ApplyBtn.BackgroundImage = imgfile_MsLeave 'Apply btn

        Register.AccountRegLbl.ForeColor = Color.FromArgb(QColor9) 'register Label
        Register.Label1.ForeColor = Color.FromArgb(QColor5) 'infolabel 1
        Register.Label2.ForeColor = Color.FromArgb(QColor5) 'infolabel 2
        Register.Label3.ForeColor = Color.FromArgb(QColor5) 'infolabel 3
        Register.ReferralLbl.ForeColor = Color.FromArgb(QColor5) 'referral label
        Register.ShowPassChk.ForeColor = Color.FromArgb(QColor5) 'showPass Label

        Register.USER_NAMEBx.ForeColor = Color.FromArgb(QColor7) 'foreground color username textbox
        Register.PASS_WORDBX.ForeColor = Color.FromArgb(QColor7) ' foreground color password textbox
        Register.RetypePassBx.ForeColor = Color.FromArgb(QColor7) ' foreground color Retype password textbox
        Register.ReferralTx.ForeColor = Color.FromArgb(QColor7) ' foreground color Referral textbox
        Register.USER_NAMEBx.BackColor = Color.FromArgb(QColor8) 'background color username
        Register.PASS_WORDBX.BackColor = Color.FromArgb(QColor8) ' background color password
        Register.RetypePassBx.BackColor = Color.FromArgb(QColor8) ' background color Retype password textbox

    End Sub
    ''' <summary>
    ''' ForceSkin does not call this, so DailySpin is reskinned only when this routine is called
    ''' directly; it is also the only place here that uses QColor2.
    ''' </summary>
    Sub ForceDailySpin()
        DailySpin.BackgroundImage = Image.FromFile(SelectedTheme & "PortratMain.png")
        DailySpin.BackgroundImage = Image.FromFile(SelectedTheme & "xPanel.png")
        DailySpin.XcloseBtn.ForeColor = Color.FromArgb(QColor3)  'close btn
        DailySpin.ExtraSpinLbl.ForeColor = Color.FromArgb(QColor3)
        DailySpin.SpinLbl.ForeColor = Color.FromArgb(QColor3)
        DailySpin.SpinTitleLbl.ForeColor = Color.FromArgb(QColor3)
        DailySpin.ChargeLbl.ForeColor = Color.FromArgb(QColor3)
        DailySpin.ExtraSpinChargePrg.ForeColor = Color.FromArgb(QColor7)
        DailySpin.ExtraSpinChargePrg.BackColor = Color.FromArgb(QColor8)
        DailySpin.btnSpin.ForeColor = Color.FromArgb(QColor3)
        DailySpin.btnSpin.BackColor = Color.FromArgb(QColor2)

    End Sub
    ''' <summary>
    ''' Also called from MonitoringLinkFolders' own Load handler, so that form is skinned again each
    ''' time it loads.
    ''' </summary>
    Sub ForceMonitoringLinkFolders()
        MonitoringLinkFolders.BackgroundImage = Image.FromFile(SelectedTheme & "monitoring.png")
        MonitoringLinkFolders.infoLbl.ForeColor = Color.FromArgb(QColor5)
    End Sub

    ''' <summary>
    ''' The OK button shares the generic imgfile_MsLeave image used by the other forms' main
    ''' buttons.
    ''' </summary>
    Sub ForceNotificationMessage()
        NotifMsg.BackgroundImage = Image.FromFile(SelectedTheme & "xPanel.png")
        NotifMsg.OKBtn.BackgroundImage = imgfile_MsLeave
        NotifMsg.NotifTitleLbl.ForeColor = Color.FromArgb(QColor9)
        NotifMsg.MSGLbl.ForeColor = Color.FromArgb(QColor5)
        NotifMsg.OKBtn.ForeColor = Color.FromArgb(QColor3)

    End Sub

    ''' <summary>
    ''' Stretch scales the shared panel image to the updater's size instead of tiling it.
    ''' </summary>
    Sub forceupdater()
        Updater.BackgroundImage = Image.FromFile(SelectedTheme & "xPanel.png")
        Updater.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

    ''' <summary>
    ''' Wallpaper fallback order is the per-PC PNG, then the per-PC JPG, then the default; with
    ''' PerPCWallpaper off the default is used at once. E.g. a computer named LAB01 with only
    ''' LAB01.jpg in Wallpapers\PerClientPC gets that JPG.
    ''' </summary>
    Sub forcescreenunlock()
        If PerPCWallpaper = True Then
            If My.Computer.FileSystem.FileExists(PerPCwallpapersPNG) Then
                ScreenLocker.BackgroundImage = Image.FromFile(PerPCwallpapersPNG)
            ElseIf My.Computer.FileSystem.FileExists(PerPCwallpapersJPG) Then
                ScreenLocker.BackgroundImage = Image.FromFile(PerPCwallpapersJPG)
            Else
                ScreenLocker.BackgroundImage = Image.FromFile(DefaultWallpapers)
            End If
        Else
            ScreenLocker.BackgroundImage = Image.FromFile(DefaultWallpapers)

        End If
        ' The unlock panel takes its own xUnlockPanel.png from the theme folder, while the screen
        ' background above comes from the wallpaper folders.
        ScreenLocker.UnlockPan.BackgroundImage = Image.FromFile(SelectedTheme & "xUnlockPanel.png")
        ScreenLocker.UnlockBtn.BackgroundImage = imgfile_MsLeave
        ScreenLocker.UnlockBtn.ForeColor = Color.FromArgb(QColor3) 'Unlock button
        ScreenLocker.UserNameLbl.ForeColor = Color.FromArgb(QColor4) 'active user
        ScreenLocker.CompNameTx.ForeColor = Color.FromArgb(QColor9) 'COMP NAME
        ScreenLocker.ComputerNameLbl.ForeColor = Color.FromArgb(QColor9) 'COMP NAME
        ScreenLocker.CompN.ForeColor = Color.FromArgb(QColor5) 'COMP NAME
        ScreenLocker.TimeLbl.ForeColor = Color.FromArgb(QColor3) 'time
        ScreenLocker.UnlockPassTx.ForeColor = Color.FromArgb(QColor7) 'foreground
        ScreenLocker.UnlockPassTx.BackColor = Color.FromArgb(QColor8) 'background
        ScreenLocker.UnlockBtn.ForeColor = Color.FromArgb(QColor3)
        ScreenLocker.UnlockBtn.BackgroundImage = imgfile_MsLeave
    End Sub

    ''' <summary>
    ''' Same bottom-right placement as CalteLorLocation, but applied whatever CoverChanged is.
    ''' </summary>
    Sub StartPanelLocation()
        ' Leaves the panel slightly see-through at 95 percent opacity.
        StartPanel.Location = New Point(screenWidth - StartPanel.Size.Width, screenHeight - StartPanel.Size.Height - taskbarHeight)
        StartPanel.Opacity = 0.95
    End Sub
#End Region

    '' Color Theme
    Public QColor1 As Integer
    ''' <summary>
    ''' Each QColor is a packed 32-bit ARGB value as Color.FromArgb(Integer) reads it:
    ''' &amp;HFF336699 is opaque (alpha 255) with red 51, green 102 and blue 153. A field that is
    ''' never assigned stays 0, which becomes fully transparent black.
    ''' </summary>
    Public QColor2 As Integer
    Public QColor3 As Integer
    Public QColor4 As Integer
    Public QColor5 As Integer
    Public QColor6 As Integer
    Public QColor7 As Integer
    Public QColor8 As Integer
    Public QColor9 As Integer
    Public QColor10 As Integer


    '' ICONS DIRECTORIES
    Public ActivityIcon As String = RootPathTheme & "act.ico"
    ''' <summary>
    ''' Both icon paths sit in the Themes root rather than in a theme folder, so every theme shares
    ''' them.
    ''' </summary>
    Public DefaultIcon As String = RootPathTheme & "norm.ico"


    ' DIRECTORIES WALLPAPERS
    Public RootPathWallpapers As String = Application.StartupPath & "\Wallpapers\"  ' root directory wallpapers
    ''' <summary>
    ''' Built with Path.Combine, so unlike RootPathWallpapers it has no trailing separator; a
    ''' missing file here makes forcescreenunlock throw inside ForceSkin.
    ''' </summary>
    Public DefaultWallpapers As String = IO.Path.Combine(Application.StartupPath, "Wallpapers", "default", "default.png")

    'PER PC WALL PAPERS
    Public PerPCwallpapersPNG As String = IO.Path.Combine(Application.StartupPath, "Wallpapers", "PerClientPC", compname & ".png")
    ''' <summary>
    ''' Both per-PC paths are fixed at module start-up from compname at that moment;
    ''' forcescreenunlock checks the PNG variant first.
    ''' </summary>
    Public PerPCwallpapersJPG As String = IO.Path.Combine(Application.StartupPath, "Wallpapers", "PerClientPC", compname & ".jpg")



    ' BTNCORNER COLORS
    Public btnLightSlateGray As Color = Color.DarkGoldenrod
    ''' <summary>
    ''' Each field holds the Color on its right, whatever its name says; e.g. btnLightSlateGray is
    ''' DarkGoldenrod.
    ''' </summary>
    Public btnLightSteelBlue As Color = Color.PaleGoldenrod
    Public btnCornflowerBlue As Color = Color.LemonChiffon
    Public btnCorndodgerblue As Color = Color.DodgerBlue

    '' FONTS
    Public MyFontSet As Font = New Font(Application.ExecutablePath & SelectedTheme & "ProggySmallConsole.fon", 7, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
    ''' <summary>
    ''' Each font is built once at start-up; 7, 10, 12 and 14 are point sizes because
    ''' GraphicsUnit.Point is passed, and the final byte 0 is the GDI character set.
    ''' </summary>
    Public MyFontSet10 As Font = New Font(Application.ExecutablePath & SelectedTheme & "ProggySmallConsole.fon", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
    Public MyFontSetIBold12 As Font = New Font(Application.ExecutablePath & SelectedTheme & "ProggySmallConsole.fon", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
    Public MyFontSetIBold14 As Font = New Font(Application.ExecutablePath & SelectedTheme & "ProggySmallConsole.fon", 14, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
    Public MyFontSetItalics14 As Font = New Font(Application.ExecutablePath & SelectedTheme & "ProggySmallConsole.fon", 14, FontStyle.Italic, GraphicsUnit.Point, CType(0, Byte))

    '' IMG FILES > MAIN 3 BTNS
    Public imgfile_mshover As Image = Image.FromFile(ButtonTheme & "Btn1HighLight.png")
    ''' <summary>
    ''' Every image loads once when the module initialises and stays in memory, with its file held
    ''' open by Image.FromFile; a missing file throws during initialisation, before any routine here
    ''' can run.
    ''' </summary>
    Public imgfile_MsLeave As Image = Image.FromFile(ButtonTheme & "Btn1enabled.png")
    ''' <summary>
    ''' Loads the same file as imgfile_MsLeave but as a separate Image, so the two objects can be
    ''' replaced or disposed independently.
    ''' </summary>
    Public imgfile_MsUp As Image = Image.FromFile(ButtonTheme & "Btn1enabled.png")
    Public imgfile_MsDown As Image = Image.FromFile(ButtonTheme & "Btn1HighLight2.png")

    '' IMGFILES LOGOUT / LOGIN
    Public imgfile_mshoverLogout As Image = Image.FromFile(ButtonTheme & "LogoutHighLight.png")
    Public imgfile_MsLeaveLogout As Image = Image.FromFile(ButtonTheme & "Logoutenabled.png")
    Public imgfile_MsDownLogout As Image = Image.FromFile(ButtonTheme & "LogoutHighLight2.png")
    Public imgfile_MsUpLogout As Image = Image.FromFile(ButtonTheme & "Logoutenabled.png")

    '' IMGFILES SETTINGS/REGISTER
    Public imgfile_mshoverSettings As Image = Image.FromFile(ButtonTheme & "SettingsHighLight.png")
    Public imgfile_MsLeaveSettings As Image = Image.FromFile(ButtonTheme & "Settingsenabled.png")
    Public imgfile_MsDownSettings As Image = Image.FromFile(ButtonTheme & "SettingsHighLight2.png")
    Public imgfile_MsUpSettings As Image = Image.FromFile(ButtonTheme & "Settingsenabled.png")


    ' STARTBTN
    Public imgfile_mshoverStartBtn As Image = Image.FromFile(ButtonTheme & "StartButton2.png")
    Public imgfile_MsLeaveStartBtn As Image = Image.FromFile(ButtonTheme & "StartButton1.png")
    Public imgfile_MsDownStartBtn As Image = Image.FromFile(ButtonTheme & "StartButton3.png")
    Public imgfile_MsUpStartBtn As Image = Image.FromFile(ButtonTheme & "StartButton1.png")

    ''' <summary>
    ''' StartButton0.png is the disabled image; StartButton1, 2 and 3 serve the leave/up, hover and
    ''' down fields above.
    ''' </summary>
    Public imgfile_StartBtnDisabled As Image = Image.FromFile(ButtonTheme & "StartButton0.png")

End Module
